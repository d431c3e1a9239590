' The user and file transfer calls, through the program's clients, against the stand-in.
Public Class ClientTests

    <Fact>
    Public Sub UsersAreCreatedAndGotBack()
        Using site As New TestSite()
            Dim users As New WebUserManagerClient(New BasicHttpBinding, site.Endpoint("IWebUserManager"))
            Assert.Equal("Success", users.CreateUser(site.Header(), "Ann Lee", "ann@example.org", "Ann", "Lee", "pw", "ann"))
            Dim ann As UserInfoDataContract = users.GetUser(site.Header(), "ann")
            ' UserID 2 is TestSite's host user id 1 plus one. PortalID 0 is the portal of the
            ' header the user was created under.
            Assert.Equal({"2", "ann", "Ann Lee", "ann@example.org", "Ann", "Lee", "0"},
                {ann.UserID.ToString(), ann.Username, ann.DisplayName, ann.Email, ann.FirstName, ann.LastName, ann.PortalID.ToString()})
            Assert.Null(ann.Password)
            Assert.Equal("DuplicateUserName", users.CreateUser(site.Header(), "Other", "o@example.org", "O", "Ther", "pw", "ann"))
            Assert.Null(users.GetUser(site.Header(), "nobody"))
        End Using
    End Sub

    <Fact>
    Public Sub UploadedFilesAreDownloadedByTheirIds()
        Using site As New TestSite()
            Dim files As New WebFileTransferManagerClient(New BasicHttpBinding, site.Endpoint("IWebFileTransferManager"))
            Dim first As Byte() = {1, 2, 3}
            Dim second As Byte() = Text.Encoding.UTF8.GetBytes("second file")
            ' Folder 7 is the one folder in TestSite's data. Uploads are numbered in order, so
            ' this file gets FileId 1 and the next one gets FileId 2.
            files.UploadFile(site.Header(), first, "one.bin", 7)
            files.UploadFile(site.Header(), second, "two.txt", 7)
            Assert.Equal(first, files.DownloadFile(site.Header(), 1))
            Assert.Equal(second, files.DownloadFile(site.Header(), 2))
            Assert.Contains("no folder 8", Assert.ThrowsAny(Of FaultException)(Sub() files.UploadFile(site.Header(), first, "three.bin", 8)).Message)
        End Using
    End Sub
End Class

' The stand-in's service: IWebSVNControl, IWebUserManager and IWebFileTransferManager over the data
' file. Every call checks its sign-in header against the users of the header's portal. Faults carry
' their message to the caller.
<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single, IncludeExceptionDetailInFaults:=True)>
Public Class StubService
    Implements IWebSVNControl, IWebUserManager, IWebFileTransferManager

    Private ReadOnly data As XElement
    Private ReadOnly filesFolder As String
    ' The paths of the uploaded files; FileId n is item n - 1.
    Private ReadOnly files As New List(Of String)

    Private Sub New(ByVal data As XElement, ByVal filesFolder As String)
        Me.data = data
        Me.filesFolder = filesFolder
    End Sub

    ' Serves the contracts at <site>/DesktopModules/IWebCF/CoreService.svc/<contract>, on this
    ' machine only.
    Public Shared Function Start(ByVal site As String, ByVal dataFile As String, ByVal filesFolder As String) As ServiceHost
        Dim host As New ServiceHost(New StubService(XElement.Load(dataFile), filesFolder), New Uri(site.TrimEnd("/"c) & "/DesktopModules/IWebCF/CoreService.svc/"))
        ' The help page would listen on every address of the machine.
        host.Description.Behaviors.Find(Of Description.ServiceDebugBehavior)().HttpHelpPageEnabled = False
        ' A binding each: Mono serves all the endpoints of one binding object at the first one's address.
        ' Exact host names keep the listener on the site's own host.
        For Each contract As Type In {GetType(IWebSVNControl), GetType(IWebUserManager), GetType(IWebFileTransferManager)}
            host.AddServiceEndpoint(contract, New BasicHttpBinding With {.HostNameComparisonMode = HostNameComparisonMode.Exact}, contract.Name)
        Next
        host.Open()
        Return host
    End Function

    ' Returns the header's portal, where its user name and password match a user of that portal.
    Private Function SignIn(ByVal header As IWebAuthenticationHeader) As XElement
        If header.Encrypted = "True" Then Throw New FaultException("This stand-in takes plain passwords only: it holds no site key to decrypt them.")
        Dim portal As XElement = data.Elements("portal").FirstOrDefault(Function(p) CInt(p.@id) = header.PortalID)
        If portal Is Nothing OrElse Not portal.Elements("user").Any(Function(u) u.@username = header.Username AndAlso u.@password = header.Password) Then
            Throw New FaultException(String.Format("Portal {0} has no user {1} with that password.", header.PortalID, header.Username))
        End If
        Return portal
    End Function

    Public Function GetSVNModuleConfigs(ByVal request As IWebRequest2) As IWebResponseOf_ListOf_SVNConfigInstance Implements IWebSVNControl.GetSVNModuleConfigs
        Return New IWebResponseOf_ListOf_SVNConfigInstance(SignIn(request.Header).Elements("module").Select(
            Function(m) New SVNConfigInstance With {.TabModuleId = CInt(m.@tabModuleId), .Path = m.@path, .SvnUrl = m.@svnUrl, .User = m.@user}).ToList())
    End Function

    ' Checks the module out where its path is not yet a working copy, else updates it. Returns svn's
    ' output with the closing revision line first, or svn's error lines where it fails.
    Public Function RequestSVNModuleUpdate(ByVal request As SVNModuleUpdateRequest) As IWebResponseOf_ListOf_String Implements IWebSVNControl.RequestSVNModuleUpdate
        Dim portal As XElement = SignIn(request.Header)
        Dim m As XElement = portal.Elements("module").FirstOrDefault(Function(x) CInt(x.@tabModuleId) = request.TabModuleId)
        If m Is Nothing Then
            Return New IWebResponseOf_ListOf_String(New List(Of String) From {String.Format("Portal {0} has no module with TabModuleId {1}.", portal.@id, request.TabModuleId)})
        End If
        Dim args As String = If(IO.Directory.Exists(IO.Path.Combine(m.@path, ".svn")), "update ", "checkout """ & m.@svnUrl & """ ") & """" & m.@path & """ --non-interactive"
        If Not String.IsNullOrEmpty(m.@user) Then args &= " --username """ & m.@user & """"
        Dim info As New ProcessStartInfo("svn", args) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        info.EnvironmentVariables("LC_ALL") = "C"
        Dim lines As List(Of String)
        Using svn As Process = Process.Start(info)
            Dim errors As Task(Of String) = svn.StandardError.ReadToEndAsync()
            Dim output As String = svn.StandardOutput.ReadToEnd()
            svn.WaitForExit()
            lines = If(svn.ExitCode = 0, output, errors.Result).Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).ToList()
        End Using
        Dim closing As String = lines.LastOrDefault(Function(l) Text.RegularExpressions.Regex.IsMatch(l, "^(Checked out|Updated to|At) revision \d+\.$"))
        If closing IsNot Nothing Then
            lines.Remove(closing)
            lines.Insert(0, closing)
        End If
        Return New IWebResponseOf_ListOf_String(lines)
    End Function

    Public Function GetUser(ByVal request As IWebRequestOf_String1) As IWebResponseOf_UserInfoDataContract Implements IWebUserManager.GetUser
        Dim portal As XElement = SignIn(request.Header)
        Dim response As New IWebResponseOf_UserInfoDataContract
        Dim u As XElement = portal.Elements("user").FirstOrDefault(Function(x) x.@username = request.Parameter1)
        If u IsNot Nothing Then
            response.Value = New UserInfoDataContract With {.UserID = CInt(u.@id), .Username = u.@username, .DisplayName = u.@displayName,
                .Email = u.@email, .FirstName = u.@firstName, .LastName = u.@lastName, .PortalID = CInt(portal.@id)}
        End If
        Return response
    End Function

    ' Adds the user to the header's portal, with the next user id; users added are kept while the
    ' stand-in runs. Answers with the name of .NET's MembershipCreateStatus.
    Public Function CreateUser(ByVal request As CreateUserRequest) As IWebResponseOf_String2 Implements IWebUserManager.CreateUser
        Dim portal As XElement = SignIn(request.Header)
        Dim response As New IWebResponseOf_String2 With {.Value = "DuplicateUserName"}
        If Not portal.Elements("user").Any(Function(x) x.@username = request.Username) Then
            portal.Add(New XElement("user", New XAttribute("id", data.Descendants("user").Max(Function(x) CInt(x.@id)) + 1),
                New XAttribute("username", request.Username), New XAttribute("password", request.Password),
                New XAttribute("displayName", request.DisplayName), New XAttribute("email", request.Email),
                New XAttribute("firstName", request.FirstName), New XAttribute("lastName", request.LastName)))
            response.Value = "Success"
        End If
        Return response
    End Function

    ' Writes the file into the portal's folder under the files folder, and numbers it.
    Public Function UploadFile(ByVal request As UploadFileRequest) As UploadFileResponse Implements IWebFileTransferManager.UploadFile
        Dim portal As XElement = SignIn(request.Header)
        Dim folder As XElement = portal.Elements("folder").FirstOrDefault(Function(f) CInt(f.@id) = request.FolderId)
        If folder Is Nothing Then Throw New FaultException(String.Format("Portal {0} has no folder {1}.", portal.@id, request.FolderId))
        Dim path As String = IO.Path.Combine(filesFolder, folder.@name, IO.Path.GetFileName(request.FileName))
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(path))
        IO.File.WriteAllBytes(path, request.Content)
        files.Add(path)
        Console.WriteLine("FileId {0}: {1}", files.Count, path)
        Return New UploadFileResponse
    End Function

    Public Function DownloadFile(ByVal request As FileIdRequest) As IWebResponseOf_ArrayOfByte Implements IWebFileTransferManager.DownloadFile
        SignIn(request.Header)
        If request.FileId < 1 OrElse request.FileId > files.Count Then Throw New FaultException(String.Format("There is no file {0}.", request.FileId))
        Return New IWebResponseOf_ArrayOfByte(IO.File.ReadAllBytes(files(request.FileId - 1)))
    End Function
End Class

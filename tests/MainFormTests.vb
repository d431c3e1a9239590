' The SVN control jobs, through MainForm as the program joins it, against the stand-in.
Public Class MainFormTests

    ''' <summary>
    ''' Fills in the site, portal 0 and user host. The test picks the password, so it can sign in
    ''' with TestSite's "secret" or be turned away.
    ''' </summary>
    Private Shared Function OpenForm(ByVal site As TestSite, ByVal password As String) As MainForm
        ' The test thread pumps no messages, so async work must not be posted to a window's context.
        WindowsFormsSynchronizationContext.AutoInstall = False
        Dim form As New MainForm
        form.Show()
        form.txtWebsite.Text = site.Address
        form.txtPortal.Text = "0"
        form.txtUsername.Text = "host"
        form.txtPassword.Text = password
        Return form
    End Function

    ''' <summary>
    ''' DataGridView's OnCellClick is protected, so it is called through reflection. The grid then
    ''' raises CellClick for (column, row) as a mouse click would, and the form's handler runs.
    ''' </summary>
    Private Shared Sub ClickCell(ByVal form As MainForm, ByVal column As Integer, ByVal row As Integer)
        GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(form.DataGridView1, {New DataGridViewCellEventArgs(column, row)})
    End Sub

    <Fact>
    Public Sub GetConfigsListsThePortalsModules()
        Using site As New TestSite(Tuple.Create(11, "file:///nowhere/a", "/tmp/a"), Tuple.Create(12, "file:///nowhere/b", "/tmp/b"))
            Using form As MainForm = OpenForm(site, "secret")
                form.btnGetSVNControlConfigs.PerformClick()
                Assert.Equal(2, form.DataGridView1.Rows.Count)
                Dim row As DataGridViewRow = form.DataGridView1.Rows(1)
                ' Row 1 is module 12, the second one in the data. User is empty because TestSite
                ' writes an empty user attribute for every module.
                Assert.Equal({"/tmp/b", "file:///nowhere/b", "", "12"}, {"Path", "SvnUrl", "User", "TabModuleID"}.Select(Function(c) CStr(row.Cells(c).Value)))
                Assert.Equal(100, form.ToolStripProgressBar1.Value)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub AWrongPasswordMakesTheCallFail()
        Using site As New TestSite(Tuple.Create(11, "file:///nowhere/a", "/tmp/a"))
            Using form As MainForm = OpenForm(site, "wrong")
                Dim fault As FaultException = Assert.ThrowsAny(Of FaultException)(Sub() form.btnGetSVNControlConfigs.PerformClick())
                Assert.Contains("no user host with that password", fault.Message)
                Assert.Equal(0, form.DataGridView1.Rows.Count)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ClickingTheUpdateCellTogglesItsTickAndAHeaderClickChangesNothing()
        Using site As New TestSite(Tuple.Create(11, "file:///nowhere/a", "/tmp/a"))
            Using form As MainForm = OpenForm(site, "secret")
                form.btnGetSVNControlConfigs.PerformClick()
                Dim cell As DataGridViewCell = form.DataGridView1.Rows(0).Cells("Update")
                ' Column 0 is the Update column, and the first click changes its empty value to
                ' True.
                ClickCell(form, 0, 0)
                Assert.Equal(Of Object)(True, cell.Value)
                ' Mono's grid raises no CellClick for a header, so the handler gets the header's RowIndex directly.
                GetType(MainForm).GetMethod("DataGridView1_CellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                    .Invoke(form, {form.DataGridView1, New DataGridViewCellEventArgs(0, -1)})
                ' A header click has RowIndex -1, and the tick has to stay as it was.
                Assert.Equal(Of Object)(True, cell.Value)
                ClickCell(form, 0, 0)
                Assert.Equal(Of Object)(False, cell.Value)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub UpdateSelectedChecksOutThenUpdatesTheTickedModulesOnly()
        ' A fresh repository on every run. The working copy for module 12 is the same path with
        ' "-wc" added.
        Dim repo As String = IO.Path.Combine(IO.Path.GetTempPath(), "iwebcf-repo-" & Guid.NewGuid().ToString("N"))
        Dim url As String = "file://" & repo
        ' Module 11 is never ticked, so its path must never be created or updated.
        Using site As New TestSite(Tuple.Create(11, url, IO.Path.GetTempPath() & "iwebcf-unused"), Tuple.Create(12, url, repo & "-wc"))
            Try
                ' svnmucc commits readme.txt straight into the new repository as revision 1, with
                ' no working copy needed.
                TestSite.Svn("svnadmin", "create """ & repo & """")
                Dim content As String = IO.Path.Combine(site.Folder, "readme.txt")
                IO.File.WriteAllText(content, "first")
                TestSite.Svn("svnmucc", "-m first put """ & content & """ " & url & "/readme.txt")
                Using form As MainForm = OpenForm(site, "secret")
                    form.btnGetSVNControlConfigs.PerformClick()
                    ' Ticks row 1 (module 12) only.
                    ClickCell(form, 0, 1)
                    form.btnUpdate.PerformClick()
                    Assert.Equal("Checked out revision 1.", form.DataGridView1.Rows(1).Cells("Result").Value)
                    IO.File.WriteAllText(content, "second")
                    TestSite.Svn("svnmucc", "-m second put """ & content & """ " & url & "/readme.txt")
                    ' Now the path holds .svn, so this click runs update and fetches revision 2.
                    form.btnUpdate.PerformClick()
                    Assert.Equal("Updated to revision 2.", form.DataGridView1.Rows(1).Cells("Result").Value)
                    Assert.Equal("second", IO.File.ReadAllText(repo & "-wc/readme.txt"))
                    ' Row 0 was never ticked, so no update was requested for it and its Result
                    ' stays empty.
                    Assert.Null(form.DataGridView1.Rows(0).Cells("Result").Value)
                End Using
            Finally
                ' The repository and its working copy live outside TestSite.Folder, so Dispose
                ' does not remove them.
                For Each folder In {repo, repo & "-wc"}
                    If IO.Directory.Exists(folder) Then IO.Directory.Delete(folder, True)
                Next
            End Try
        End Using
    End Sub
End Class

' Starts the IWebCF stand-in inside the test process, on a free localhost port, with the test's
' own data, in a temporary folder that it removes again.
Public Class TestSite
    Implements IDisposable

    ''' <summary>
    ''' A new temporary folder for each TestSite. It holds the data file, the uploaded files and any
    ''' test content, and Dispose deletes all of it.
    ''' </summary>
    Public ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "iwebcf-test-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Address As String
    Private ReadOnly host As ServiceHost

    ' modules: the portal's modules, as (TabModuleId, SvnUrl, Path).
    Public Sub New(ParamArray modules As Tuple(Of Integer, String, String)())
        IO.Directory.CreateDirectory(Folder)
        Dim portal As New XElement("portal", New XAttribute("id", 0),
            New XElement("user", New XAttribute("id", 1), New XAttribute("username", "host"), New XAttribute("password", "secret")),
            New XElement("folder", New XAttribute("id", 7), New XAttribute("name", "Documents")),
            modules.Select(Function(m) New XElement("module", New XAttribute("tabModuleId", m.Item1), New XAttribute("svnUrl", m.Item2),
                New XAttribute("path", m.Item3), New XAttribute("user", ""))))
        Dim dataFile As String = IO.Path.Combine(Folder, "site.xml")
        Call New XElement("site", portal).Save(dataFile)
        Dim free As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        free.Start()
        Address = String.Format("http://localhost:{0}/dnnneu", CType(free.LocalEndpoint, Net.IPEndPoint).Port)
        free.Stop()
        ' The files folder sits inside Folder, so Dispose removes uploads as well.
        host = IWebCFStub.StubService.Start(Address, dataFile, IO.Path.Combine(Folder, "files"))
    End Sub

    Public Function Header() As IWebAuthenticationHeader
        Return New IWebAuthenticationHeader With {.PortalID = 0, .Username = "host", .Password = "secret", .Encrypted = "False"}
    End Function

    Public Function Endpoint(ByVal contract As String) As EndpointAddress
        ' Has to match the base address and contract name that StubService.Start gives each
        ' endpoint.
        Return New EndpointAddress(Address & "/DesktopModules/IWebCF/CoreService.svc/" & contract)
    End Function

    ' Runs a Subversion command and fails the test where it fails.
    Public Shared Sub Svn(ByVal command As String, ByVal args As String)
        Using p As Process = Process.Start(New ProcessStartInfo(command, args) With {.UseShellExecute = False, .RedirectStandardError = True})
            ' Reading stderr to its end before WaitForExit means svn cannot stall on a full error
            ' pipe.
            Dim errors As String = p.StandardError.ReadToEnd()
            p.WaitForExit()
            Assert.True(p.ExitCode = 0, command & " " & args & ": " & errors)
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Abort closes the host right away, without waiting for calls still in progress.
        host.Abort()
        IO.Directory.Delete(Folder, True)
    End Sub
End Class

' A stand-in for the web site's IWebCF service, which can't be had here. It is not the site's
' service: it hosts the program's own contracts from src/IWebCF with WCF on this machine, answers
' from a plain XML data file, and runs the real Subversion client for module updates.
'
' mono IWebCFStub.exe [site address] [data file] [files folder]
Module Program

    Sub Main(ByVal args As String())
        Dim site As String = If(args.Length > 0, args(0), "http://localhost/dnnneu")
        Dim dataFile As String = If(args.Length > 1, args(1), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SampleSite.xml"))
        Dim filesFolder As String = If(args.Length > 2, args(2), IO.Path.Combine(IO.Path.GetTempPath(), "iwebcf-files"))
        Dim host As ServiceHost = StubService.Start(site, dataFile, filesFolder)
        For Each endpoint In host.Description.Endpoints
            Console.WriteLine("Serving {0}", endpoint.Address.Uri)
        Next
        Console.WriteLine("Data from {0}; uploaded files go to {1}. End it with Ctrl+C.", dataFile, filesFolder)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module

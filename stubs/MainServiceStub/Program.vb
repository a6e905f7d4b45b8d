Imports System.Configuration
Imports System.IO

Module Program

    ' MainServiceStub.exe [address] [records file]; both default to the app.config settings.
    Sub Main(args As String())
        Dim address = If(args.Length > 0, args(0), ConfigurationManager.AppSettings("Address"))
        Dim records = If(args.Length > 1, args(1), ConfigurationManager.AppSettings("RecordsFile"))
        records = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, records)
        Dim host = StubMainService.Open(address, records)
        Console.WriteLine("MainService stand-in listening on {0}, records in {1}", address, records)
        Console.WriteLine("Enter stops it.")
        If Console.ReadLine() Is Nothing Then Threading.Thread.Sleep(Threading.Timeout.Infinite)
        host.Close()
    End Sub

End Module

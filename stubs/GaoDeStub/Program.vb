Imports System.IO

Module Program

    ' GaoDeStub.exe PORT [places file, default places.txt beside the exe]
    Sub Main(args As String())
        Dim port = CInt(args(0))
        Dim places = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, If(args.Length > 1, args(1), "places.txt"))
        Using stub As New GaoDeStub(port, places)
            stub.Start()
            Console.WriteLine("GaoDe reverse geocoding stand-in on http://127.0.0.1:{0}/v3/geocode/regeo, places from {1}", port, places)
            Console.WriteLine("Enter stops it.")
            If Console.ReadLine() Is Nothing Then Threading.Thread.Sleep(Threading.Timeout.Infinite)
        End Using
    End Sub

End Module

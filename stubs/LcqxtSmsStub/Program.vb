Imports System.IO

Module Program

    ' LcqxtSmsStub.exe PORT [outbox file, default outbox.txt beside the exe] [balance in points, default 1000]
    Sub Main(args As String())
        Dim port = CInt(args(0))
        Dim outbox = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, If(args.Length > 1, args(1), "outbox.txt"))
        Using stub As New LcqxtSmsStub(port, outbox, If(args.Length > 2, CInt(args(2)), 1000))
            stub.Start()
            Console.WriteLine("Lcqxt SMS gateway stand-in on http://127.0.0.1:{0}/sms.aspx, outbox {1}", port, outbox)
            Console.WriteLine("Enter stops it.")
            If Console.ReadLine() Is Nothing Then Threading.Thread.Sleep(Threading.Timeout.Infinite)
        End Using
    End Sub

End Module

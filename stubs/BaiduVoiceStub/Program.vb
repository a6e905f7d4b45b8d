Module Program

    ' BaiduVoiceStub.exe PORT API_KEY SECRET_KEY
    Sub Main(args As String())
        Dim port = CInt(args(0))
        Using stub As New BaiduVoiceStub(port, args(1), args(2))
            stub.Start()
            Console.WriteLine("Baidu speech recognition stand-in on http://127.0.0.1:{0}/ (token: /oauth/2.0/token, recognition: /server_api)", port)
            Console.WriteLine("Enter stops it.")
            If Console.ReadLine() Is Nothing Then Threading.Thread.Sleep(Threading.Timeout.Infinite)
        End Using
    End Sub

End Module

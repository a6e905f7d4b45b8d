' SQL Server stand-in: the taxi database that the WindowsControlLibrary managers reach through
' System.Data.SqlClient. It listens on 127.0.0.1, speaks the TDS that Mono's managed SqlClient
' sends (PRELOGIN without encryption, LOGIN7, SQL batches, RPC sp_executesql) and hands every
' statement to an in-memory SQLite database (Mono.Data.Sqlite) created from the library's
' schema file TaxiSchema.sql at start.
'
' Start:  mono SqlServerStub.exe [port] [schema file]
'         (port 14330 and TaxiSchema.sql beside the program when not given)
' The library reaches it with: Data Source=127.0.0.1,14330;Initial Catalog=taxi;User ID=sa;Password=sa
Module Program
    Sub Main(ByVal args As String())
        Dim port As Integer = 14330
        If args.Length > 0 Then
            port = CInt(args(0))
        End If
        Dim schemaFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TaxiSchema.sql")
        If args.Length > 1 Then
            schemaFile = args(1)
        End If

        Dim server As New TdsServer(port, schemaFile)
        server.Start()
        Console.WriteLine("SqlServerStub listening on 127.0.0.1,{0} (schema {1}); Enter or Ctrl+C stops it", server.Port, schemaFile)
        If Console.In.ReadLine() Is Nothing Then
            ' No console input (started in the background): run until killed.
            Threading.Thread.Sleep(Threading.Timeout.Infinite)
        End If
        server.Stop()
    End Sub
End Module

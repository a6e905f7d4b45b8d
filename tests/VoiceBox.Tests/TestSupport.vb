Imports System.Data.SqlClient
Imports System.Net
Imports System.Net.Sockets

''' <summary>What several test areas share: a free port of 127.0.0.1, and statements on the SQL Server stand-in.</summary>
Public Module TestSupport

    ''' <summary>
    ''' The OS assigns port 0 a free port, and the listener is stopped before return. The port is
    ''' free at that moment, for the caller to bind later.
    ''' </summary>
    Public Function FreePort() As Integer
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port As Integer = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Return port
    End Function

    Public Sub Exec(ByVal dbStr As String, ByVal sql As String, ParamArray values As Object())
        Using conn As New SqlConnection(dbStr)
            conn.Open()
            Using cmd As New SqlCommand(sql, conn)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' ExecuteScalar returns the first column of the first row, or Nothing when the query yields no
    ''' rows.
    ''' </summary>
    Public Function Scalar(ByVal dbStr As String, ByVal sql As String) As Object
        Using conn As New SqlConnection(dbStr)
            conn.Open()
            Using cmd As New SqlCommand(sql, conn)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

End Module

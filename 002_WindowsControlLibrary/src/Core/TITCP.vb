Imports System.Net.Sockets

''' <summary>
''' The server side of one voice terminal's TCP connection. The host that accepts a connection
''' creates one, passes it with every received chunk to ClassTaxiVoiceManager.BatchRec, and the
''' replies go out through Send.
''' </summary>
Public Class TITCP
    Private client As TcpClient
    Private sendLock As New Object

    Public Sub New(ByVal tcpClient As TcpClient)
        client = tcpClient
    End Sub

    Public Function Send(ByVal data As Byte()) As Boolean
        Try
            SyncLock sendLock
                client.GetStream().Write(data, 0, data.Length)
            End SyncLock
            Return True
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Warning, "TITCP.Send")
        End Try
        Return False
    End Function
End Class

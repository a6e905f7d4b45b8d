Imports System.Net.Sockets
Imports System.Threading

''' <summary>The state of the client's connection, handed with each event.</summary>
Public Class TcpClientConnState
    Public Property SocketConnState As EnumConnectState
End Class

''' <summary>
''' The voice box's TCP client to the voice server. With UseThread one background thread connects,
''' reads and, when Connect was given True, connects again after the server drops the connection.
''' ConnectedState is raised on every connect and disconnect, DataArrival with the raw bytes read.
''' </summary>
Public Class ClassTcpClientAsync
    Public Event ConnectedState(ByVal sender As Object, ByVal state As TcpClientConnState)
    Public Event DataArrival(ByVal sender As Object, ByVal state As TcpClientConnState, ByVal data As Byte())

    Private Const reconnectInterval As Integer = 1000

    Private client As TcpClient
    Private sendLock As New Object
    Private isClosed As Boolean = False
    Private _isConnected As Boolean = False

    Public Sub New(ByVal model As EnumConnectCloseModel)
    End Sub

    Public ReadOnly Property IsConnected As Boolean
        Get
            Return _isConnected
        End Get
    End Property

    Public Sub Connect(ByVal ip As String, ByVal port As Integer, ByVal isReconnect As Boolean)
        isClosed = False
        Dim workThread As New Thread(Sub() RunConnection(ip, port, isReconnect))
        workThread.IsBackground = True
        workThread.Start()
    End Sub

    ''' <summary>
    ''' One pass per connection: connect, raise CONNECTED, read until the server closes or an error
    ''' occurs, close, raise DISCONNECTED, then wait a second and retry only when isReconnect is
    ''' set; Close ends the loop through isClosed.
    ''' </summary>
    Private Sub RunConnection(ByVal ip As String, ByVal port As Integer, ByVal isReconnect As Boolean)
        Do While Not isClosed
            Dim tcp As New TcpClient()
            Try
                ' When connecting fails, _isConnected is still False, so the failure is not logged
                ' and no DISCONNECTED event is raised.
                tcp.Connect(ip, port)
                client = tcp
                _isConnected = True
                Dim state As New TcpClientConnState With {.SocketConnState = EnumConnectState.CONNECTED}
                ' Both events are raised on this worker thread, so handlers run there and not on
                ' the thread that called Connect.
                RaiseEvent ConnectedState(Me, state)

                Dim stream As NetworkStream = tcp.GetStream()
                Dim buffer As Byte() = New Byte(8191) {}
                Do
                    ' Read returns 0 when the server closes the connection; the bytes are copied
                    ' because the buffer is reused by the next read.
                    Dim count As Integer = stream.Read(buffer, 0, buffer.Length)
                    If count <= 0 Then Exit Do
                    Dim data As Byte() = New Byte(count - 1) {}
                    Array.Copy(buffer, data, count)
                    RaiseEvent DataArrival(Me, state, data)
                Loop
            Catch ex As Exception
                If _isConnected Then
                    My.Application.Log.WriteException(ex, TraceEventType.Warning, "ClassTcpClientAsync")
                End If
            End Try

            tcp.Close()
            If _isConnected Then
                _isConnected = False
                RaiseEvent ConnectedState(Me, New TcpClientConnState With {.SocketConnState = EnumConnectState.DISCONNECTED})
            End If
            ' Without reconnecting, the thread ends after the first attempt, whether or not it
            ' connected.
            If Not isReconnect Then Exit Do
            Thread.Sleep(reconnectInterval)
        Loop
    End Sub

    Public Sub Send(ByVal data As Byte())
        Try
            SyncLock sendLock
                ' The lock keeps frames sent from different threads from interleaving in the
                ' stream; before the first connection client is Nothing, and the resulting
                ' exception is logged below.
                client.GetStream().Write(data, 0, data.Length)
            End SyncLock
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Warning, "ClassTcpClientAsync.Send")
            ' Closing the client makes the worker's blocking read fail, which raises DISCONNECTED
            ' and starts a reconnect when that was asked for.
            If client IsNot Nothing Then client.Close()
        End Try
    End Sub

    ''' <summary>Ends the connection and stops connecting again.</summary>
    Public Sub Close()
        ' isClosed is set before closing the socket so the woken worker exits its loop instead of
        ' connecting again.
        isClosed = True
        If client IsNot Nothing Then client.Close()
    End Sub
End Class

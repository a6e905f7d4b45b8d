Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports WindowsControlLibrary

Public Class CoreTcpClientTests
    ''' <summary>
    ''' Reads once, with a 5 s timeout so a silent peer fails the test instead of hanging it. The
    ''' result is trimmed to the byte count Read returned. A single Read may return less than a
    ''' whole frame; it holds the short login frame here.
    ''' </summary>
    Private Shared Function ReadSome(ByVal c As TcpClient) As Byte()
        c.ReceiveTimeout = 5000
        Dim buffer As Byte() = New Byte(99) {}
        Dim n As Integer = c.GetStream().Read(buffer, 0, buffer.Length)
        Return buffer.Take(n).ToArray()
    End Function

    <Fact>
    Public Sub ConnectsSendsReceivesAndConnectsAgainAfterTheServerDropsIt()
        ' Port 0 lets the operating system choose a free port, which is read back from
        ' LocalEndpoint after Start.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        listener.Server.ReceiveTimeout = 5000
        Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        Dim tcp As New ClassTcpClientAsync(EnumConnectCloseModel.UseThread)
        Dim connectedCount As Integer = 0
        Dim arrived As New BlockingCollectionOfBytes()
        'as the voice box does: log in on every CONNECTED
        AddHandler tcp.ConnectedState, Sub(sender As Object, state As TcpClientConnState)
                                           ' The handler sends the login again on every CONNECTED.
                                           ' This is what lets the second accepted socket below
                                           ' receive a login as well.
                                           If state.SocketConnState = EnumConnectState.CONNECTED Then
                                               ' Interlocked is used because the event may be
                                               ' raised on the client's own thread while the test
                                               ' thread reads the count.
                                               Interlocked.Increment(connectedCount)
                                               tcp.Send(ModuleFunction.SendLogin("1", "000661", &HFF))
                                           End If
                                       End Sub
        ' Received chunks are queued so the test thread can block until data arrives, with a
        ' timeout.
        AddHandler tcp.DataArrival, Sub(sender As Object, state As TcpClientConnState, data As Byte()) arrived.Add(data)
        Try
            ' The client connects before the test accepts; the pending connection waits in the
            ' listener's backlog until AcceptTcpClientAsync takes it.
            tcp.Connect("127.0.0.1", port, True)

            Dim first As Task(Of TcpClient) = listener.AcceptTcpClientAsync()
            Assert.True(first.Wait(5000))
            Dim login As Byte() = ModuleFunction.SendLogin("1", "000661", &HFF)
            Using server As TcpClient = first.Result
                ' The first bytes the server sees must be exactly the login frame sent from the
                ' CONNECTED handler.
                Assert.Equal(login, ReadSome(server))
                Assert.True(tcp.IsConnected)
                Dim reply As Byte() = {&H7E, 129, 1, 0, 0, &H7F}
                server.GetStream().Write(reply, 0, reply.Length)
                ' The whole reply comes back as one DataArrival payload, starting with the 0x7E
                ' head and ending with the 0x7F tail.
                Assert.Equal(reply, arrived.Take(5000))
            End Using

            ' Leaving the Using block closes the server side. The client has to notice the drop
            ' and connect again by itself, so this accept waits twice as long as the first.
            Dim second As Task(Of TcpClient) = listener.AcceptTcpClientAsync()
            Assert.True(second.Wait(10000))
            Using server As TcpClient = second.Result
                Assert.Equal(login, ReadSome(server))
                ' The count is two, one CONNECTED per connection, so the reconnect raised the
                ' event once more and sent a second login.
                Assert.Equal(2, connectedCount)
            End Using
        Finally
            ' Close runs in Finally so the client's reconnecting does not outlive the test when an
            ' assertion fails.
            tcp.Close()
            listener.Stop()
        End Try
    End Sub

    ''' <summary>
    ''' This wraps BlockingCollection so that a timed-out Take fails the test through Assert.True,
    ''' rather than returning Nothing.
    ''' </summary>
    Private Class BlockingCollectionOfBytes
        Private items As New Concurrent.BlockingCollection(Of Byte())
        Public Sub Add(ByVal data As Byte())
            items.Add(data)
        End Sub
        Public Function Take(ByVal timeout As Integer) As Byte()
            Dim data As Byte() = Nothing
            Assert.True(items.TryTake(data, timeout))
            Return data
        End Function
    End Class
End Class

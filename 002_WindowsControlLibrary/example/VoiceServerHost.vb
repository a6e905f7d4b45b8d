Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports WindowsControlLibrary.AndroidUdpClient
Imports WindowsControlLibrary.GaoDe
Imports WindowsControlLibrary.LcqxtSms
Imports WindowsControlLibrary.Voice

''' <summary>
''' The host's part of the voice server: the voice manager with its database, and the TCP listener whose
''' connections each get a TITCP and pass what they receive to BatchRec; and the Android apps' UDP server,
''' whose datagrams go to ClassAndroidUdpClient.BatchRec and whose replies go out from the same socket.
''' </summary>
Public Class VoiceServerHost
    Private ReadOnly settings As ExampleSettings
    Private listener As TcpListener
    Private ReadOnly clients As New List(Of TcpClient)

    Public ReadOnly Property Manager As New ClassTaxiVoiceManager(False)
    Public ReadOnly Property ConnectionString As String
    Public ReadOnly Property ListenEndPoint As IPEndPoint
    Public WithEvents AndroidUdp As ClassAndroidUdpClient
    Private udpListener As UdpClient
    Public ReadOnly Property UdpEndPoint As IPEndPoint

    Public Sub New(ByVal settings As ExampleSettings)
        Me.settings = settings
        ConnectionString = settings.GetConnectionString()
        If settings.GaoDeRegeoUrl.Length > 0 Then ClassGetGaoDeAddrSync.RegeoUrl = settings.GaoDeRegeoUrl
        If settings.LcqxtSmsUrl.Length > 0 Then ClassLcqxtSmsManager.SmsUrl = settings.LcqxtSmsUrl
        AndroidUdp = New ClassAndroidUdpClient(False, ConnectionString)
        AddHandler Manager.DBInitOk, AddressOf Manager_DBInitOk
    End Sub

    Public Sub Start()
        Manager.INitZipCode(ConnectionString)
        Manager.ReadVoiceHash()

        listener = New TcpListener(IPAddress.Parse(settings.Gate.appCommAddr), settings.Gate.AppCommPort)
        listener.Start()
        _ListenEndPoint = CType(listener.LocalEndpoint, IPEndPoint)
        Dim acceptThread As New Thread(AddressOf AcceptLoop) With {.IsBackground = True}
        acceptThread.Start()

        AndroidUdp.ReadCompanyHash()
        AndroidUdp.ReadCmdHash()
        udpListener = New UdpClient(New IPEndPoint(IPAddress.Parse(settings.Gate.appCommAddr), CInt(settings.Gate.appLocalListenPort)))
        _UdpEndPoint = CType(udpListener.Client.LocalEndPoint, IPEndPoint)
        udpListener.BeginReceive(AddressOf UdpReceived, Nothing)
    End Sub

    ''' <summary>The apps' server gets the voice manager's zip codes and companies, and the registered drivers.</summary>
    Private Sub Manager_DBInitOk(ByVal sender As Object, ByVal zipCodeManager As ClassZipCodeManager, ByVal tci As ClassTaxiCompanyInfoManager)
        Dim userInfoManager As New ClassTaxiCallUserinfoManager
        userInfoManager.Init(ConnectionString)
        AndroidUdp.SetZipCodeManager(zipCodeManager, tci, userInfoManager)
    End Sub

    Private Sub UdpReceived(ByVal ar As IAsyncResult)
        Try
            Dim remote As New IPEndPoint(IPAddress.Any, 0)
            Dim recBytes As Byte() = udpListener.EndReceive(ar, remote)
            AndroidUdp.BatchRec(recBytes, New UdpClientStateObject With {.RemoteIp = remote.Address.ToString(), .RemotePort = remote.Port})
        Catch ex As ObjectDisposedException
            Return ' The listener was stopped.
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Warning, "UdpReceived")
        End Try
        udpListener.BeginReceive(AddressOf UdpReceived, Nothing)
    End Sub

    Private Sub AndroidUdp_NeedSendToTerminal(ByVal sender As Object, ByVal ip As String, ByVal port As Integer, ByVal sendBytes() As Byte) Handles AndroidUdp.NeedSendToTerminal
        udpListener.Send(sendBytes, sendBytes.Length, ip, port)
    End Sub

    ''' <summary>The app has the command: it is no longer sent again.</summary>
    Private Sub AndroidUdp_RecClientAck(ByVal sender As Object, ByVal cmd As EnumAndroidUdpCmd, ByVal ackSerialNo As UInt16, ByVal recAUB As ClassAndroidUdpBasic) Handles AndroidUdp.RecClientAck
        AndroidUdp.RemoveCmdBySerialNo(recAUB.tidImei, ackSerialNo)
    End Sub

    ''' <summary>Data one app sends to another is relayed to the addressee.</summary>
    Private Sub AndroidUdp_RecDataTrans(ByVal sender As Object, ByVal dataTransType As EnumDataTransType, ByVal dstObj As String, ByVal transData() As Byte, ByVal transEntireData() As Byte, ByVal deviceType As EnumAccessDeviceType, ByVal userType As EnumClientUserType) Handles AndroidUdp.RecDataTrans
        AndroidUdp.SendTransData(dstObj, deviceType, userType, transEntireData)
    End Sub

    Private Sub AcceptLoop()
        Try
            Do
                Dim client As TcpClient = listener.AcceptTcpClient()
                SyncLock clients
                    clients.Add(client)
                End SyncLock
                Dim receiveThread As New Thread(AddressOf ReceiveLoop) With {.IsBackground = True}
                receiveThread.Start(client)
            Loop
        Catch ex As SocketException
            ' The listener was stopped.
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Private Sub ReceiveLoop(ByVal o As Object)
        Dim client As TcpClient = CType(o, TcpClient)
        Dim itcp As New TITCP(client)
        Dim remainData As Byte() = New Byte() {}
        Dim buffer As Byte() = New Byte(8191) {}
        Try
            Dim stream As NetworkStream = client.GetStream()
            Do
                Dim count As Integer = stream.Read(buffer, 0, buffer.Length)
                If count <= 0 Then Exit Do
                Dim recBytes As Byte() = New Byte(count - 1) {}
                Array.Copy(buffer, recBytes, count)
                ' The manager's tables are not guarded against two connections at once: one frame at a time.
                SyncLock Manager
                    Manager.BatchRec(recBytes, itcp, False, False, remainData, settings.SmsCustomerId, settings.SmsUserName, settings.SmsPassword, settings.GaoDeKey, ConnectionString)
                End SyncLock
            Loop
        Catch ex As Exception
            ' The terminal went away or the host stopped.
        Finally
            client.Close()
            SyncLock clients
                clients.Remove(client)
            End SyncLock
        End Try
    End Sub

    Public Sub [Stop]()
        Manager.SaveVoiceHash()
        AndroidUdp.SaveCompanyHash()
        AndroidUdp.SaveCmdHash()
        udpListener.Close()
        listener.Stop()
        SyncLock clients
            For Each client As TcpClient In clients
                client.Close()
            Next
        End SyncLock
    End Sub
End Class

' TEMPORARY: stands for the example's host until branch voice brings it.
Imports System.Net
Imports System.Net.Sockets
Imports WindowsControlLibrary.AndroidUdpClient
Imports WindowsControlLibrary.Voice

Public Class TmpUdpHost
    Public WithEvents androidUdp As ClassAndroidUdpClient
    Private udpListener As UdpClient

    Public Sub Start(dbStr As String, port As Integer)
        androidUdp = New ClassAndroidUdpClient(False, dbStr)
        androidUdp.ReadCompanyHash()
        androidUdp.ReadCmdHash()
        Dim zip As New ClassZipCodeManager
        Dim company As New ClassTaxiCompanyInfoManager
        company.Init(dbStr)
        Dim users As New ClassTaxiCallUserinfoManager
        users.Init(dbStr)
        androidUdp.SetZipCodeManager(zip, company, users)
        udpListener = New UdpClient(New IPEndPoint(IPAddress.Loopback, port))
        udpListener.BeginReceive(AddressOf UdpReceived, Nothing)
    End Sub

    Public Sub [Stop]()
        udpListener.Close()
        androidUdp.SaveCompanyHash()
        androidUdp.SaveCmdHash()
    End Sub

    Private Sub UdpReceived(ar As IAsyncResult)
        Try
            Dim from As New IPEndPoint(IPAddress.Any, 0)
            Dim data As Byte() = udpListener.EndReceive(ar, from)
            androidUdp.BatchRec(data, New UdpClientStateObject With {.RemoteIp = from.Address.ToString, .RemotePort = from.Port})
            udpListener.BeginReceive(AddressOf UdpReceived, Nothing)
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Private Sub androidUdp_NeedSendToTerminal(sender As Object, ip As String, port As Integer, sendBytes() As Byte) Handles androidUdp.NeedSendToTerminal
        udpListener.Send(sendBytes, sendBytes.Length, ip, port)
    End Sub

    Private Sub androidUdp_RecClientAck(sender As Object, cmd As EnumAndroidUdpCmd, ackSerialNo As UShort, recAUB As ClassAndroidUdpBasic) Handles androidUdp.RecClientAck
        androidUdp.RemoveCmdBySerialNo(recAUB.tidImei, ackSerialNo)
    End Sub
End Class

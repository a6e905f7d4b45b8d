Namespace AndroidUdpClient
    ''' <summary>The sender of one received datagram; the host hands it to ClassAndroidUdpClient.BatchRec.</summary>
    Public Class UdpClientStateObject
        Public Property RemoteIp As String
        Public Property RemotePort As Integer
    End Class
End Namespace

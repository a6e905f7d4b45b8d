''' <summary>The example's window: the address and the ports the voice server listens on.</summary>
Public Class FormVoiceServer
    Inherits Form

    Private ReadOnly ipAddr As New UserControlIPAddr

    Public Sub New(ByVal host As VoiceServerHost)
        Text = "语音服务 " & host.ListenEndPoint.ToString()
        ClientSize = New Size(320, 80)
        Dim portLabel As New Label With {.Text = "TCP " & host.ListenEndPoint.Port & "  UDP " & host.UdpEndPoint.Port, .Location = New Point(12, 44), .AutoSize = True}
        ipAddr.Location = New Point(12, 12)
        ipAddr.IP = host.ListenEndPoint.Address.ToString()
        Controls.Add(ipAddr)
        Controls.Add(portLabel)
    End Sub
End Class

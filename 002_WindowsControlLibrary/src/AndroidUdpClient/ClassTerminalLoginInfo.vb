Namespace Voice
    ''' <summary>
    ''' 终端登录信息: a terminal known by its ID and the address it last sent from.
    ''' </summary>
    Public Class ClassTerminalLoginInfo
        Public Property terminalID As String = ""
        Public Property tIP As String = ""
        Public Property tPort As Integer
    End Class
End Namespace

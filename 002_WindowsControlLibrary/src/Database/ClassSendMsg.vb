Imports WindowsControlLibrary.AndroidUdpClient.Packets

Namespace Voice
    ''' <summary>
    ''' 终端的一条定位信息
    ''' </summary>
    <Serializable()> _
    Public Class ClassSendMsg
        Public Property MyTerminalID As String = ""
        Public Property MyRecLongtitude As Double
        Public Property MyRecLatitude As Double
        Public Property IsValideGpsInfo As EnumIsValideGps
        Public Property IsLoadOn As EnumLoadOnState
        Public Property IsPowerOn As EnumIsPowerOn
        ''' <summary>
        ''' Both times default to the moment the object is created. A record that is not filled from
        ''' data carries its construction time and not a GPS time.
        ''' </summary>
        Public Property SystemTime As DateTime = Now
        Public Property MyRecDate As DateTime = Now
        Public Property MyRecSpeed As Byte
        Public Property altitude As UShort
        ''' <summary>
        ''' The heading is in degrees and is compared through AngleDiff by FilterByAngle, which
        ''' treats 358 and 2 as 4 degrees apart.
        ''' </summary>
        Public Property MyRecAngel As Int16
        Public Property MyRemoteHostIP As String = ""
        Public Property MyRemotePort As Integer
        Public Property voltage As Double
        Public Property MySendInfoSeq As String = ""
        Public Property MyProtocolNo As AckInfo
        Public Property Distance As Double

        ''' <summary>
        ''' The fields are joined with commas and closed with a semicolon, so several records can be
        ''' concatenated. The GPS state prints as its enum name, for example 高精度 rather than 2.
        ''' </summary>
        Public Function ToShortStr() As String
            Return String.Format("{0},{1},{2},{3};", MyTerminalID, MyRecLongtitude, MyRecLatitude, IsValideGpsInfo)
        End Function
    End Class
End Namespace

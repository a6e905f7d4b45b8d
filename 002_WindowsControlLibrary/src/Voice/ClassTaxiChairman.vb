Namespace Voice
    ''' <summary>A supervisor (channel 0) barging in on or listening to a channel; TargetChannel 0 means every channel.</summary>
    Public Class ClassTaxiChairman
        Public Sub New(ByVal tid As String, ByVal targetChannel As Byte)
            Me.tid = tid
            Me.TargetChannel = targetChannel
        End Sub

        Public Property tid As String
        Public Property TargetChannel As Byte
    End Class
End Namespace

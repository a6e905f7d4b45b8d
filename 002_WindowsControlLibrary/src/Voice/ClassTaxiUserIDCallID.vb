Namespace Voice
    ''' <summary>A user ID and its last call index, saved to voiceHash.mem.</summary>
    <Serializable()> _
    Public Class ClassTaxiUserIDCallID
        Public Sub New(ByVal userID As String, ByVal callID As UInt16)
            Me.UserID = userID
            Me.CallID = callID
        End Sub

        Public Property UserID As String
        Public Property CallID As UInt16
    End Class
End Namespace

Namespace Voice
    ''' <summary>The record of one call of a user ID: caller, source, voice segments in order, and who grabbed it.</summary>
    Public Class ClassTaxiCallVoiceChannel
        ''' <summary>Raised when the call is marked answered.</summary>
        Public Event userCallAckEvent(ByVal o As Object, ByVal callDate As DateTime, ByVal callIndex As UInt16, ByVal callPhoneNum As String, ByVal callSrc As EnumAccessDeviceType, ByVal userID As String, ByVal acked As EnumTaxiCallAckResult)

        Private userID As String
        ''' <summary>
        ''' Set when the object is built, not when the call is answered, and passed on unchanged in
        ''' every ack event.
        ''' </summary>
        Private callDate As DateTime = Now
        ''' <summary>
        ''' A backing field, so that setting IsAcked can raise the event.
        ''' </summary>
        Private isAckedValue As Boolean

        Public Sub New(ByVal userID As String)
            Me.userID = userID
        End Sub

        Public Property callPhoneNum As String = ""
        Public Property CallIndex As UInt16
        Public Property CallSrc As EnumAccessDeviceType
        Public Property Channel As Byte
        ''' <summary>
        ''' Segments are appended in arrival order; GetVoiceEntireData joins them in that order.
        ''' </summary>
        Public Property CallVoiceData As New List(Of Byte())
        Public Property AckTid As String = ""
        Public Property AckVno As String = ""
        Public Property AckDate As DateTime
        Public Property IsSendOver As Boolean
        Public Property isBeginSend As Boolean

        Public Property IsAcked As Boolean
            Get
                Return isAckedValue
            End Get
            Set(ByVal value As Boolean)
                isAckedValue = value
                ' Only setting True raises the event, and each True set raises it again even if
                ' the call is already acked; setting False clears the flag silently.
                If value Then
                    RaiseEvent userCallAckEvent(Me, callDate, CallIndex, callPhoneNum, CallSrc, userID, EnumTaxiCallAckResult.已应答_成功确认)
                End If
            End Set
        End Property

        ''' <summary>The whole call's voice: the segments joined in order.</summary>
        Public Function GetVoiceEntireData() As Byte()
            Dim all As New List(Of Byte)
            ' Iterating a copy means an Add to CallVoiceData while the segments are joined does
            ' not invalidate this loop's enumerator.
            For Each segment As Byte() In CallVoiceData.ToArray()
                all.AddRange(segment)
            Next
            ' With no segments the result is an empty array, not Nothing.
            Return all.ToArray()
        End Function
    End Class
End Namespace

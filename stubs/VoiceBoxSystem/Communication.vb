' Stand-in for the voice-box system's server library (VoiceBoxSystem): the terminals' proxies,
' which record each command handed to a terminal, and the web replies.
Imports VoiceBoxSystem.CommonLib
Imports VoiceBoxSystem.VoiceCommunication

Namespace Communication

    Public Class VoiceBoxProxy

        ''' <summary>
        ''' Each command handed to a terminal, oldest first, as "tid command csn=… chn=… args…".
        ''' The same lines are appended to WebRoot/Commands.log.
        ''' </summary>
        Public Shared ReadOnly Sent As New List(Of String)

        Public Shared Function VoiceNo(tid As String) As VoiceNoProxy
            Return New VoiceNoProxy(tid)
        End Function

        Friend Shared Sub Record(line As String)
            SyncLock Sent
                Sent.Add(line)
                IO.Directory.CreateDirectory(AppConfig.WebRoot)
                IO.File.AppendAllText(AppConfig.WebRoot & "Commands.log", Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & line & vbCrLf)
            End SyncLock
        End Sub
    End Class

    ''' <summary>
    ''' A reply's status text; it converts to the response type of whichever operation returns it.
    ''' </summary>
    Public Class WebTip
        Public Text As String

        Public Shared Function Response(rs As String) As WebTip
            Return New WebTip With {.Text = rs}
        End Function

        Public Shared Widening Operator CType(t As WebTip) As CmdListenResponse
            Return New CmdListenResponse(New CmdListenResponseBody(t.Text))
        End Operator

        Public Shared Widening Operator CType(t As WebTip) As CmdSetShakeAlertResponse
            Return New CmdSetShakeAlertResponse(New CmdSetShakeAlertResponseBody(t.Text))
        End Operator

        Public Shared Widening Operator CType(t As WebTip) As CmdCancelAlertResponse
            Return New CmdCancelAlertResponse(New CmdCancelAlertResponseBody(t.Text))
        End Operator

        Public Shared Widening Operator CType(t As WebTip) As CmdCtrlEquipmentForZALNOTORResponse
            Return New CmdCtrlEquipmentForZALNOTORResponse(New CmdCtrlEquipmentForZALNOTORResponseBody(t.Text))
        End Operator

        Public Shared Widening Operator CType(t As WebTip) As CmdVoiceOpenCloseResponse
            Return New CmdVoiceOpenCloseResponse(New CmdVoiceOpenCloseResponseBody(t.Text))
        End Operator

        Public Shared Widening Operator CType(t As WebTip) As CmdVoiceAdvResponse
            Return New CmdVoiceAdvResponse(New CmdVoiceAdvResponseBody(t.Text))
        End Operator

        Public Shared Widening Operator CType(t As WebTip) As CmdResetResponse
            Return New CmdResetResponse(New CmdResetResponseBody(t.Text))
        End Operator

        Public Shared Widening Operator CType(t As WebTip) As CmdVoiceModifyLockStatusResponse
            Return New CmdVoiceModifyLockStatusResponse(New CmdVoiceModifyLockStatusResponseBody(t.Text))
        End Operator

        Public Shared Widening Operator CType(t As WebTip) As CmdVoiceMoidfySpkChannelResponse
            Return New CmdVoiceMoidfySpkChannelResponse(New CmdVoiceMoidfySpkChannelResponseBody(t.Text))
        End Operator
    End Class

End Namespace

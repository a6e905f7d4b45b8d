' Stand-in for the voice-box system's server library (VoiceBoxSystem): one terminal's proxy.
' The real one sends the command to the terminal; the stand-in records it (VoiceBoxProxy.Sent
' and WebRoot/Commands.log) with the terminal, the command, csn, the channel and the arguments.
Imports System.Globalization
Imports VoiceBoxSystem.Communication

Namespace VoiceCommunication

    Public Class VoiceNoProxy
        Private tid As String

        Public Sub New(tid As String)
            Me.tid = tid
        End Sub

        Private Sub Send(command As String, csn As Integer, utChn As Integer, ParamArray args() As Object)
            Dim texts = {tid, command, "csn=" & csn, "chn=" & utChn}.Concat(args.Select(Function(a) Convert.ToString(a, CultureInfo.InvariantCulture)))
            VoiceBoxProxy.Record(String.Join(" ", texts))
        End Sub

        Public Sub Call_CmdListen(csn As Integer, utChn As Integer, phoneNo As String, subCmd As EnumListenType)
            Send("Call_CmdListen", csn, utChn, phoneNo, subCmd)
        End Sub

        Public Sub Call_CmdSetShakeAlert(csn As Integer, utChn As Integer, xAlert As Double, yAlert As Double, zAlert As Double, xWarning As Double, yWarning As Double, zWarning As Double)
            Send("Call_CmdSetShakeAlert", csn, utChn, xAlert, yAlert, zAlert, xWarning, yWarning, zWarning)
        End Sub

        Public Sub Call_CmdCancelAlert(csn As Integer, utChn As Integer)
            Send("Call_CmdCancelAlert", csn, utChn)
        End Sub

        Public Sub Call_CmdCtrlEquipmentForZALNOTOR(csn As Integer, utChn As Integer, openOrClose As Boolean, workTime As Integer, tempUpper As Integer, tempLower As Integer)
            Send("Call_CmdCtrlEquipmentForZALNOTOR", csn, utChn, openOrClose, workTime, tempUpper, tempLower)
        End Sub

        Public Sub Call_CmdVoicePowerCtrl(csn As Integer, utChn As Integer, voiceOpenMode As Short)
            Send("Call_CmdVoicePowerCtrl", csn, utChn, voiceOpenMode)
        End Sub

        Public Sub CmdVoiceAdvLst(csn As Integer, utChn As Integer, advType As Integer, advContent As String, advProperty As String)
            Send("CmdVoiceAdvLst", csn, utChn, advType, advContent, advProperty)
        End Sub

        Public Sub Call_CmdReset(csn As Integer, utChn As Integer)
            Send("Call_CmdReset", csn, utChn)
        End Sub

        Public Sub Call_CmdVoiceModifyLockStatus(csn As Integer, utChn As Integer, isLock As Boolean)
            Send("Call_CmdVoiceModifyLockStatus", csn, utChn, isLock)
        End Sub

        Public Sub Call_CmdVoiceMoidfySpkChannel(csn As Integer, utChn As Integer, spkChn As Integer)
            Send("Call_CmdVoiceMoidfySpkChannel", csn, utChn, spkChn)
        End Sub
    End Class

End Namespace

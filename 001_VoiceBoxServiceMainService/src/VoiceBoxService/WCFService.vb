' CmdListen sends a listen or stop command to each resolved tid, but only to tids that also appear
' in a second list from GetVoiceBoxWithUnLockTidList called with leavelIgnore False. The other
' tids are answered with a busy message. The trace name includes phoneNo and depends on whether
' subCmd is Stop.
Imports VoiceBoxService.MainService
Imports VoiceBoxSystem.VoiceCommunication
Imports VoiceBoxSystem.Communication
Imports VoiceBoxSystem.DAO
Imports VoiceBoxSystem.VoiceModel
Imports VoiceBoxSystem.CommonLib
Namespace Global.VoiceBoxService
    Partial Public Class WCFService


        ''' <summary>
        ''' 侦测指令
        ''' </summary>
        ''' <param name="request"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function CmdListen(request As CmdListenRequest) As CmdListenResponse Implements IMainService.CmdListen
            Dim rs = LangCommon.KeyLang("当前设备无此操作") & OperateLangCommon.Listen
            Dim csn = request.Body.csn
            Dim phoneNo = request.Body.phoneNo
            Dim subCmd = request.Body.subCmd
            Dim utChn = 0
            Dim tidList As List(Of String) = New List(Of String)
            Dim spkTidList As List(Of String) = New List(Of String)

            Dim oaContant = 0

            If subCmd = EnumListenType.Stop Then
                Call Trace.SetTraceName(AppConfig.WebRoot & "Stop/", phoneNo)
            Else
                Call Trace.SetTraceName(AppConfig.WebRoot & "Listen/", phoneNo)
            End If
            Call Trace.WriteWebRequest(csn, request.Body.tidList, "CmdListen")

            tidList = OperateLangCommon.GetVoiceBoxWithUnLockTidList(request.Body.cmdSrc, request.Body.tidList, oaContant)
            spkTidList = OperateLangCommon.GetVoiceBoxWithUnLockTidList(leavelIgnore:=False)
            For Each tid In tidList
                utChn = VoiceBoxCache.UTChn(tid)
                ' rs is overwritten on every pass, so the reply reflects only the last tid. With A
                ' in spkTidList and B not, A is sent the command, yet the reply is the busy
                ' message.
                If spkTidList.Contains(tid) = False Then
                    rs = LangCommon.KeyLang("终端正忙性") & OperateLangCommon.Listen
                Else
                    Call VoiceBoxProxy.VoiceNo(tid).Call_CmdListen(csn, utChn, phoneNo, subCmd)
                    rs = CommonLib.Tip.OK
                End If
            Next

            Return WebTip.Response(rs)

        End Function


    End Class
End Namespace

' Three WCFService operations that each send one command to several voice boxes. Each one reads
' the request body and logs the request under its own trace name. It then asks
' OperateLangCommon.GetVoiceBoxWithUnLockTidList which tids to act on, and for each tid looks up
' its channel in VoiceBoxCache and calls the matching method on VoiceBoxProxy.VoiceNo(tid). The
' reply text starts as a not-available message, becomes Tip.OK once a tid has been dispatched, and
' is returned through WebTip.Response.
Imports VoiceBoxService.MainService
Imports VoiceBoxSystem.VoiceCommunication
Imports VoiceBoxSystem.Communication
Imports VoiceBoxSystem.DAO
Imports VoiceBoxSystem.VoiceModel
Imports VoiceBoxSystem.CommonLib
Namespace Global.VoiceBoxService
    Partial Public Class WCFService


        ''' <summary>
        ''' 设置振动报警指令
        ''' </summary>
        ''' <param name="request"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function CmdSetShakeAlert(request As CmdSetShakeAlertRequest) As CmdSetShakeAlertResponse Implements IMainService.CmdSetShakeAlert
            ' This fallback is the reply whenever the tid lookup returns an empty list, because
            ' only the loop body overwrites it.
            Dim rs = LangCommon.KeyLang("当前设备无此操作") & OperateLangCommon.AlertSet
            Dim csn = request.Body.csn
            Dim utChn = 0
            Dim tidList As List(Of String) = New List(Of String)
            Dim xAlert As Double = request.Body.xAlert
            Dim yAlert As Double = request.Body.yAlert
            Dim zAlert As Double = request.Body.zAlert

            Dim xWarning As Double = request.Body.xWarning
            Dim yWarning As Double = request.Body.yWarning
            Dim zWarning As Double = request.Body.zWarning

            Dim oaContant = 0

            Call Trace.SetTraceName(AppConfig.WebRoot & "SetShakeAlert/")
            Call Trace.WriteWebRequest(csn, request.Body.tidList, "CmdSetShakeAlert")

            ' The raw tidList string and cmdSrc decide the list, and oaContant goes in as 0. Every
            ' returned tid gets the same six thresholds.
            tidList = OperateLangCommon.GetVoiceBoxWithUnLockTidList(request.Body.cmdSrc, request.Body.tidList, oaContant)
            For Each tid In tidList
                ' The channel is looked up per tid, so boxes on different channels each receive
                ' their own utChn.
                utChn = VoiceBoxCache.UTChn(tid)
                Call VoiceBoxProxy.VoiceNo(tid).Call_CmdSetShakeAlert(csn, utChn, xAlert, yAlert, zAlert, xWarning, yWarning, zWarning)
                ' Set only after the proxy call returns without throwing. The call's result is not
                ' read, so OK means at least one box was handed the command.
                rs = CommonLib.Tip.OK
            Next

            ' Sending to two tids gives the same single OK as sending to one; no per-tid outcome
            ' reaches the client.
            Return WebTip.Response(rs)

        End Function

        ''' <summary>
        ''' 控制振动报警器 
        ''' </summary>
        ''' <param name="request"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function CmdCancelAlert(request As CmdCancelAlertRequest) As CmdCancelAlertResponse Implements IMainService.CmdCancelAlert
            Dim rs = LangCommon.KeyLang("当前设备无此操作") & LangCommon.CancelAlert
            Dim csn = request.Body.csn
            Dim utChn = 0
            Dim tidList As List(Of String) = New List(Of String)

            Dim oaContant = 0

            Call Trace.SetTraceName(AppConfig.WebRoot & "CancelAlert/")
            Call Trace.WriteWebRequest(csn, request.Body.tidList, "CmdCancelAlert")

            ' Resolved the same way as in CmdSetShakeAlert; an empty result leaves the fallback
            ' reply.
            tidList = OperateLangCommon.GetVoiceBoxWithUnLockTidList(request.Body.cmdSrc, request.Body.tidList, oaContant)
            For Each tid In tidList
                utChn = VoiceBoxCache.UTChn(tid)
                ' Only csn and the per-tid channel are sent, since this command carries no other
                ' argument.
                Call VoiceBoxProxy.VoiceNo(tid).Call_CmdCancelAlert(csn, utChn)
                rs = CommonLib.Tip.OK
            Next

            Return WebTip.Response(rs)

        End Function

        ''' <summary>
        ''' 专项:控制工控机升降 
        ''' </summary>
        ''' <param name="request"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function CmdCtrlEquipmentForZALNOTOR(request As CmdCtrlEquipmentForZALNOTORRequest) As CmdCtrlEquipmentForZALNOTORResponse Implements IMainService.CmdCtrlEquipmentForZALNOTOR
            Dim rs = LangCommon.KeyLang("当前设备无此操作") & LangCommon.PCControl
            Dim csn = request.Body.csn
            Dim utChn = 0
            Dim tidList As List(Of String) = New List(Of String)
            Dim openOrClose = request.Body.openOrClose
            Dim workTime = request.Body.workTime
            Dim tempUpper = request.Body.tempUpper
            Dim tempLower = request.Body.tempLower
            Dim oaContant = 0

            Call Trace.SetTraceName(AppConfig.WebRoot & "CmdCtrlEquipmentForZALNOTOR/")
            Call Trace.WriteWebRequest(csn, request.Body.tidList, "CmdCtrlEquipmentForZALNOTOR")

            ' Resolved the same way as the other operations; an empty result leaves the fallback
            ' reply.
            tidList = OperateLangCommon.GetVoiceBoxWithUnLockTidList(request.Body.cmdSrc, request.Body.tidList, oaContant)
            For Each tid In tidList
                utChn = VoiceBoxCache.UTChn(tid)
                ' The four equipment values go unchanged to every selected tid.
                Call VoiceBoxProxy.VoiceNo(tid).Call_CmdCtrlEquipmentForZALNOTOR(csn, utChn, openOrClose, workTime, tempUpper, tempLower)
                rs = CommonLib.Tip.OK
            Next

            Return WebTip.Response(rs)

        End Function

    End Class
End Namespace

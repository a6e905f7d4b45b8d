' Five more WCFService command operations that use the same dispatch: log the request, resolve the
' tid list through OperateLangCommon.GetVoiceBoxWithUnLockTidList, look up each tid's channel in
' VoiceBoxCache, and call the command on VoiceBoxProxy.VoiceNo(tid). Each reports Tip.OK once at
' least one tid has been reached. CmdVoiceAdv first validates advType and advProperty, jumping to
' BreakOut to return a refusal without sending anything. It also stores the raw tidList in
' SendMultiSOSTidList or SendMultiCHTidList for the SOS and CH variants. CmdVoiceModifyLockStatus
' inverts the client's lock flag before sending it.
Imports VoiceBoxService.MainService
Imports VoiceBoxSystem.Communication
Imports VoiceBoxSystem.DAO
Imports VoiceBoxSystem.VoiceModel
Imports VoiceBoxSystem.CommonLib
Namespace Global.VoiceBoxService
    Partial Public Class WCFService

        ''' <summary>
        ''' 控制工控机开关机
        ''' </summary>
        ''' <param name="request"></param>
        ''' <returns></returns>
        Public Function CmdVoiceOpenClose(request As CmdVoiceOpenCloseRequest) As CmdVoiceOpenCloseResponse Implements IMainService.CmdVoiceOpenClose

            Dim rs = LangCommon.KeyLang("当前设备无此操作") & LangCommon.PCSwitchControl
            Dim csn = request.Body.csn
            Dim utChn = 0
            Dim tidList As List(Of String) = New List(Of String)
            Dim voiceOpenMode = request.Body.voiceOpenMode

            Dim oaContant = 0

            Call Trace.SetTraceName(AppConfig.WebRoot & "VoiceOpenClose/")
            Call Trace.WriteWebRequest(csn, request.Body.tidList, "CmdVoiceOpenClose")

            ' An empty list leaves the fallback reply and sends nothing.
            tidList = OperateLangCommon.GetVoiceBoxWithUnLockTidList(request.Body.cmdSrc, request.Body.tidList, oaContant)
            For Each tid In tidList
                utChn = VoiceBoxCache.UTChn(tid)
                ' The open mode goes to Call_CmdVoicePowerCtrl; this operation has no proxy method
                ' of its own name.
                Call VoiceBoxProxy.VoiceNo(tid).Call_CmdVoicePowerCtrl(csn, utChn, voiceOpenMode)
                rs = CommonLib.Tip.OK
            Next

            Return WebTip.Response(rs)
        End Function

        ''' <summary>
        ''' 控制主板模式
        ''' </summary>
        ''' <param name="request"></param>
        ''' <returns></returns>
        Public Function CmdVoiceAdv(request As CmdVoiceAdvRequest) As CmdVoiceAdvResponse Implements IMainService.CmdVoiceAdv
            ' Unlike the other operations, this fallback has no operation suffix appended, and the
            ' refusal paths below replace it with a different message.
            Dim rs = LangCommon.KeyLang("当前设备无此操作")
            Dim csn = request.Body.csn
            Dim utChn = 0
            Dim tidList As List(Of String) = New List(Of String)
            Dim voiceAdvType = request.Body.advType
            Dim advContent = request.Body.advContent
            Dim advProperty = request.Body.advProperty

            Dim oaContant = 0

            Call Trace.SetTraceName(AppConfig.WebRoot & "CmdVoiceAdv/")
            Call Trace.WriteWebRequest(csn, request.Body.tidList, "CmdVoiceAdv")

            ' Both of these advType values are refused before any tid is looked up, so no box is
            ' contacted.
            If voiceAdvType = AdvType.工控机远程升级模式切换 OrElse voiceAdvType = AdvType.工控机恢复默认设置 Then
                rs = LangCommon.KeyLang("不支持主板功能下载")
                GoTo BreakOut
            End If

            ' Any other advType value skips this block, keeps the client's csn, and passes
            ' advProperty through unexamined.
            If voiceAdvType = AdvType.主板功能下载 Then
                ' advProperty must look like PREFIX-number, and the prefix is matched
                ' case-insensitively. The field arrives as Nothing when the client omits it,
                ' and is then read as empty and rejected.
                Select Case If(advProperty, "").ToUpper.Split("-".ToCharArray)(0)
                    Case "SOS"
                        ' Replaces the request csn with the number after the first dash, e.g.
                        ' "sos-12" gives 12. With no dash, or a non-numeric part, the request
                        ' is rejected.
                        Try
                            ' "SOS-1-2" gives csn 1 and ignores the rest, and "SOS-" fails CInt
                            ' and is refused. A number too large for Integer raises
                            ' OverflowException, which this filter does not catch, so it
                            ' propagates out of the method.
                            csn = CInt(advProperty.ToUpper.Split("-".ToCharArray)(1))
                        Catch ex As Exception When TypeOf ex Is IndexOutOfRangeException OrElse TypeOf ex Is InvalidCastException
                            rs = LangCommon.KeyLang("不支持主板功能下载")
                            GoTo BreakOut
                        End Try
                        ' Stored before the tid lookup, so it is set even when the lookup later
                        ' yields no tids.
                        SendMultiSOSTidList = request.Body.tidList
                    Case "CH"
                        Try
                            ' Same parsing as the SOS case: "CH-3" gives csn 3, and a missing or
                            ' non-numeric part is refused.
                            csn = CInt(advProperty.ToUpper.Split("-".ToCharArray)(1))
                        Catch ex As Exception When TypeOf ex Is IndexOutOfRangeException OrElse TypeOf ex Is InvalidCastException
                            rs = LangCommon.KeyLang("不支持主板功能下载")
                            GoTo BreakOut
                        End Try
                        ' Holds the raw tidList string as the client sent it, not the filtered
                        ' list.
                        SendMultiCHTidList = request.Body.tidList
                    Case Else
                        rs = LangCommon.KeyLang("不支持主板功能下载")
                        GoTo BreakOut
                End Select
            End If

            tidList = OperateLangCommon.GetVoiceBoxWithUnLockTidList(request.Body.cmdSrc, request.Body.tidList, oaContant)
            For Each tid In tidList
                utChn = VoiceBoxCache.UTChn(tid)
                ' advProperty is sent in its original case (sos-12 stays lowercase), even though
                ' the prefix test upper-cased it.
                Call VoiceBoxProxy.VoiceNo(tid).CmdVoiceAdvLst(csn, utChn, voiceAdvType, advContent, advProperty)
                rs = CommonLib.Tip.OK
            Next

' Both refusal paths land here with rs already set, which skips the tid lookup and dispatch.
BreakOut:

            Return WebTip.Response(rs)
        End Function


        ''' <summary>
        ''' 复位指令
        ''' </summary>
        ''' <param name="request"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function CmdReset(request As CmdResetRequest) As CmdResetResponse Implements IMainService.CmdReset
            Dim rs = LangCommon.KeyLang("当前设备无此操作") & LangCommon.Reset
            Dim csn = request.Body.csn
            Dim utChn = 0
            Dim tidList As List(Of String) = New List(Of String)

            Dim oaContant = 0

            Call Trace.SetTraceName(AppConfig.WebRoot & "Reset/")
            Call Trace.WriteWebRequest(csn, request.Body.tidList, "CmdReset")

            tidList = OperateLangCommon.GetVoiceBoxWithUnLockTidList(request.Body.cmdSrc, request.Body.tidList, oaContant)
            For Each tid In tidList
                utChn = VoiceBoxCache.UTChn(tid)
                Call VoiceBoxProxy.VoiceNo(tid).Call_CmdReset(csn, utChn)
                rs = CommonLib.Tip.OK
            Next

            Return WebTip.Response(rs)

        End Function

        ''' <summary>
        ''' 解锁控制指令
        ''' </summary>
        ''' <param name="request"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function CmdVoiceModifyLockStatus(request As CmdVoiceModifyLockStatusRequest) As CmdVoiceModifyLockStatusResponse Implements IMainService.CmdVoiceModifyLockStatus
            Dim rs = LangCommon.KeyLang("当前设备无此操作") & LangCommon.UnlockControl
            Dim csn = request.Body.csn
            Dim utChn = 0
            Dim tidList As List(Of String) = New List(Of String)
            Dim isLockIt As Boolean = request.Body.isLockIt

            Dim isLk = False
            ' isLk is the inverse of isLockIt: a request with isLockIt True sends False to each
            ' box, and a request with isLockIt False sends True.
            If isLockIt = False Then isLk = True

            Dim oaContant = 0

            Call Trace.SetTraceName(AppConfig.WebRoot & "ModifyLockStatus/")
            Call Trace.WriteWebRequest(csn, request.Body.tidList, "CmdVoiceModifyLockStatus")

            tidList = OperateLangCommon.GetVoiceBoxWithUnLockTidList(request.Body.cmdSrc, request.Body.tidList, oaContant)
            For Each tid In tidList
                utChn = VoiceBoxCache.UTChn(tid)
                ' Each box receives the inverted flag, never the client's value directly.
                Call VoiceBoxProxy.VoiceNo(tid).Call_CmdVoiceModifyLockStatus(csn, utChn, isLk)
                rs = CommonLib.Tip.OK
            Next

            Return WebTip.Response(rs)

        End Function


        ''' <summary>
        ''' 广播的频道设置指令
        ''' </summary>
        ''' <param name="request"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function CmdVoiceMoidfySpkChannel(request As CmdVoiceMoidfySpkChannelRequest) As CmdVoiceMoidfySpkChannelResponse Implements IMainService.CmdVoiceMoidfySpkChannel
            Dim rs = LangCommon.KeyLang("当前设备无此操作") & LangCommon.BroadcastChannel
            Dim csn = request.Body.csn
            Dim utChn = 0
            Dim tidList As List(Of String) = New List(Of String)
            Dim spkChn = request.Body.spkChn

            Dim oaContant = 0

            Call Trace.SetTraceName(AppConfig.WebRoot & "VoiceMoidfySpkChannel/")
            Call Trace.WriteWebRequest(csn, request.Body.tidList, "CmdVoiceMoidfySpkChannel")

            tidList = OperateLangCommon.GetVoiceBoxWithUnLockTidList(request.Body.cmdSrc, request.Body.tidList, oaContant)
            ' An empty list leaves the fallback reply and sends nothing.
            For Each tid In tidList
                utChn = VoiceBoxCache.UTChn(tid)
                ' spkChn is forwarded as given, alongside the box's own utChn from the cache.
                Call VoiceBoxProxy.VoiceNo(tid).Call_CmdVoiceMoidfySpkChannel(csn, utChn, spkChn)
                rs = CommonLib.Tip.OK
            Next

            Return WebTip.Response(rs)

        End Function

    End Class
End Namespace

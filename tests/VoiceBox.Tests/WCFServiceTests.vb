Imports System.IO
Imports System.ServiceModel
Imports VoiceBoxService
Imports VoiceBoxService.MainService
Imports VoiceBoxSystem.Communication
Imports VoiceBoxSystem.CommonLib
Imports VoiceBoxSystem.DAO
Imports VoiceBoxSystem.VoiceModel

''' <summary>
''' WCFService hosted as VoiceBoxService.OnStart hosts it, on a free port of 127.0.0.1, with the
''' VoiceBoxSystem stand-in keeping T1 (channel 3) and T2 (channel 5, locked); T9 is unknown.
''' </summary>
Public Class WCFServiceHostFixture
    Implements IDisposable

    ''' <summary>
    ''' Every test in WCFServiceTests receives this same client, because xUnit builds one fixture
    ''' per test class and shares it across that class's tests.
    ''' </summary>
    Public ReadOnly Client As MainServiceSoapClient
    Private ReadOnly host As ServiceHost
    Private ReadOnly root As String

    Public Sub New()
        ' The directory is unique to each fixture. It ends in "/" because paths are formed by
        ' plain concatenation, both here and in the Stop test's WebRoot & "Stop/...".
        root = Path.Combine(Path.GetTempPath(), "voiceboxsystem-" & Guid.NewGuid().ToString("N")) & "/"
        Directory.CreateDirectory(root)
        ' Each line is id, channel and a flag. T1 and T2 differ only in channel and flag, yet
        ' CmdListen reaches T1 and answers busy for T2, so the flag is what decides that.
        File.WriteAllLines(root & "Terminals.txt", {"T1,3,False", "T2,5,True"})
        ' WebRoot is set before VoiceBoxCache.Load, with the terminal list already written. The
        ' Stop test later reads its log from under this same WebRoot.
        AppConfig.WebRoot = root
        VoiceBoxCache.Load()

        ' The address is built once and used by both the host endpoint and the client, so the two
        ' sides meet on the same URL and port.
        Dim address = String.Format("http://127.0.0.1:{0}/WCFService", FreePort())
        host = New ServiceHost(GetType(WCFService))
        host.AddServiceEndpoint(GetType(IMainService), New BasicHttpBinding(), address)
        ' The host must be open before any test calls the client.
        host.Open()
        Client = New MainServiceSoapClient(New BasicHttpBinding(), New EndpointAddress(address))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Abort tears the client channel down without a closing exchange. The host is then closed
        ' before the directory it uses is deleted.
        Client.Abort()
        host.Close()
        Directory.Delete(root, True)
    End Sub
End Class

<Collection("VoiceBox")>
Public Class WCFServiceTests
    Implements IClassFixture(Of WCFServiceHostFixture)

    Private ReadOnly client As MainServiceSoapClient

    Public Sub New(fixture As WCFServiceHostFixture)
        client = fixture.Client
        ' xUnit creates a new instance of this class for each test, so clearing here gives every
        ' test an empty list. The clear locks the same list that Sent() locks when reading.
        SyncLock VoiceBoxProxy.Sent
            VoiceBoxProxy.Sent.Clear()
        End SyncLock
    End Sub

    ' Each command with csn 7 from an Android client; the arguments are those the stand-in shows.
    Private Function Send(op As String, tids As String) As String
        ' Every call goes out as an Android client with csn 7. The tests' expected lines echo
        ' these literal arguments, for example " 1.5 2 3 4 5 6.25" for CmdSetShakeAlert.
        Dim src = EnumUserLoginMode.安卓
        Select Case op
            Case "CmdListen" : Return client.CmdListen(7, tids, src, "13800138000", EnumListenType.设置直接监听)
            Case "CmdSetShakeAlert" : Return client.CmdSetShakeAlert(7, tids, src, 1.5, 2, 3, 4, 5, 6.25)
            Case "CmdCancelAlert" : Return client.CmdCancelAlert(7, tids, src)
            Case "CmdCtrlEquipmentForZALNOTOR" : Return client.CmdCtrlEquipmentForZALNOTOR(7, tids, src, True, 30, 60, -10)
            Case "CmdVoiceOpenClose" : Return client.CmdVoiceOpenClose(7, tids, src, 2)
            Case "CmdVoiceAdv" : Return client.CmdVoiceAdv(7, tids, src, 9, "内容", "属性")
            Case "CmdReset" : Return client.CmdReset(7, tids, src)
            Case "CmdVoiceModifyLockStatus" : Return client.CmdVoiceModifyLockStatus(7, tids, src, True)
            Case "CmdVoiceMoidfySpkChannel" : Return client.CmdVoiceMoidfySpkChannel(7, tids, src, 4)
        End Select
        ' An op with no case throws, so a misspelt InlineData name fails the test instead of
        ' returning Nothing.
        Throw New ArgumentException(op)
    End Function

    Private Shared Function Sent() As String()
        SyncLock VoiceBoxProxy.Sent
            ' A copy is taken under the lock, so the asserts compare a fixed snapshot rather than
            ' the live list.
            Return VoiceBoxProxy.Sent.ToArray()
        End SyncLock
    End Function

    <Theory>
    <InlineData("CmdSetShakeAlert", "Call_CmdSetShakeAlert", " 1.5 2 3 4 5 6.25")>
    <InlineData("CmdCancelAlert", "Call_CmdCancelAlert", "")>
    <InlineData("CmdCtrlEquipmentForZALNOTOR", "Call_CmdCtrlEquipmentForZALNOTOR", " True 30 60 -10")>
    <InlineData("CmdVoiceOpenClose", "Call_CmdVoicePowerCtrl", " 2")>
    <InlineData("CmdVoiceAdv", "CmdVoiceAdvLst", " 9 内容 属性")>
    <InlineData("CmdReset", "Call_CmdReset", "")>
    <InlineData("CmdVoiceMoidfySpkChannel", "Call_CmdVoiceMoidfySpkChannel", " 4")>
    Public Sub CommandReachesEachKnownTerminalOnItsChannelAndAnswersOK(op As String, command As String, args As String)
        ' T9 is skipped silently and the answer is still OK. CmdListen and
        ' CmdVoiceModifyLockStatus are left out of this theory: listening to T2 answers busy, and
        ' the lock flag is sent inverted.
        Assert.Equal(Tip.OK, Send(op, "T1,T9,T2"))
        ' Lines come in the order the ids were given, each with its terminal's channel. For
        ' example, CmdVoiceOpenClose gives "T1 Call_CmdVoicePowerCtrl csn=7 chn=3 2", then the
        ' same with chn=5 for T2.
        Assert.Equal({"T1 " & command & " csn=7 chn=3" & args, "T2 " & command & " csn=7 chn=5" & args}, Sent())
    End Sub

    <Theory>
    <InlineData("CmdListen", OperateLangCommon.Listen)>
    <InlineData("CmdSetShakeAlert", OperateLangCommon.AlertSet)>
    <InlineData("CmdCancelAlert", LangCommon.CancelAlert)>
    <InlineData("CmdCtrlEquipmentForZALNOTOR", LangCommon.PCControl)>
    <InlineData("CmdVoiceOpenClose", LangCommon.PCSwitchControl)>
    <InlineData("CmdVoiceAdv", "")>
    <InlineData("CmdReset", LangCommon.Reset)>
    <InlineData("CmdVoiceModifyLockStatus", LangCommon.UnlockControl)>
    <InlineData("CmdVoiceMoidfySpkChannel", LangCommon.BroadcastChannel)>
    Public Sub OnlyUnknownTerminalsAnswerNoSuchOperation(op As String, operation As String)
        ' The answer is the fixed prefix followed by the operation text. CmdVoiceAdv has an empty
        ' operation text, so it gets the bare prefix.
        Assert.Equal("当前设备无此操作" & operation, Send(op, "T9"))
        Assert.Empty(Sent())
    End Sub

    <Theory>
    <InlineData(True, "False")>
    <InlineData(False, "True")>
    Public Sub CmdVoiceModifyLockStatusSendsTheInverseOfIsLockIt(isLockIt As Boolean, isLk As String)
        ' isLockIt True goes out as "False" and False goes out as "True".
        Assert.Equal(Tip.OK, client.CmdVoiceModifyLockStatus(7, "T1", EnumUserLoginMode.安卓, isLockIt))
        Assert.Equal({"T1 Call_CmdVoiceModifyLockStatus csn=7 chn=3 " & isLk}, Sent())
    End Sub

    <Fact>
    Public Sub CmdListenReachesATerminalInTheSpeakerListAndAnswersOK()
        ' An unknown id listed before T1 does not stop T1 from being reached.
        Assert.Equal(Tip.OK, Send("CmdListen", "T9,T1"))
        Assert.Equal({"T1 Call_CmdListen csn=7 chn=3 13800138000 设置直接监听"}, Sent())
    End Sub

    <Fact>
    Public Sub CmdListenToATerminalOutsideTheSpeakerListAnswersBusy()
        Assert.Equal("终端正忙性" & OperateLangCommon.Listen, Send("CmdListen", "T2"))
        Assert.Empty(Sent())
    End Sub

    <Fact>
    Public Sub CmdListenStopIsTracedUnderStopByPhoneNumber()
        ' A Stop listen is logged under Stop/<phone>.log, and nothing is written under Listen/ for
        ' that number.
        Assert.Equal(Tip.OK, client.CmdListen(7, "T1", EnumUserLoginMode.安卓, "13900139000", EnumListenType.Stop))
        Assert.Equal({"T1 Call_CmdListen csn=7 chn=3 13900139000 Stop"}, Sent())
        Assert.Contains("CmdListen csn=7 tidList=T1", File.ReadAllText(AppConfig.WebRoot & "Stop/13900139000.log"))
        Assert.False(File.Exists(AppConfig.WebRoot & "Listen/13900139000.log"))
    End Sub

    <Theory>
    <InlineData(AdvType.工控机远程升级模式切换, "SOS-12")>
    <InlineData(AdvType.工控机恢复默认设置, "SOS-12")>
    <InlineData(AdvType.主板功能下载, "XY-12")>
    <InlineData(AdvType.主板功能下载, Nothing)>
    <InlineData(AdvType.主板功能下载, "SOS")>
    <InlineData(AdvType.主板功能下载, "CH-x")>
    Public Sub CmdVoiceAdvRefusesTheseKindsAndOtherPrefixes(kind As AdvType, advProperty As String)
        ' The two upgrade and reset kinds are refused even with a prefixed property. A function
        ' download is refused when its property is Nothing, has no number after the dash ("SOS",
        ' "CH-x"), or uses another prefix ("XY-12").
        Assert.Equal("不支持主板功能下载", client.CmdVoiceAdv(7, "T1", EnumUserLoginMode.安卓, kind, "内容", advProperty))
        Assert.Empty(Sent())
    End Sub

    <Theory>
    <InlineData("sos-12", 12)>
    <InlineData("CH-3", 3)>
    Public Sub CmdVoiceAdvFunctionDownloadTakesCsnFromTheProperty(advProperty As String, csn As Integer)
        ' The prefix test ignores case: "sos-12" is accepted, and the number after the dash
        ' replaces csn 7, so csn=12 or csn=3.
        Assert.Equal(Tip.OK, client.CmdVoiceAdv(7, "T1,T9", EnumUserLoginMode.安卓, AdvType.主板功能下载, "内容", advProperty))
        Assert.Equal({"T1 CmdVoiceAdvLst csn=" & csn & " chn=3 " & CInt(AdvType.主板功能下载) & " 内容 " & advProperty}, Sent())
        ' The whole id list, including the unknown T9, is stored in a shared field chosen by
        ' prefix: SendMultiSOSTidList for "sos", otherwise SendMultiCHTidList.
        Assert.Equal("T1,T9", If(advProperty.StartsWith("sos"), WCFService.SendMultiSOSTidList, WCFService.SendMultiCHTidList))
    End Sub

End Class

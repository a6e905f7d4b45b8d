Imports System.Configuration
Imports System.IO
Imports System.Reflection
Imports System.ServiceModel
Imports System.Threading
Imports System.Windows.Forms
Imports System.Xml.Serialization
Imports MainServiceStub
Imports SqlServerStub
Imports VoiceServerExample
Imports WindowsControlLibrary
Imports WindowsControlLibrary.Voice

''' <summary>
''' What the voice box (the service or Form2) works against in a test: the library's example host as
''' voice server on the SQL Server stand-in, the Baidu and MainService stand-ins, Voice.ini pointing at
''' them, and the qnviccub stand-in playing the given call script. Each on a free port of 127.0.0.1.
''' </summary>
Public Class VoiceBoxRig
    Implements IDisposable

    Public ReadOnly CustomerID As String = (3700000000L + New Random().Next(0, 99999999)).ToString()
    Public ReadOnly Host As VoiceServerHost
    Public ReadOnly RecordsFile As String
    Public ReadOnly MainServiceAddress As String
    Public ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "voicebox-" & Guid.NewGuid().ToString("N"))
    ' TaxiCallVoiceRcvEnd as the server raised it: phone, bytes received.
    Public ReadOnly Received As New List(Of KeyValuePair(Of String, Byte()))
    Private ReadOnly db As TdsServer
    Private ReadOnly speech As BaiduVoiceStub.BaiduVoiceStub
    Private ReadOnly mainService As ServiceHost
    Private ReadOnly logStart As Long

    Public Const ApiKey As String = "voicebox-key"
    Public Const SecretKey As String = "voicebox-secret"

    ''' <summary>
    ''' Made (and ended) on a thread of its own: a test before it in the collection can leave a completed
    ''' ambient transaction on the test thread (seen after WCFServiceTests on Mono), on which the SQL
    ''' stand-in's connections throw.
    ''' </summary>
    Public Shared Function Create(ByVal port As String, ByVal ParamArray calls As String()) As VoiceBoxRig
        Dim rig As VoiceBoxRig = Nothing
        OnOwnThread(Sub() rig = New VoiceBoxRig(port, calls))
        Return rig
    End Function

    Private Shared Sub OnOwnThread(ByVal work As Action)
        Dim err As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    work()
                                Catch ex As Exception
                                    err = ex
                                End Try
                            End Sub)
        t.Start()
        t.Join()
        If err IsNot Nothing Then Throw New Exception(err.Message, err)
    End Sub

    Private Sub New(ByVal port As String, ByVal calls As String())
        Directory.CreateDirectory(Dir)
        Dim log As String = LogFile()
        If log IsNot Nothing Then logStart = New FileInfo(log).Length

        db = New TdsServer(0, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TaxiSchema.sql"))
        db.Start()
        Dim s As New ExampleSettings
        With s.Gate
            .appCommAddr = "127.0.0.1"
            .AppCommPort = 0
            .appDatabaseServerAddr = "127.0.0.1"
            .appDatabaseServerPort = db.Port
            .appDatabaseServerUsername = "sa"
            .appDatabaseServerPass = "sa"
        End With
        Dim settingsFile As String = Path.Combine(Dir, "VoiceServerExample.settings.xml")
        Using fs As New FileStream(settingsFile, FileMode.Create)
            Call New XmlSerializer(GetType(ExampleSettings)).Serialize(fs, s)
        End Using
        Host = New VoiceServerHost(ExampleSettings.Load(settingsFile))
        Host.Start()
        AddHandler Host.Manager.TaxiCallVoiceRcvEnd,
            Sub(o, phone, src, ch, res, id, comp, data, sn)
                SyncLock Received
                    Received.Add(New KeyValuePair(Of String, Byte())(phone, data))
                End SyncLock
            End Sub

        ' The stand-ins at the addresses the box's config names (VoiceBoxServiceTests), else on free ports.
        Dim speechPort As Integer
        If ConfigurationManager.AppSettings("BaiduVoiceUrl") IsNot Nothing Then
            speechPort = New Uri(ConfigurationManager.AppSettings("BaiduVoiceUrl")).Port
        Else
            speechPort = FreePort()
            BaiduApi.ClassBaiduVoiceInterfaceManager.TokenUrl = String.Format("http://127.0.0.1:{0}/oauth/2.0/token", speechPort)
            BaiduApi.ClassBaiduVoiceInterfaceManager.VoiceUrl = String.Format("http://127.0.0.1:{0}/server_api", speechPort)
        End If
        speech = New BaiduVoiceStub.BaiduVoiceStub(speechPort, ApiKey, SecretKey)
        speech.Start()

        RecordsFile = Path.Combine(Dir, "records.txt")
        MainServiceAddress = If(ConfigurationManager.AppSettings("MainServiceAddress"), String.Format("http://127.0.0.1:{0}/MainService.asmx", FreePort()))
        mainService = StubMainService.Open(MainServiceAddress, RecordsFile)

        If port Is Nothing Then port = Host.ListenEndPoint.Port.ToString()
        Dim tip As String = Path.Combine(Dir, "tip.wav")
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "tip.wav"), tip)
        File.WriteAllLines(IniFile(), {"[Voice]", "ServerPort=" & port, "serverIp=127.0.0.1", "customerID=" & CustomerID,
                                       "baiDuVoiceApiKey=" & ApiKey, "baiDuVoiceSecretKey=" & SecretKey, "tipFile=" & tip})

        ' Each call: ring, the number, the tip ends, the caller speaks the sentence, hangs up; the first
        ' rings once the box has had time to start (its speech token included).
        Dim speechFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "good-morning-8k.wav")
        Dim script As New List(Of String) From {"sleep 3000"}
        For i As Integer = 0 To calls.Length - 1
            script.AddRange({"ring " & i, "cid " & i & " " & calls(i), "played " & i, "speak " & i & " " & speechFile, "hangup " & i, "sleep 1000"})
        Next
        File.WriteAllLines(Path.Combine(Dir, "calls.txt"), script)
        Environment.SetEnvironmentVariable("QNV_SCRIPT", Path.Combine(Dir, "calls.txt"))
    End Sub

    ''' <summary>Voice.ini where ClassIniOpr reads it: the entry program's folder, or under a test runner the library's.</summary>
    Public Shared Function IniFile() As String
        Dim app As Assembly = If(Assembly.GetEntryAssembly(), GetType(ClassIniOpr).Assembly)
        Return Path.Combine(Path.GetDirectoryName(app.Location), "Voice.ini")
    End Function

    ''' <summary>The box's log, VoiceServicelog in its start folder.</summary>
    Private Shared Function LogFile() As String
        Return Directory.GetFiles(Application.StartupPath, "VoiceServicelog*.log").OrderBy(Function(f) File.GetLastWriteTimeUtc(f)).LastOrDefault()
    End Function

    ''' <summary>What the box logged since this rig was made.</summary>
    Public Function LogText() As String
        Dim log As String = LogFile()
        If log Is Nothing Then Return ""
        Using fs As New FileStream(log, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            If fs.Length <= logStart Then Return ""
            fs.Seek(logStart, SeekOrigin.Begin)
            Using r As New StreamReader(fs, Text.Encoding.UTF8)
                Return r.ReadToEnd()
            End Using
        End Using
    End Function

    Public Function Logged(ByVal text As String, Optional ByVal timeoutMs As Integer = 10000) As Boolean
        Return SpinWait.SpinUntil(Function() LogText().Contains(text), timeoutMs)
    End Function

    ''' <summary>The records the MainService stand-in stored: number, time, callPhone, callDateMs, call time, companyId, ttsTxt, recordFile, boxCallIndex.</summary>
    Public Function Records() As String()()
        If Not File.Exists(RecordsFile) Then Return New String()() {}
        Using fs As New FileStream(RecordsFile, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            Using r As New StreamReader(fs)
                Return r.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) l.Split(CChar(vbTab))).ToArray()
            End Using
        End Using
    End Function

    ''' <summary>Terminals the voice server has in the box's channel 255.</summary>
    Public Function BoxLoggedIn() As Boolean
        SyncLock Host.Manager
            Return Host.Manager.GetDetailsInfo().Contains("频道:255,终端数:1")
        End SyncLock
    End Function

    ''' <summary>Ends what the box left running: its TCP client, its timers and the service's WCF host.</summary>
    Public Shared Sub StopBox(ByVal box As Object)
        Dim wcfHost As FieldInfo = box.GetType().GetField("wcfHost", BindingFlags.NonPublic Or BindingFlags.Instance)
        If wcfHost IsNot Nothing AndAlso wcfHost.GetValue(box) IsNot Nothing Then CType(wcfHost.GetValue(box), ServiceHost).Abort()
        For Each name As String In {"tcpClientToVoiceServer", "batchSendHeart", "batchSendReqTimer"}
            Dim member As Object = box.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
            If TypeOf member Is ClassTcpClientAsync Then
                CType(member, ClassTcpClientAsync).Close()
            Else
                CType(member, Timers.Timer).Stop()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        OnOwnThread(Sub()
                        Try
                            Host.Stop()
                        Catch ex As Exception
                        End Try
                        mainService.Close()
                        speech.Dispose()
                        db.Stop()
                    End Sub)
        For Each record In Records()
            File.Delete(record(7))
        Next
        Directory.Delete(Dir, True)
    End Sub
End Class

''' <summary>
''' One at a time, the tests that share the process's phone box (the qnviccub stand-in), Voice.ini and
''' the box's log, and WCFService's tests (a ServiceHost of the same type).
''' </summary>
<CollectionDefinition("VoiceBox")>
Public Class VoiceBoxCollection
End Class

''' <summary>
''' The voice-box service through its own OnStart and OnStop, as mono-service runs it, with VoiceBoxRig's
''' voice server, stand-ins and call script. Each test runs in an AppDomain of its own whose config is
''' the service's app.config for that run: its MainService client, the Baidu addresses and WCFService's
''' endpoint on free ports of 127.0.0.1 (and what the service's WCF host leaves on its thread stays there).
''' </summary>
<Collection("VoiceBox")>
Public Class VoiceBoxServiceTests
    Inherits MarshalByRefObject

    Private rig As VoiceBoxRig
    Private service As VoiceBoxService.VoiceBoxService

    Private Shared Sub InOwnDomain(ByVal body As String)
        Dim config As String = Path.Combine(Path.GetTempPath(), "VoiceBoxService-" & Guid.NewGuid().ToString("N") & ".config")
        Dim speech As String = "http://127.0.0.1:" & FreePort()
        Dim mainService As String = String.Format("http://127.0.0.1:{0}/MainService.asmx", FreePort())
        File.WriteAllText(config,
            "<?xml version=""1.0"" encoding=""utf-8""?><configuration><appSettings>" &
            "<add key=""BaiduTokenUrl"" value=""" & speech & "/oauth/2.0/token"" />" &
            "<add key=""BaiduVoiceUrl"" value=""" & speech & "/server_api"" />" &
            "<add key=""MainServiceAddress"" value=""" & mainService & """ /></appSettings><system.serviceModel><client>" &
            "<endpoint address=""" & mainService & """ binding=""basicHttpBinding"" contract=""MainService.MainServiceSoap"" name=""MainServiceSoap"" />" &
            "</client><services><service name=""VoiceBoxService.WCFService"">" &
            "<endpoint address=""http://127.0.0.1:" & FreePort() & "/WCFService"" binding=""basicHttpBinding"" contract=""VoiceBoxService.MainService.IMainService"" />" &
            "</service></services><behaviors><serviceBehaviors><behavior /></serviceBehaviors></behaviors></system.serviceModel></configuration>")
        Dim domain As AppDomain = AppDomain.CreateDomain(body, Nothing,
            New AppDomainSetup With {.ApplicationBase = AppDomain.CurrentDomain.BaseDirectory, .ConfigurationFile = config})
        Dim tests = CType(domain.CreateInstanceAndUnwrap(GetType(VoiceBoxServiceTests).Assembly.FullName, GetType(VoiceBoxServiceTests).FullName), VoiceBoxServiceTests)
        Dim failure As String = tests.Run(body)
        ' Not unloaded (on Mono that can take the process down); Run has closed its log files.
        File.Delete(config)
        If failure IsNot Nothing Then Throw New Xunit.Sdk.XunitException(failure)
    End Sub

    ''' <summary>In the test's domain: the body, then what it started is ended. Gives the failure, if any.</summary>
    Public Function Run(ByVal body As String) As String
        ' The library's log of this domain in a file of its own (the test run's own domain has its file open).
        With BoxLog(GetType(ClassIniOpr).Assembly).DefaultFileLogWriter
            .Location = Logging.LogFileLocation.Custom
            .CustomLocation = Path.GetTempPath()
            .BaseFileName = "VoiceBoxServiceTests-" & Guid.NewGuid().ToString("N")
        End With
        Try
            GetType(VoiceBoxServiceTests).GetMethod(body, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Me, Nothing)
            Return Nothing
        Catch ex As TargetInvocationException
            Return ex.InnerException.ToString()
        Finally
            If rig IsNot Nothing Then
                [Stop]()
                VoiceBoxRig.StopBox(service)
                rig.Dispose()
            End If
            BoxLog(GetType(VoiceBoxService.VoiceBoxService).Assembly).DefaultFileLogWriter.Close()
            With BoxLog(GetType(ClassIniOpr).Assembly).DefaultFileLogWriter
                .Close()
                File.Delete(.FullLogFileName)
            End With
        End Try
    End Function

    ''' <summary>
    ''' The one My.Application.Log of an assembly of the box (the library's or the service's; each
    ''' AppDomain has its own, and its file stays open until closed).
    ''' </summary>
    Public Shared Function BoxLog(ByVal asm As Assembly) As Logging.Log
        Dim myApplication As Type = asm.GetTypes().Single(Function(t) t.FullName.EndsWith(".My.MyApplication"))
        Return CType(myApplication.GetField("sharedLog", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), Logging.Log)
    End Function

    Private Sub Start(ByVal port As String, ByVal ParamArray calls As String())
        rig = VoiceBoxRig.Create(port, calls)
        StartService()
    End Sub

    Private Sub StartService()
        service = New VoiceBoxService.VoiceBoxService()
        GetType(VoiceBoxService.VoiceBoxService).GetMethod("OnStart", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(service, {New String() {}})
    End Sub

    Private Sub [Stop]()
        GetType(VoiceBoxService.VoiceBoxService).GetMethod("OnStop", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(service, Nothing)
    End Sub

    <Fact>
    Public Sub StartOpensTheBoxAndLogsIn()
        InOwnDomain(NameOf(StartOpensTheBoxAndLogsIn_))
    End Sub

    Private Sub StartOpensTheBoxAndLogsIn_()
        Start(Nothing)
        Assert.True(rig.Logged("收到服务器发来的命令:登陆确认,结果:成功"), rig.LogText())
        Assert.Contains("打开设备成功", rig.LogText())
        Assert.True(rig.BoxLoggedIn())
    End Sub

    <Fact>
    Public Sub MissingPortIsLoggedAndTheServiceKeepsRunning()
        InOwnDomain(NameOf(MissingPortIsLoggedAndTheServiceKeepsRunning_))
    End Sub

    Private Sub MissingPortIsLoggedAndTheServiceKeepsRunning_()
        Start("")
        Assert.True(rig.Logged("Form1_Load"), rig.LogText())
        Assert.Contains("打开设备成功", rig.LogText())
        Assert.False(rig.BoxLoggedIn())
    End Sub

    <Fact>
    Public Sub HeartbeatIsAnswered()
        InOwnDomain(NameOf(HeartbeatIsAnswered_))
    End Sub

    Private Sub HeartbeatIsAnswered_()
        Start(Nothing)
        Assert.True(rig.Logged("登陆确认,结果:成功"))
        GetType(VoiceBoxService.VoiceBoxService).GetMethod("batchSendHeart_Elapsed", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(service, {Nothing, Nothing})
        Assert.True(rig.Logged("收到服务器发来的命令:心跳包确认,结果:成功"), rig.LogText())
    End Sub

    <Fact>
    Public Sub CallIsAnsweredRecordedAndItsTextStored()
        InOwnDomain(NameOf(CallIsAnsweredRecordedAndItsTextStored_))
    End Sub

    Private Sub CallIsAnsweredRecordedAndItsTextStored_()
        Dim before As Long = ConvertDateToUtcMs(Now)
        Start(Nothing, "13800138001")
        Assert.True(SpinWait.SpinUntil(Function() rig.Records().Length = 1, 15000), rig.LogText())
        Dim record As String() = rig.Records()(0)
        Assert.Equal("13800138001", record(2))
        Assert.InRange(CLng(record(3)), before, ConvertDateToUtcMs(Now))
        Assert.Equal(rig.CustomerID, record(5))
        Assert.Contains("good morning", record(6))
        Assert.StartsWith(Path.Combine(Application.StartupPath, "recordFile"), record(7).Replace("\", "/"))
        Assert.True(File.Exists(record(7)))
        Assert.True(rig.Logged(".Cancelled:False, .Error:, .Result:1" & vbTab), rig.LogText())
    End Sub

    <Fact>
    Public Sub RecordingsAreUploadedChunkByChunkOneAfterTheOther()
        InOwnDomain(NameOf(RecordingsAreUploadedChunkByChunkOneAfterTheOther_))
    End Sub

    Private Sub RecordingsAreUploadedChunkByChunkOneAfterTheOther_()
        Start(Nothing, "13800138001", "13900139002")
        Assert.True(SpinWait.SpinUntil(Function() rig.Received.Count = 2, 20000), rig.LogText())
        Dim records As String()() = rig.Records()
        For i As Integer = 0 To 1
            Dim phone As String = rig.Received(i).Key
            Assert.Equal({"13800138001", "13900139002"}(i), phone)
            ' What the service made of its recording: AMBE, its first 3000 bytes cut, compacted.
            Dim ambe As Byte() = BatchEncodeWav2AMBE(records.Single(Function(r) r(2) = phone)(7), EnumAMBERate.BCMR_58bps)
            Assert.Equal(BatchAMBECompact(ambe.Skip(3000).ToArray()), rig.Received(i).Value)
        Next
        Dim log As String = rig.LogText()
        Assert.Equal(2, Split(log, "VoiceCmdEndSendCallVoiceAck,结果:成功").Length - 1)
        Assert.Equal(2, Split(log, "ReqEndCallVoice,结果:成功_正在转发语音中").Length - 1)
        Assert.Equal(rig.Received.Sum(Function(r) (r.Value.Length + 509) \ 510), Split(log, "VoiceCmdSendCallVoiceAck,结果:成功").Length - 1)
    End Sub

    <Fact>
    Public Sub CallerWhoHangsUpDuringTheTipIsNotQueued()
        InOwnDomain(NameOf(CallerWhoHangsUpDuringTheTipIsNotQueued_))
    End Sub

    Private Sub CallerWhoHangsUpDuringTheTipIsNotQueued_()
        rig = VoiceBoxRig.Create(Nothing, "13800138001", "13900139002")
        ' The first caller hangs up before the tip ends, so no recording starts on channel 0.
        Dim script As String = Path.Combine(rig.Dir, "calls.txt")
        File.WriteAllLines(script, File.ReadAllLines(script).Where(Function(l) l <> "played 0"))
        StartService()
        Assert.True(SpinWait.SpinUntil(Function() rig.Received.Count = 1, 20000), rig.LogText())
        Assert.Equal("13900139002", rig.Received(0).Key)
        Assert.Equal("13900139002", rig.Records().Single()(2))
    End Sub

    <Fact>
    Public Sub StopLogsOutAndClosesTheBox()
        InOwnDomain(NameOf(StopLogsOutAndClosesTheBox_))
    End Sub

    Private Sub StopLogsOutAndClosesTheBox_()
        Start(Nothing)
        Assert.True(rig.Logged("登陆确认,结果:成功"))
        [Stop]()
        Assert.True(SpinWait.SpinUntil(Function() Not rig.BoxLoggedIn(), 5000))
        Assert.True(rig.Logged("收到服务器发来的命令:LogOut,结果:成功"), rig.LogText())
        Assert.Contains("关闭设备成功", rig.LogText())
    End Sub

End Class

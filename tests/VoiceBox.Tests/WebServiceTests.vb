Imports System.IO
Imports WindowsControlLibrary.BaiduApi
Imports WindowsControlLibrary.GaoDe
Imports WindowsControlLibrary.LcqxtSms

' The services' addresses are shared settings: the tests that point them at a stand-in run in this
' collection, and it runs alone, so that no other test meets a stand-in it did not start.
<CollectionDefinition("WebServices", DisableParallelization:=True)>
Public Class WebServicesCollection
End Class

' The library's wrappers of the outside web services, each against its stand-in on 127.0.0.1.
<Collection("WebServices")>
Public Class WebServiceTests

    ''' <summary>
    ''' The stub is started with the key pair the tests treat as valid, and the shared token and
    ''' recognition URLs are pointed at its port. It is returned so the caller's Using stops it.
    ''' </summary>
    Private Shared Function StartBaidu() As BaiduVoiceStub.BaiduVoiceStub
        Dim port = FreePort()
        Dim stub As New BaiduVoiceStub.BaiduVoiceStub(port, "testApiKey", "testSecretKey")
        stub.Start()
        ClassBaiduVoiceInterfaceManager.TokenUrl = String.Format("http://127.0.0.1:{0}/oauth/2.0/token", port)
        ClassBaiduVoiceInterfaceManager.VoiceUrl = String.Format("http://127.0.0.1:{0}/server_api", port)
        Return stub
    End Function

    ' As VoiceBoxService.vb does when a call ends: the whole recording, pcm at 8 kHz, words joined.
    <Fact>
    Public Sub SpeechToText_GivesTheWordsOfTheRecording()
        Using StartBaidu()
            Dim manager As New ClassBaiduVoiceInterfaceManager("testApiKey", "testSecretKey")
            ' InitConnect is called before every conversion in these tests.
            manager.InitConnect()
            Dim recording = File.ReadAllBytes(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "good-morning-8k.wav"))
            Dim result = manager.BatchVoiceConvert(EnumBaiduVoiceFormat.pcm, EnumBaiduVoiceSampleRate.Rate8K, recording)
            Assert.True(result.success, result.err_msg)
            ' The result holds a list of text fragments, which are joined without a separator
            ' before the phrase is searched for.
            Dim text = String.Join("", result.result)
            Assert.Contains("good morning", text)
            Assert.False(String.IsNullOrEmpty(result.sn))
        End Using
    End Sub

    <Fact>
    Public Sub SpeechToText_WrongSecretKey_ResultCarriesTheAuthenticationError()
        Using StartBaidu()
            Dim manager As New ClassBaiduVoiceInterfaceManager("testApiKey", "wrongSecretKey")
            manager.InitConnect()
            ' The buffer is 1600 bytes and its content is not what is judged here: the expected
            ' outcome is an authentication error from the wrong secret.
            Dim result = manager.BatchVoiceConvert(EnumBaiduVoiceFormat.wav, EnumBaiduVoiceSampleRate._8K, New Byte(1599) {})
            Assert.False(result.success)
            ' err_no must match a member of EnumVoiceErrMsg, and that member's name is the text
            ' the test expects.
            Assert.True([Enum].IsDefined(GetType(EnumVoiceErrMsg), result.err_no))
            Assert.Equal("鉴权失败", [Enum].GetName(GetType(EnumVoiceErrMsg), result.err_no))
        End Using
    End Sub

    <Fact>
    Public Sub SpeechToText_NothingListening_ResultCarriesTheError()
        ' These are two separately chosen ports with nothing started on them, so both requests
        ' fail to connect. The failure is expected to come back inside the result rather than as
        ' an exception.
        ClassBaiduVoiceInterfaceManager.TokenUrl = String.Format("http://127.0.0.1:{0}/oauth/2.0/token", FreePort())
        ClassBaiduVoiceInterfaceManager.VoiceUrl = String.Format("http://127.0.0.1:{0}/server_api", FreePort())
        Dim manager As New ClassBaiduVoiceInterfaceManager("testApiKey", "testSecretKey")
        manager.InitConnect()
        Dim result = manager.BatchVoiceConvert(EnumBaiduVoiceFormat.pcm, EnumBaiduVoiceSampleRate.Rate8K, New Byte(1599) {})
        Assert.False(result.success)
        Assert.False(String.IsNullOrEmpty(result.err_msg))
    End Sub

    ' As ClassTaxiVoiceManager builds the driver's address: formatted_address and the first road.
    <Fact>
    Public Sub ReverseGeocoding_TwoPointsGiveTwoAddressesWithARoad()
        Dim port = FreePort()
        ' The stub answers from places.txt in the test output directory.
        Using stub As New GaoDeStub.GaoDeStub(port, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "places.txt"))
            stub.Start()
            ClassGetGaoDeAddrSync.RegeoUrl = String.Format("http://127.0.0.1:{0}/v3/geocode/regeo", port)
            Dim addresses As New List(Of String)
            For Each point In {({108.9475D, 34.2605D}), ({108.9642D, 34.2188D})}
                ' The arguments are key, longitude, latitude and 0, in that order, as the point
                ' pairs show.
                Dim result = New ClassGetGaoDeAddrSync().GetAddr("testKey", point(0), point(1), 0)
                Assert.Equal("ok", result.info.ToLower)
                Assert.True(result.regeocode.roads.Length > 0)
                ' This is built as ClassTaxiVoiceManager does: formatted_address, a space, then
                ' the first road's ToString.
                addresses.Add(result.regeocode.formatted_address + " " + result.regeocode.roads(0).ToString())
            Next
            Assert.StartsWith("陕西省西安市莲湖区北院门街道钟楼 ", addresses(0))
            Assert.StartsWith("陕西省西安市雁塔区大雁塔街道大雁塔 ", addresses(1))
            ' The road text must be a road name followed by a direction and a decimal distance at
            ' the end.
            Assert.Matches("钟楼 (东|西|南|北)大街[东西南北]+[0-9.]+米$", addresses(0))
        End Using
    End Sub

    <Fact>
    Public Sub ReverseGeocoding_NothingListening_InfoIsNotOk()
        ClassGetGaoDeAddrSync.RegeoUrl = String.Format("http://127.0.0.1:{0}/v3/geocode/regeo", FreePort())
        ' No server is running on this port, so info is expected to be something other than "ok"
        ' instead of the call throwing.
        Dim result = New ClassGetGaoDeAddrSync().GetAddr("testKey", 108.9475D, 34.2605D, 0)
        Assert.NotEqual("ok", result.info.ToLower)
    End Sub

    <Fact>
    Public Sub Sms_TwoMessagesToTwoNumbersLandInTheOutboxInOrder()
        Dim port = FreePort()
        ' The outbox is a temp file that the stub appends to. The Finally block deletes it even
        ' when an assertion fails, after Using has stopped the stub.
        Dim outbox = Path.GetTempFileName()
        Try
            Using stub As New LcqxtSmsStub.LcqxtSmsStub(port, outbox, 100)
                stub.Start()
                ClassLcqxtSmsManager.SmsUrl = String.Format("http://127.0.0.1:{0}/sms.aspx", port)
                Dim manager As New ClassLcqxtSmsManager()
                ' The first message contains a CR LF, yet the outbox still holds one line per
                ' message, with the break written as a literal \n.
                Dim first = manager.SendSms(801, "taxi", "pwd", "13800000001", "您好:陕A12345接单" & vbCrLf & "司机:13900000001", Nothing)
                Dim second = manager.SendSms(801, "taxi", "pwd", "13800000002", "您好:陕A67890接单", Nothing)
                Assert.Equal("Success", first.returnstatus)
                Assert.Equal("Success", second.returnstatus)
                Dim lines = File.ReadAllLines(outbox)
                ' Exactly two lines are expected, in sending order, each ending with a tab, the
                ' number, a tab and the text.
                Assert.Equal(2, lines.Length)
                Assert.EndsWith(vbTab & "13800000001" & vbTab & "您好:陕A12345接单\n司机:13900000001", lines(0))
                Assert.EndsWith(vbTab & "13800000002" & vbTab & "您好:陕A67890接单", lines(1))
            End Using
        Finally
            File.Delete(outbox)
        End Try
    End Sub

End Class

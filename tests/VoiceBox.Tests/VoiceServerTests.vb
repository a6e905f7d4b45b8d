Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports System.Xml.Serialization
Imports SqlServerStub
Imports VoiceServerExample
Imports WindowsControlLibrary
Imports WindowsControlLibrary.Voice

''' <summary>
''' The voice server as the library's example hosts it (VoiceServerHost): terminals are TCP clients on
''' 127.0.0.1, the database is the SQL Server stand-in started for each test.
''' </summary>
<Collection("VoiceServerHost")>
Public Class VoiceServerTests
    Implements IDisposable

    Private ReadOnly db As TdsServer
    Private ReadOnly dbStr As String
    ''' <summary>
    ''' Everything a test starts is registered in these lists so Dispose can end it, even when an
    ''' assertion fails halfway through the test.
    ''' </summary>
    Private ReadOnly hosts As New List(Of VoiceServerHost)
    Private ReadOnly terminals As New List(Of VoiceTerminal)
    Private ReadOnly disposables As New List(Of IDisposable)
    ' A user ID (company ID) of its own for each test, so that counters other tests saved in voiceHash.mem do not apply.
    Private ReadOnly userID As String = (3700000000L + New Random().Next(0, 99999999)).ToString()
    ''' <summary>
    ''' Empty unless a test sets them before calling StartHost. StartHost copies these URLs into the
    ''' settings file, so a URL assigned after the host is started has no effect on it.
    ''' </summary>
    Private gaoDeUrl As String = ""
    Private smsUrl As String = ""

    ''' <summary>
    ''' The caller's number used for every uploaded call, for the grab replies that echo it and for
    ''' the outbox line searched for the SMS.
    ''' </summary>
    Private Const callerPhone As String = "13800138000"

    Public Sub New()
        db = New TdsServer(0, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TaxiSchema.sql"))
        db.Start()
        dbStr = String.Format("Data Source=127.0.0.1,{0};Initial Catalog=taxi;User ID=sa;Password=sa", db.Port)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each t As VoiceTerminal In terminals
            t.Dispose()
        Next
        For Each h As VoiceServerHost In hosts
            Try
                h.Stop()
            Catch ex As Exception
            End Try
        Next
        For Each d As IDisposable In disposables
            d.Dispose()
        Next
        db.Stop()
    End Sub

    ''' <summary>Writes the example's settings file for this test's stand-ins, and starts the example's host from it.</summary>
    Private Function StartHost() As VoiceServerHost
        Dim s As New ExampleSettings With {.SmsCustomerId = 1001, .SmsUserName = "taxi", .SmsPassword = "pw", .GaoDeKey = "key", .GaoDeRegeoUrl = gaoDeUrl, .LcqxtSmsUrl = smsUrl}
        With s.Gate
            .appCommAddr = "127.0.0.1"
            ' Port 0 lets the host listen on a port of its own choosing, which terminals read back
            ' through ListenEndPoint.
            .AppCommPort = 0
            .appDatabaseServerAddr = "127.0.0.1"
            .appDatabaseServerPort = db.Port
            .appDatabaseServerUsername = "sa"
            .appDatabaseServerPass = "sa"
        End With
        ' ExampleSettings.Load takes a path, so the settings go through a temp file. The file is
        ' deleted as soon as the host is constructed, before Start.
        Dim settingsFile As String = Path.GetTempFileName()
        Using fs As New FileStream(settingsFile, FileMode.Create)
            Call New XmlSerializer(GetType(ExampleSettings)).Serialize(fs, s)
        End Using
        Dim host As New VoiceServerHost(ExampleSettings.Load(settingsFile))
        File.Delete(settingsFile)
        host.Start()
        ' Registered before returning, so Dispose stops this host even if the test fails right
        ' after.
        hosts.Add(host)
        Return host
    End Function

    ''' <summary>
    ''' The terminal connects and starts reading in its constructor but does not log in. It is
    ''' registered so Dispose closes it.
    ''' </summary>
    Private Function Terminal(ByVal host As VoiceServerHost, ByVal tid As String, ByVal channel As Byte) As VoiceTerminal
        Dim t As New VoiceTerminal(host.ListenEndPoint, tid, userID, channel)
        terminals.Add(t)
        Return t
    End Function

    ''' <summary>A terminal that has logged in (登陆确认 成功).</summary>
    Private Function LoggedIn(ByVal host As VoiceServerHost, ByVal tid As String, ByVal channel As Byte) As VoiceTerminal
        Dim t As VoiceTerminal = Terminal(host, tid, channel)
        ' The login frame is built by the library rather than by VoiceTerminal.Frame. If no 登陆确认
        ' arrives within WaitFor's default 5 s, a TimeoutException fails the test.
        t.Send(ModuleFunction.SendLogin(userID, tid, channel))
        Assert.Equal(EnumVoiceCmdResult.成功, t.WaitFor(EnumVoiceCmd.登陆确认).Result)
        Return t
    End Function

    ''' <summary>This test's company in 西安市雁塔区, with SMS on, and its service area.</summary>
    Private Sub InsertCompany()
        ' The company row uses this test's userID as companyID with isSendSms on. The ZipCode row
        ' ties 雁塔区 to 西安市, which the order and SMS tests rely on.
        Exec(dbStr, "INSERT INTO TaxiCompanyInfo (companyID, companyName, addr, servicePhone, isSendSms) VALUES (@p0, @p1, @p2, @p3, @p4)", userID, "雁塔出租", "陕西省西安市雁塔区小寨东路1号", "029-88880000", True)
        Exec(dbStr, "INSERT INTO ZipCode (regionName, cityName) VALUES (@p0, @p1)", "雁塔区", "西安市")
    End Sub

    ''' <summary>
    ''' GPS payload: longitude and latitude each scaled by 100000 to an unsigned 32-bit value, then
    ''' validity, ignition and load-state bytes. For example, 108.947 becomes 10894700 and 34.224
    ''' becomes 3422400.
    ''' </summary>
    Private Shared Function Gps(ByVal lng As Double, ByVal lat As Double) As Byte()
        Dim data As New List(Of Byte)
        data.AddRange(ConvertInt32ToArray(CUInt(lng * 100000)))
        data.AddRange(ConvertInt32ToArray(CUInt(lat * 100000)))
        data.AddRange({CByte(EnumIsValideGps.高精度), CByte(EnumIsPowerOn.点火), CByte(EnumLoadOnState.反转)})
        Return data.ToArray()
    End Function

    <Fact>
    Public Sub MembershipAndPositionsAreAnsweredWithTheirConfirmations()
        Dim host As VoiceServerHost = StartHost()
        Dim t As VoiceTerminal = LoggedIn(host, "015160422001", 1)

        ' A heartbeat without position and one carrying GPS are both confirmed. Only the GPS one
        ' adds an entry to the position list, which must then hold exactly this terminal.
        t.Send(ModuleFunction.SendHeart(userID, t.Tid, 1))
        Assert.Equal(EnumVoiceCmdResult.成功, t.WaitFor(EnumVoiceCmd.心跳包确认).Result)
        t.Send(EnumVoiceCmd.心跳包, Gps(108.947, 34.224))
        Assert.Equal(EnumVoiceCmdResult.成功, t.WaitFor(EnumVoiceCmd.心跳包确认).Result)
        Dim position As ClassSendMsg = host.Manager.GetPositionList().Single()
        Assert.Equal(t.BcdTid, position.MyTerminalID)
        Assert.Equal(108.947, position.MyRecLongtitude, 5)
        Assert.Equal(34.224, position.MyRecLatitude, 5)
        Assert.Equal(EnumIsValideGps.高精度, position.IsValideGpsInfo)

        ' From channel 1 to channel 2.
        t.Channel = 2
        ' The frame's channel field now reads 2 while its data byte is 1. Afterwards the details
        ' must show channel 1 empty and channel 2 holding this terminal.
        t.Send(EnumVoiceCmd.频道切换通知, {1})
        Assert.Equal(EnumVoiceCmdResult.成功, t.WaitFor(EnumVoiceCmd.频道切换通知确认).Result)
        Dim details As String = host.Manager.GetDetailsInfo()
        Assert.Contains("频道:1,终端数:0", details)
        Assert.Contains("频道:2,终端数:1,终端:" & t.BcdTid, details)

        ' The logout names channel 2, the channel the terminal is in after the switch.
        t.Send(ModuleFunction.SendLogOut(userID, t.Tid, 2))
        Assert.Equal(EnumVoiceCmdResult.成功, t.WaitFor(EnumVoiceCmd.注销).Result)

        ' A terminal with a user ID that never logged in is expected to get 失败_用户不存在 for its
        ' logout.
        Dim stranger As New VoiceTerminal(host.ListenEndPoint, "015160422002", "3799999999", 1)
        terminals.Add(stranger)
        stranger.Send(ModuleFunction.SendLogOut("3799999999", stranger.Tid, 1))
        Assert.Equal(EnumVoiceCmdResult.失败_用户不存在, stranger.WaitFor(EnumVoiceCmd.注销).Result)
    End Sub

    <Fact>
    Public Sub AFrameSplitOverTwoReadsIsAnswered()
        Dim host As VoiceServerHost = StartHost()
        Dim t As VoiceTerminal = Terminal(host, "015160422001", 1)
        ' Split inside the 20-byte header, then inside the data.
        Dim login As Byte() = ModuleFunction.SendLogin(userID, t.Tid, 1)
        ' A split at byte 12 falls inside the header, and the 300 ms pause in SendSplit leaves the
        ' server reading the two parts separately. The login must still be confirmed.
        t.SendSplit(login, 12)
        Assert.Equal(EnumVoiceCmdResult.成功, t.WaitFor(EnumVoiceCmd.登陆确认).Result)
        Dim heart As Byte() = VoiceTerminal.Frame(EnumVoiceCmd.心跳包, t.Tid, userID, 1, Gps(108.947, 34.224))
        ' A split at byte 25 falls inside the GPS data. A single position entry afterwards shows
        ' the server joined the parts into one frame.
        t.SendSplit(heart, 25)
        Assert.Equal(EnumVoiceCmdResult.成功, t.WaitFor(EnumVoiceCmd.心跳包确认).Result)
        Assert.Single(host.Manager.GetPositionList())
    End Sub

    <Fact>
    Public Sub TalkGroupRelaysTheSpeakersVoiceAndGivesBargeInAndListeningToChannelZeroOnly()
        Dim host As VoiceServerHost = StartHost()
        ' Two drivers sit on channel 1 and the chairman on channel 0. Only the channel-0 terminal
        ' is expected to be allowed barge-in and listening.
        Dim a As VoiceTerminal = LoggedIn(host, "015160422001", 1)
        Dim b As VoiceTerminal = LoggedIn(host, "015160422002", 1)
        Dim chairman As VoiceTerminal = LoggedIn(host, "015160422000", 0)

        ' After a's talk request succeeds, b is expected to get 强插通话通知 before any voice is
        ' relayed.
        a.Send(EnumVoiceCmd.申请通话请求, New Byte() {})
        Assert.Equal(EnumVoiceCmdResult.成功, a.WaitFor(EnumVoiceCmd.申请通话确认).Result)
        b.WaitFor(EnumVoiceCmd.强插通话通知)
        ' The voice bytes include 7E and 7F, the frame delimiters, to check that the relay passes
        ' them through unchanged as data.
        Dim voice As Byte() = {1, 2, &H7E, &H7F, 5}
        a.Send(EnumVoiceCmd.通话确认, voice)
        Assert.Equal(voice, b.WaitFor(EnumVoiceCmd.通话确认).Data)
        a.Send(EnumVoiceCmd.结束通话请求, New Byte() {})
        Assert.Equal(EnumVoiceCmdResult.成功, a.WaitFor(EnumVoiceCmd.结束通话确认).Result)
        ' The speaker must not get its own voice back. Has waits 300 ms first for any frame still
        ' in flight.
        Assert.False(a.Has(EnumVoiceCmd.通话确认))

        ' b, on channel 1, is refused both barge-in and listening with their own failure results.
        b.Send(EnumVoiceCmd.强插通话请求, {1})
        Assert.Equal(EnumVoiceCmdResult.失败_您没有强插权限, b.WaitFor(EnumVoiceCmd.强插通话确认).Result)
        b.Send(EnumVoiceCmd.监听请求, {1})
        Assert.Equal(EnumVoiceCmdResult.失败_您没有监听权限, b.WaitFor(EnumVoiceCmd.监听确认).Result)

        chairman.Send(EnumVoiceCmd.强插通话请求, {1})
        Assert.Equal(EnumVoiceCmdResult.成功, chairman.WaitFor(EnumVoiceCmd.强插通话确认).Result)
        chairman.Send(EnumVoiceCmd.监听请求, {1})
        Assert.Equal(EnumVoiceCmdResult.成功, chairman.WaitFor(EnumVoiceCmd.监听确认).Result)
        Dim order As Byte() = {9, 8, 7}
        ' After the chairman barges in, its voice must reach both drivers on channel 1.
        chairman.Send(EnumVoiceCmd.通话确认, order)
        Assert.Equal(order, a.WaitFor(EnumVoiceCmd.通话确认).Data)
        Assert.Equal(order, b.WaitFor(EnumVoiceCmd.通话确认).Data)
    End Sub

    ''' <summary>Uploads three chunks as the voice box does and returns the call ID; the drivers get segment 0.</summary>
    Private Function UploadCall(ByVal box As VoiceTerminal, ByVal chunks As Byte()()) As UInt16
        ' Upload as a voice box does it: the request's confirmation carries the new call ID in its
        ' first two data bytes. Each chunk is then sent and confirmed before the next, and the end
        ' request is answered with 成功_正在转发语音中.
        box.Send(ModuleFunction.ReqSendCallVoice(userID, box.Tid, &HFF, EnumAccessDeviceType.CTI, 2, 1, callerPhone))
        Dim agree As VoiceReply = box.WaitFor(EnumVoiceCmd.申请上传叫车语音确认)
        Assert.Equal(EnumVoiceCmdResult.成功, agree.Result)
        Dim callId As UInt16 = GetShortFromByteArray(agree.Data, 0)
        For Each chunk As Byte() In chunks
            ' The call ID from the confirmation is reused for every chunk and for the end frame,
            ' so they join the same upload.
            box.Send(ModuleFunction.SendCallVoice(userID, box.Tid, &HFF, EnumAccessDeviceType.CTI, 2, CShort(callId), callerPhone, chunk))
            Assert.Equal(EnumVoiceCmdResult.成功, box.WaitFor(EnumVoiceCmd.上传叫车语音确认).Result)
        Next
        box.Send(ModuleFunction.EndSendCallVoice(userID, box.Tid, &HFF, EnumAccessDeviceType.CTI, 2, CShort(callId), callerPhone))
        Assert.Equal(EnumVoiceCmdResult.成功_正在转发语音中, box.WaitFor(EnumVoiceCmd.结束上传接车语音确认).Result)
        Return callId
    End Function

    ''' <summary>
    ''' Chunks of 3, 2 and 1 bytes. The second holds the delimiter bytes 7E and 7F to check they
    ''' survive storage and forwarding.
    ''' </summary>
    Private Shared ReadOnly chunks As Byte()() = {New Byte() {1, 2, 3}, New Byte() {&H7E, &H7F}, New Byte() {9}}

    <Fact>
    Public Sub VoiceBoxUploadIsBroadcastToTheDriversSegmentBySegment()
        Dim host As VoiceServerHost = StartHost()
        Dim taxiCall As Object() = Nothing
        Dim rcvEnd As Object() = Nothing
        ' Handlers copy the event arguments into arrays to compare after the upload. taxiCall is
        ' asserted without waiting, while rcvEnd is awaited with SpinUntil.
        AddHandler host.Manager.TaxiCall, Sub(o, phone, src, ch, res, id, comp, data, lng, lat) taxiCall = {phone, res, id, comp}
        AddHandler host.Manager.TaxiCallVoiceRcvEnd, Sub(o, phone, src, ch, res, id, comp, data, sn) rcvEnd = {phone, res, id, comp, data}
        Dim d1 As VoiceTerminal = LoggedIn(host, "015160422001", 1)
        Dim d2 As VoiceTerminal = LoggedIn(host, "015160422002", 1)
        ' The box terminal's ID is "00066" followed by the user ID, on channel &HFF, the channel
        ' UploadCall sends on.
        Dim box As VoiceTerminal = LoggedIn(host, "00066" & userID, &HFF)

        Dim callId As UInt16 = UploadCall(box, chunks)

        Assert.Equal(New Object() {callerPhone, EnumVoiceCmdResult.成功, callId, userID}, taxiCall)
        Assert.True(SpinWait.SpinUntil(Function() rcvEnd IsNot Nothing, 5000))
        ' The end event's data is the three chunks joined: {1, 2, 3, &H7E, &H7F, 9}.
        Assert.Equal(New Object() {callerPhone, EnumVoiceCmdResult.成功, callId, userID, chunks.SelectMany(Function(c) c).ToArray()}, rcvEnd)
        ' Segment header: device type, then call ID high byte and low byte. For example, call ID
        ' 258 gives {CTI, 1, 2}. Segment 0 is pushed to every driver unasked as header, index 0
        ' and chunk 0.
        Dim head As Byte() = {CByte(EnumAccessDeviceType.CTI), CByte(callId >> 8), CByte(callId And &HFF)}
        Assert.Equal(head.Concat({0}).Concat(chunks(0)), d2.WaitFor(EnumVoiceCmd.叫车语音下发).Data)
        Assert.Equal(head.Concat({0}).Concat(chunks(0)), d1.WaitFor(EnumVoiceCmd.叫车语音下发).Data)
        For k As Byte = 0 To 1
            ' The driver asks for more by sending the header plus the index it holds. Index k is
            ' answered with index k+1 and its chunk, so 0 gives chunk 1 and 1 gives chunk 2.
            d1.Send(EnumVoiceCmd.叫车语音下发, head.Concat({k}).ToArray())
            Assert.Equal(head.Concat({CByte(k + 1)}).Concat(chunks(k + 1)), d1.WaitFor(EnumVoiceCmd.叫车语音下发).Data)
        Next
        ' Asking past the last segment, index 2, returns 叫车语音下发结束 carrying the header alone.
        d1.Send(EnumVoiceCmd.叫车语音下发, head.Concat({2}).ToArray())
        Assert.Equal(head, d1.WaitFor(EnumVoiceCmd.叫车语音下发结束).Data)

        ' A request with an empty phone is rejected with 失败_电话号码不能为空.
        box.Send(ModuleFunction.ReqSendCallVoice(userID, box.Tid, &HFF, EnumAccessDeviceType.CTI, 2, 2, ""))
        Assert.Equal(EnumVoiceCmdResult.失败_电话号码不能为空, box.WaitFor(EnumVoiceCmd.申请上传叫车语音确认).Result)
    End Sub

    ''' <summary>
    ''' Grab payload: call ID in two bytes, longitude and latitude scaled by 100000 as in Gps, then
    ''' one byte of 1.
    ''' </summary>
    Private Shared Function Grab(ByVal callId As UInt16, ByVal lng As Double, ByVal lat As Double) As Byte()
        Return ConvertShortToArray(callId).Concat(ConvertInt32ToArray(CUInt(lng * 100000))).Concat(ConvertInt32ToArray(CUInt(lat * 100000))).Concat({CByte(1)}).ToArray()
    End Function

    <Fact>
    Public Sub DriverGrabGoesToOneDriverWithNavigationAddressAndSmsToTheCaller()
        Dim gaoDePort As Integer = FreePort()
        Dim gaoDe As New GaoDeStub.GaoDeStub(gaoDePort, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "places.txt"))
        gaoDe.Start()
        disposables.Add(gaoDe)
        gaoDeUrl = String.Format("http://127.0.0.1:{0}/v3/geocode/regeo", gaoDePort)
        Dim smsPort As Integer = FreePort()
        Dim outbox As String = Path.GetTempFileName()
        Dim sms As New LcqxtSmsStub.LcqxtSmsStub(smsPort, outbox, 100)
        sms.Start()
        disposables.Add(sms)
        smsUrl = String.Format("http://127.0.0.1:{0}/sms.aspx", smsPort)
        InsertCompany()
        ' Each vehicle links a driver's terminal ID to a plate and an owner phone. The plate shows
        ' up in the loser's reply, the notice and the SMS.
        Exec(dbStr, "INSERT INTO VehicleInfo (Vsn, VehicleNO, TId, OwnerMobileTelephone) VALUES (1, '陕A11111', '015160422001', '13900000001')")
        Exec(dbStr, "INSERT INTO VehicleInfo (Vsn, VehicleNO, TId, OwnerMobileTelephone) VALUES (2, '陕A22222', '015160422002', '13900000002')")

        Dim host As VoiceServerHost = StartHost()
        Dim d1 As VoiceTerminal = LoggedIn(host, "015160422001", 1)
        Dim d2 As VoiceTerminal = LoggedIn(host, "015160422002", 1)
        Dim box As VoiceTerminal = LoggedIn(host, "00066" & userID, &HFF)
        Dim callId As UInt16 = UploadCall(box, chunks)

        ' Of two drivers who have not had an order yet, the earlier grab wins.
        d2.Send(EnumVoiceCmd.司机抢单, Grab(callId, 108.952, 34.224))
        ' The pause makes d2's grab reach the server before d1's, so d2 is expected to win.
        Thread.Sleep(200)
        d1.Send(EnumVoiceCmd.司机抢单, Grab(callId, 108.947, 34.224))
        Dim r1 As VoiceReply = d1.WaitFor(EnumVoiceCmd.司机抢单确认, 10000)
        Dim r2 As VoiceReply = d2.WaitFor(EnumVoiceCmd.司机抢单确认, 10000)
        ' The winner is taken from the replies rather than assumed, so the following lookups
        ' follow whichever terminal actually won.
        Dim winner As VoiceTerminal = If(r1.Result = EnumVoiceCmdResult.成功, d1, d2)
        Assert.Same(d2, winner)
        Dim loser As VoiceTerminal = If(winner Is d1, d2, d1)
        Dim won As VoiceReply = If(winner Is d1, r1, r2)
        Dim lost As VoiceReply = If(winner Is d1, r2, r1)
        Dim winnerVno As String = If(winner Is d1, "陕A11111", "陕A22222")
        Assert.Equal(EnumVoiceCmdResult.成功, won.Result)
        ' The winner's data: call ID, the length of the caller's phone, then the phone itself.
        Assert.Equal(ConvertShortToArray(callId).Concat({CByte(callerPhone.Length)}).Concat(ConvertStringToArray(callerPhone)), won.Data)
        Assert.Equal(EnumVoiceCmdResult.失败_订单已被抢, lost.Result)
        ' The loser's data holds the winning plate: its length at byte 2 and its text from byte 3.
        Assert.Equal(winnerVno, GetStringFromByteArray(lost.Data, lost.Data(2), 3))

        ' The others hear who took it and where he is, from the GaoDe stand-in.
        Dim notice As Byte() = loser.WaitFor(EnumVoiceCmd.双向抢单和东软中北天达通知).Data
        ' Notice layout: plate length at byte 3, plate from byte 4, then the address length at 4 +
        ' vnoLen and the address after it. For example, vnoLen 8 puts the address length at byte
        ' 12 and its text from byte 13.
        Dim vnoLen As Integer = notice(3)
        Assert.Equal(winnerVno, GetStringFromByteArray(notice, vnoLen, 4))
        Dim address As String = GetStringFromByteArray(notice, notice(4 + vnoLen), 5 + vnoLen)
        Assert.StartsWith("雁塔区小寨路街道小寨", address)
        ' Only the drivers who did not win hear the notice.
        Assert.False(winner.Has(EnumVoiceCmd.双向抢单和东软中北天达通知))

        ' The caller's SMS lands in the stand-in's outbox.
        Dim deadline As DateTime = Now.AddSeconds(5)
        ' Polls the outbox every 100 ms for up to 5 s for a line naming the caller. FirstOrDefault
        ' gives Nothing when no line matches, so it is reset to "" to keep the loop condition
        ' usable.
        Dim line As String = ""
        Do While line.Length = 0 AndAlso Now < deadline
            Thread.Sleep(100)
            line = File.ReadAllLines(outbox).FirstOrDefault(Function(l) l.Contains(callerPhone))
            If line Is Nothing Then line = ""
        Loop
        Assert.Contains(winnerVno, line)
        Assert.Contains("雁塔出租", line)

        Dim failed As Object() = Nothing
        ' Added after the winning grab, so only the failing grab's SendTaxiCallSms event fills
        ' failed.
        AddHandler host.Manager.SendTaxiCallSms, Sub(o, phone, ackTid, vno, dphone, addr, comp, result, id, companyID, sendSms, src, lng, lat) failed = {result, id}
        ' An ID 100 above the issued one, which this test's server never gave out, is expected to
        ' fail with 失败_叫车语音不存在.
        d1.Send(EnumVoiceCmd.司机抢单, Grab(CUShort(callId + 100), 108.947, 34.224))
        Assert.Equal(EnumVoiceCmdResult.失败_叫车语音不存在, d1.WaitFor(EnumVoiceCmd.司机抢单确认).Result)
        Assert.True(SpinWait.SpinUntil(Function() failed IsNot Nothing, 5000))
        Assert.Equal(New Object() {EnumVoiceCmdResult.失败_叫车语音不存在, CUShort(callId + 100)}, failed)
    End Sub

    <Fact>
    Public Sub TextOrdersReachTheNearbyDriversAndSkipABlacklistedPhone()
        InsertCompany()
        ' A blacklisted phone, an address without a zip code, a region without a company and an order already
        ' cancelled come before the last order, which still goes out.
        Exec(dbStr, "INSERT INTO ZipCode (regionName, cityName) VALUES (@p0, @p1)", "朝阳区", "北京市")
        Dim phones As String() = {"13700000001", "13700000002", "13700000004", "13700000005", "13700000006", "13700000003"}
        ' Six orders: index 0 goes out, 1 is blacklisted, 2 has no zip code, 3 has no company, 4
        ' is already cancelled and 5 goes out. Each near driver must therefore get exactly two.
        Dim addresses As String() = {"陕西省西安市雁塔区小寨东路0号", "陕西省西安市雁塔区小寨东路1号", "上海市浦东新区世纪大道1号", "北京市朝阳区建国路1号", "陕西省西安市雁塔区小寨东路4号", "陕西省西安市雁塔区小寨东路2号"}
        For i As Integer = 0 To phones.Length - 1
            ' Every order starts at 108.9515, 34.2226 and uses the same time for callDate and
            ' yuYueDate. isAcked is 用户取消订单 only for i = 4.
            Exec(dbStr, "INSERT INTO TaxiCallMsg (sn, callPhone, depAddr, destAddr, depLng, depLat, destLng, destLat, callSrc, callType, callDate, callContent, oprState, isAcked, companyID, personCount, yuYueDate, xiaoFei, navDistance, ackVno, callID) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, 108.96, 34.278, @p6, @p7, @p8, '', @p9, @p10, '', 1, @p8, 0, 0, '', 0)",
                 i + 1, phones(i), addresses(i), "西安火车站", 108.9515, 34.2226, CInt(EnumAccessDeviceType.交班表), CInt(EnumTaxiCallType.即时叫车), Now, CInt(EnumDatabaseOprState.添加), CInt(If(i = 4, EnumTaxiCallAckResult.用户取消订单, EnumTaxiCallAckResult.未知_失败)))
        Next
        Dim host As VoiceServerHost = StartHost()
        ' The blacklist is set on the running host before any order is added.
        host.Manager.SetBlackPhoneList(New List(Of ClassTaxiCallPhoneBlack) From {New ClassTaxiCallPhoneBlack With {.tel = phones(1)}})
        Dim near1 As VoiceTerminal = LoggedIn(host, "015160422001", 1)
        Dim near2 As VoiceTerminal = LoggedIn(host, "015160422002", 1)
        Dim far As VoiceTerminal = LoggedIn(host, "015160422003", 1)
        ' The near drivers report positions close to the orders' departure point. far reports
        ' latitude 34.378, about 0.15° further north, and is expected to get no orders.
        near1.Send(EnumVoiceCmd.心跳包, Gps(108.947, 34.224))
        near2.Send(EnumVoiceCmd.心跳包, Gps(108.948, 34.226))
        far.Send(EnumVoiceCmd.心跳包, Gps(108.938, 34.378))
        For Each t As VoiceTerminal In {near1, near2, far}
            ' Waiting for each confirmation ensures all three positions are stored before the
            ' orders are added.
            t.WaitFor(EnumVoiceCmd.心跳包确认)
        Next

        Dim orders As New List(Of ClassTaxiCallMsg)
        Dim callMsgManager As New ClassTaxiCallMsgManager
        For Each phone As String In phones
            ' Each order is read back by phone with call ID 0, since none has been issued yet.
            orders.Add(callMsgManager.GetClassByCallIDCallPhone(dbStr, CUShort(0), phone))
        Next
        host.Manager.BatchTaxiCallMsgTmpAdd(orders, False, False)
        Dim firstCallId As UInt16

        For Each t As VoiceTerminal In {near1, near2}
            ' Order frame data: the call ID at bytes 1–2, the text length at bytes 3–4 and the
            ' text from byte 5. The first order is expected to be phone 0's and the second phone
            ' 5's.
            Dim first As VoiceReply = t.WaitFor(EnumVoiceCmd.非语音叫车下发)
            Dim second As VoiceReply = t.WaitFor(EnumVoiceCmd.非语音叫车下发)
            Assert.False(t.Has(EnumVoiceCmd.非语音叫车下发))
            Dim text As String = GetStringFromByteArray(first.Data, GetShortFromByteArray(first.Data, 3), 5)
            Assert.Contains("从雁塔区小寨东路0号,到,西安火车站", text)
            Assert.Contains("从雁塔区小寨东路2号", GetStringFromByteArray(second.Data, GetShortFromByteArray(second.Data, 3), 5))
            ' The order's call ID is written back to the database.
            Assert.NotNull(callMsgManager.GetClassByCallIDCallPhone(dbStr, GetShortFromByteArray(first.Data, 1), phones(0)))
            If t Is near1 Then firstCallId = GetShortFromByteArray(first.Data, 1)
        Next
        Assert.False(far.Has(EnumVoiceCmd.非语音叫车下发))

        ' The first passenger cancels: the driver who grabs the order is told so. An unknown order fails with its event.
        Dim failed As Object() = Nothing
        AddHandler host.Manager.SendTaxiCallSms, Sub(o, phone, ackTid, vno, dphone, addr, comp, result, id, companyID, sendSms, src, lng, lat) failed = {result, id}
        ' The order is cancelled in the database after it was sent out. The grab that follows must
        ' be answered with 乘客取消订单 starting with that call ID.
        Exec(dbStr, "UPDATE TaxiCallMsg SET isAcked = @p0 WHERE callPhone = @p1", CInt(EnumTaxiCallAckResult.用户取消订单), phones(0))
        ' A text-order grab is Grab plus a 0 byte and the 大蓝点平板 device type.
        Dim textGrab As Func(Of UInt16, Byte()) = Function(id) Grab(id, 108.947, 34.224).Concat({CByte(0), CByte(EnumAccessDeviceType.大蓝点平板)}).ToArray()
        near1.Send(EnumVoiceCmd.司机抢单, textGrab(firstCallId))
        Assert.Equal(ConvertShortToArray(firstCallId), near1.WaitFor(EnumVoiceCmd.乘客取消订单).Data.Take(2))
        Assert.True(SpinWait.SpinUntil(Function() failed IsNot Nothing, 5000))
        Assert.Equal(New Object() {EnumVoiceCmdResult.失败_乘客取消订单, firstCallId}, failed)
        ' Cleared so the next SpinUntil waits for the unknown-order event, not the cancellation
        ' one.
        failed = Nothing
        near1.Send(EnumVoiceCmd.司机抢单, textGrab(999))
        Assert.Equal(EnumVoiceCmdResult.失败_叫车语音不存在, near1.WaitFor(EnumVoiceCmd.司机抢单确认).Result)
        Assert.True(SpinWait.SpinUntil(Function() failed IsNot Nothing, 5000))
        Assert.Equal(New Object() {EnumVoiceCmdResult.失败_叫车语音不存在, CUShort(999)}, failed)
    End Sub

    <Fact>
    Public Sub ManualDispatchRaisesNeedSendCallPhoneToMobile()
        Dim host As VoiceServerHost = StartHost()
        Dim raised As String() = Nothing
        AddHandler host.Manager.NeedSendCallPhoneToMobile, Sub(o, phone, tid) raised = {phone, tid}
        Dim t As VoiceTerminal = LoggedIn(host, "015160422001", 1)
        ' The message data is the length of the phone, then its ASCII bytes. The event is expected
        ' to carry the phone and the 20-digit terminal ID.
        t.Send(EnumVoiceCmd.人工派单消息转发, {CByte(callerPhone.Length)}.Concat(Text.Encoding.ASCII.GetBytes(callerPhone)).ToArray())
        Assert.Equal(EnumVoiceCmdResult.成功, t.WaitFor(EnumVoiceCmd.人工派单消息转发确认).Result)
        Assert.Equal({callerPhone, t.BcdTid}, raised)
    End Sub

    <Fact>
    Public Sub CallCountersSurviveARestart()
        Dim host As VoiceServerHost = StartHost()
        ' The per-test userID keeps counters that other tests saved from applying here.
        Dim box As VoiceTerminal = LoggedIn(host, "00066" & userID, &HFF)
        Dim ids As New List(Of UInt16)
        For i As Integer = 1 To 2
            box.Send(ModuleFunction.ReqSendCallVoice(userID, box.Tid, &HFF, EnumAccessDeviceType.CTI, 2, CShort(i), callerPhone))
            ids.Add(GetShortFromByteArray(box.WaitFor(EnumVoiceCmd.申请上传叫车语音确认).Data, 0))
            ' Saved after each call: the last save holds the last counter.
            host.Manager.SaveVoiceHash()
        Next
        host.Stop()
        ' Stopped here and removed, so Dispose does not stop this host a second time.
        hosts.Remove(host)

        Dim restarted As VoiceServerHost = StartHost()
        Dim box2 As VoiceTerminal = LoggedIn(restarted, "00066" & userID, &HFF)
        box2.Send(ModuleFunction.ReqSendCallVoice(userID, box2.Tid, &HFF, EnumAccessDeviceType.CTI, 2, 3, callerPhone))
        ids.Add(GetShortFromByteArray(box2.WaitFor(EnumVoiceCmd.申请上传叫车语音确认).Data, 0))
        ' The IDs must be consecutive across the restart. For example, 5 and 6 before it give 7
        ' after.
        Assert.Equal({ids(0), CUShort(ids(0) + 1), CUShort(ids(0) + 2)}, ids)
    End Sub
End Class

''' <summary>
''' One decoded server frame: command, result byte and data.
''' </summary>
Public Class VoiceReply
    Public Property Cmd As EnumVoiceCmd
    Public Property Result As EnumVoiceCmdResult
    Public Property Data As Byte()
End Class

''' <summary>A voice terminal: a TCP client sending request frames and collecting the server's frames (7E cmd result len(2) data 7F).</summary>
Public Class VoiceTerminal
    Implements IDisposable

    Public ReadOnly Property Tid As String
    Public ReadOnly Property UserID As String
    Public Property Channel As Byte
    Private ReadOnly client As New TcpClient()
    ''' <summary>
    ''' Frames decoded by ReadLoop wait here until WaitFor takes them. The list also serves as the
    ''' lock and the monitor for Wait and PulseAll.
    ''' </summary>
    Private ReadOnly received As New List(Of VoiceReply)

    ''' <summary>
    ''' The connect is synchronous, so the server has accepted the terminal when the constructor
    ''' returns. The reader is a background thread and does not keep the process alive.
    ''' </summary>
    Public Sub New(ByVal server As IPEndPoint, ByVal tid As String, ByVal userID As String, ByVal channel As Byte)
        Me.Tid = tid
        Me.UserID = userID
        Me.Channel = channel
        client.Connect(server)
        Dim reader As New Thread(AddressOf ReadLoop) With {.IsBackground = True}
        reader.Start()
    End Sub

    ''' <summary>The terminal ID as the server reads it: 20 BCD digits.</summary>
    Public ReadOnly Property BcdTid As String
        Get
            ' For example, "015160422001" becomes "00000000015160422001".
            Return Tid.PadLeft(20, "0"c)
        End Get
    End Property

    ''' <summary>
    ''' Request frame: 7E, the command, tid and userID as BCD, the channel, the two-byte data
    ''' length, the data and 7F. Replies use a shorter layout, which ReadLoop decodes.
    ''' </summary>
    Public Shared Function Frame(ByVal cmd As EnumVoiceCmd, ByVal tid As String, ByVal userID As String, ByVal channel As Byte, ByVal data As Byte()) As Byte()
        Dim f As New List(Of Byte) From {&H7E, CByte(cmd)}
        f.AddRange(GetBCDArray(tid, 20))
        f.AddRange(GetBCDArray(userID, 10))
        f.Add(channel)
        f.AddRange(ConvertShortToArray(CUShort(data.Length)))
        f.AddRange(data)
        f.Add(&H7F)
        Return f.ToArray()
    End Function

    Public Sub Send(ByVal bytes As Byte())
        client.GetStream().Write(bytes, 0, bytes.Length)
    End Sub

    Public Sub Send(ByVal cmd As EnumVoiceCmd, ByVal data As Byte())
        Send(Frame(cmd, Tid, UserID, Channel, data))
    End Sub

    ''' <summary>
    ''' Sends a frame in two writes 300 ms apart, to test that the server reassembles frames split
    ''' across reads.
    ''' </summary>
    Public Sub SendSplit(ByVal bytes As Byte(), ByVal firstPart As Integer)
        Send(bytes.Take(firstPart).ToArray())
        Thread.Sleep(300)
        Send(bytes.Skip(firstPart).ToArray())
    End Sub

    ''' <summary>The first frame of cmd not yet taken, waiting for it at most timeoutMs.</summary>
    Public Function WaitFor(ByVal cmd As EnumVoiceCmd, Optional ByVal timeoutMs As Integer = 5000) As VoiceReply
        ' The deadline is fixed once, so wakeups for other commands do not extend the total wait.
        Dim deadline As DateTime = Now.AddMilliseconds(timeoutMs)
        SyncLock received
            Do
                ' The first frame of this command is taken and removed. A later WaitFor for the
                ' same command gets the next one, and frames of other commands stay queued.
                Dim reply As VoiceReply = received.FirstOrDefault(Function(r) r.Cmd = cmd)
                If reply IsNot Nothing Then
                    received.Remove(reply)
                    Return reply
                End If
                Dim left As Integer = CInt((deadline - Now).TotalMilliseconds)
                If left <= 0 Then
                    Throw New TimeoutException(String.Format("{0} did not get {1}", Tid, cmd))
                End If
                ' Releases the lock until ReadLoop pulses or the remaining time runs out, then the
                ' loop checks the list again.
                Monitor.Wait(received, left)
            Loop
        End SyncLock
    End Function

    ''' <summary>Whether a frame of cmd is waiting, after a short pause for any in flight.</summary>
    Public Function Has(ByVal cmd As EnumVoiceCmd) As Boolean
        ' Unlike WaitFor, Has leaves a matching frame in the list.
        Thread.Sleep(300)
        SyncLock received
            Return received.Any(Function(r) r.Cmd = cmd)
        End SyncLock
    End Function

    Private Sub ReadLoop()
        ' Bytes carry over between reads, because one read may hold part of a frame or several
        ' frames.
        Dim buffer As New List(Of Byte)
        Dim chunk As Byte() = New Byte(8191) {}
        Try
            Dim stream As NetworkStream = client.GetStream()
            Do
                Dim n As Integer = stream.Read(chunk, 0, chunk.Length)
                If n <= 0 Then Exit Do
                buffer.AddRange(chunk.Take(n))
                ' A reply has at least 6 bytes: 7E, command, result, two length bytes and 7F. The
                ' length is big-endian, so a length of 3 makes a 9-byte frame with data at bytes
                ' 5–7.
                Do While buffer.Count >= 6
                    Dim len As Integer = buffer(3) * 256 + buffer(4)
                    If buffer.Count < 6 + len Then Exit Do
                    Dim reply As New VoiceReply With {.Cmd = buffer(1), .Result = buffer(2), .Data = buffer.Skip(5).Take(len).ToArray()}
                    buffer.RemoveRange(0, 6 + len)
                    SyncLock received
                        received.Add(reply)
                        ' Wakes every waiting WaitFor. Each one checks the list again for its own
                        ' command.
                        Monitor.PulseAll(received)
                    End SyncLock
                Loop
            Loop
        Catch ex As Exception
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing the client makes the blocked Read in ReadLoop return or throw, which ends its
        ' thread.
        client.Close()
    End Sub
End Class

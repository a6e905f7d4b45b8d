Imports System.IO
Imports SqlServerStub
Imports VoiceServerExample
Imports WindowsControlLibrary.AndroidUdpClient
Imports WindowsControlLibrary.Voice

''' <summary>
''' The Android UDP server (ClassAndroidUdpClient) as the library's example hosts it (VoiceServerHost), with
''' UDP sockets standing in for the passenger and driver apps and the SQL Server stand-in in-process. In the
''' voice server's collection: both save and read the same .mem files.
''' </summary>
<Collection("VoiceServerHost")>
Public Class AndroidUdpTests
    Implements IDisposable

    ''' <summary>
    ''' The five driver phones are inserted in this order with Vsn 1 to 5, so driver1 owns vehicle 1
    ''' with plate SU-A1, which is the plate and Vsn that the grab and trip tests expect.
    ''' </summary>
    Private Const company As String = "C1"
    Private Const passengerPhone As String = "13900000001"
    Private Const driver1 As String = "13800000001"
    Private Const driver2 As String = "13800000002"
    ''' <summary>
    ''' driverFar, driverBusy and driverUnreviewed are set up so that a call must pass them by. The
    ''' first is placed 0.5 degree of longitude away, the second reports loadOn 正转, and the third is
    ''' stored with reviewStatus 未审核.
    ''' </summary>
    Private Const driverFar As String = "13800000003"
    Private Const driverBusy As String = "13800000004"
    Private Const driverUnreviewed As String = "13800000005"
    ''' <summary>
    ''' Default position of every app and the start point written into each call, so drivers created
    ''' without coordinates sit exactly at the call's origin.
    ''' </summary>
    Private Const lng As Double = 118.78
    Private Const lat As Double = 32.04

    Private ReadOnly server As TdsServer
    Private ReadOnly dbStr As String
    ''' <summary>
    ''' Zero until the first StartHost, which then asks for any free port. StartHost stores the
    ''' bound port here, so a restart listens on the same port and the apps already built with it
    ''' still reach the new host.
    ''' </summary>
    Private udpPort As Integer
    Private host As VoiceServerHost
    ''' <summary>
    ''' Each app made through App is kept here and closed in Dispose before the host stops.
    ''' </summary>
    Private ReadOnly apps As New List(Of AndroidUdpApp)

    ''' <summary>
    ''' xUnit builds a new instance per test, so each test gets its own database, host and company
    ''' call table with indexes starting at 1. The collection keeps these tests from running beside
    ''' the voice server's tests, which use the same .mem files.
    ''' </summary>
    Public Sub New()
        ' Port 0 lets the server pick a free port, read back from server.Port once it has started.
        ' The schema script is read from the test assembly's folder.
        server = New TdsServer(0, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TaxiSchema.sql"))
        server.Start()
        dbStr = String.Format("Data Source=127.0.0.1,{0};Initial Catalog=taxi;User ID=sa;Password=sa", server.Port)
        ' C1 is the only company row. A call naming an unknown ID such as NO-SUCH gets 当地无服务.
        Exec(dbStr, "INSERT INTO TaxiCompanyInfo (companyID, companyName, addr, servicePhone, isSendSms) VALUES (@p0, @p1, @p2, @p3, @p4)", company, "Taxi One", "Main St", "96100", False)
        Dim vsn As Integer = 1
        For Each phone In {driver1, driver2, driverFar, driverBusy, driverUnreviewed}
            ' Every phone except driverUnreviewed is stored as 审核通过. The enum value is written as
            ' an Integer.
            Exec(dbStr, "INSERT INTO TaxiCallUserinfo (phone, companyID, reviewStatus) VALUES (@p0, @p1, @p2)", phone, company, CInt(If(phone = driverUnreviewed, EnumReviewStatus.未审核, EnumReviewStatus.审核通过)))
            Exec(dbStr, "INSERT INTO VehicleInfo (Vsn, VehicleNO, TId, OwnerMobileTelephone) VALUES (@p0, @p1, @p2, @p3)", vsn, "SU-A" & vsn, phone, phone)
            ' Night (2300 to 0600) is priced the same as day: start price 8 up to the start
            ' distance of 3, then 2 per unit. This keeps the trip test's fare independent of the
            ' hour it runs. The night-start test overrides driver2's row.
            Exec(dbStr, "INSERT INTO TaxiFeeSet (TId, nightStartTime, nightEndTime, nightPrice, nightStartPrice, dayPrice, dayStartPrice, startDistance) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7)", phone, "2300", "0600", 2D, 8D, 2D, 8D, 3D)
            vsn += 1
        Next
        ' Clearing the saved command and company files before the host starts keeps an earlier
        ' test's pending notices and call tables from being restored into this one.
        DeleteMemFiles()
        StartHost()
    End Sub

    ''' <summary>
    ''' Apps are closed first, and the files are removed only after host.Stop, so nothing the host
    ''' saved up to stopping reaches the next test. The database server stops last, after the host
    ''' that connects to it.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each a In apps
            a.Dispose()
        Next
        host.Stop()
        DeleteMemFiles()
        server.Stop()
    End Sub

    ''' <summary>Starts the example's host on a free UDP port, or again on the same one.</summary>
    Private Sub StartHost()
        ' The listen port is udpPort as text: "0" on the first start, and the previously bound
        ' port on a restart. The database settings point at the in-process TdsServer.
        Dim settings As New ExampleSettings
        With settings.Gate
            .appCommAddr = "127.0.0.1"
            .AppCommPort = 0
            .appLocalListenPort = CStr(udpPort)
            .appDatabaseServerAddr = "127.0.0.1"
            .appDatabaseServerPort = server.Port
            .appDatabaseServerUsername = "sa"
            .appDatabaseServerPass = "sa"
        End With
        host = New VoiceServerHost(settings)
        host.Start()
        ' UdpEndPoint is the socket actually bound, so this turns the first start's 0 into a real
        ' port for the apps and for any restart.
        udpPort = host.UdpEndPoint.Port
    End Sub

    Private Sub DeleteMemFiles()
        For Each f In MemFiles()
            File.Delete(f)
        Next
    End Sub

    ''' <summary>
    ''' The path comes from the client's private cmdHashFile field, read off a throwaway instance
    ''' built with False and an empty string. If the field name did not match, GetField would return
    ''' Nothing and this line would throw. The companion file is found by replacing udpCmd.mem in
    ''' that path.
    ''' </summary>
    Private Function MemFiles() As String()
        Dim t = GetType(ClassAndroidUdpClient)
        Dim cmdFile = CStr(t.GetField("cmdHashFile", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(New ClassAndroidUdpClient(False, "")))
        Return {cmdFile, cmdFile.Replace("udpCmd.mem", "companyHashFile.mem")}
    End Function

    ''' <summary>
    ''' Only creates and registers the app; the server first hears from it when it sends.
    ''' </summary>
    Private Function App(tid As String, userType As EnumClientUserType, Optional appLng As Double = lng, Optional appLat As Double = lat) As AndroidUdpApp
        Dim a As New AndroidUdpApp(udpPort, tid, userType, appLng, appLat)
        apps.Add(a)
        Return a
    End Function

    ''' <summary>A driver app that has sent its position (free for hire), so it is in its company's driver table.</summary>
    Private Function Driver(tid As String, Optional appLng As Double = lng, Optional appLat As Double = lat, Optional loadOn As EnumLoadOnState = EnumLoadOnState.反转) As AndroidUdpApp
        Dim a = App(tid, EnumClientUserType.汇联出租车, appLng, appLat)
        ' loadOn is set before the position is sent, because that packet is how it reaches the
        ' server. The default 反转 is treated as free for hire, while 正转 keeps a driver from being
        ' offered calls.
        a.loadOn = loadOn
        Dim s = a.SendWithPosition(EnumAndroidUdpCmd.终端上传定位信息)
        ' Waiting for the ack with this packet's serial makes sure the driver is in C1's table
        ' before the caller places a call.
        Assert.NotNull(a.WaitFor(EnumAndroidUdpCmd.定位信息上传应答, Function(f) Serial(f) = s))
        Return a
    End Function

    ''' <summary>
    ''' Acks echo the request's serial big-endian in content bytes 0 and 1; for example, 01 2C gives
    ''' 300. WaitFor filters on it to pair an ack with its request.
    ''' </summary>
    Private Shared Function Serial(f As AndroidUdpApp.Frame) As Integer
        Return f.content(0) * 256 + f.content(1)
    End Function

    ''' <summary>
    ''' Same big-endian reading at any offset. A call ack holds its call index at 3, notices hold it
    ''' at 0, and a driver's call notice holds it in its last two bytes.
    ''' </summary>
    Private Shared Function U16At(f As AndroidUdpApp.Frame, i As Integer) As Integer
        Return f.content(i) * 256 + f.content(i + 1)
    End Function

    ''' <summary>The 语音呼叫 content after the position block.</summary>
    Private Shared Function CallInfo(companyID As String, Optional tip As Byte = 5) As Byte()()
        ' The parts, in order, are: start longitude and latitude in BCD, the start name, the
        ' destination coordinates and name, two type bytes ending in 即时叫车, the call time in BCD,
        ' the tip byte, a BCD field and the company ID. The default tip of 5 is the "+ 5" in the
        ' fare checks.
        Return {AndroidUdpApp.Bcd(AndroidUdpApp.Coord(lng)), AndroidUdpApp.Bcd(AndroidUdpApp.Coord(lat)), AndroidUdpApp.Str("Gulou"),
                AndroidUdpApp.Bcd(AndroidUdpApp.Coord(118.8)), AndroidUdpApp.Bcd(AndroidUdpApp.Coord(32.09)), AndroidUdpApp.Str("Station"),
                New Byte() {2, CByte(EnumTaxiCallType.即时叫车)}, AndroidUdpApp.Bcd(Now.ToString("yyyyMMddHHmmss")), New Byte() {tip}, AndroidUdpApp.Bcd("000325"),
                AndroidUdpApp.Str(companyID)}
    End Function

    ''' <summary>A passenger's call with the two nearby drivers online; returns the call index.</summary>
    Private Function PlaceCall(passenger As AndroidUdpApp) As Integer
        Dim s = passenger.SendWithPosition(EnumAndroidUdpCmd.语音呼叫, CallInfo(company))
        Dim ack = passenger.WaitFor(EnumAndroidUdpCmd.语音呼叫应答, Function(f) Serial(f) = s)
        Assert.Equal(CByte(EnumTaxiCallAckResult.已应答_成功确认), ack.content(2))
        ' The company's call index is read from bytes 3 and 4 of the success ack.
        Return U16At(ack, 3)
    End Function

    ''' <summary>Waits up to 5 s for an event handler's effect.</summary>
    Private Shared Function Eventually(cond As Func(Of Boolean)) As Boolean
        Dim until = Date.Now.AddSeconds(5)
        ' Polls every 20 ms, and cond is checked once more after the deadline. The result is
        ' returned rather than asserted, so callers wrap it in Assert.True.
        Do Until cond() OrElse Date.Now > until
            Threading.Thread.Sleep(20)
        Loop
        Return cond()
    End Function

    Private Function CallOf(callIndex As Integer) As ClassAndroidUdpClientCallMsg
        ' Returns the server's live call record for C1 by index. Tests set its callDate or
        ' startTime to age a call or a trip instead of waiting.
        Return host.AndroidUdp.companyManager.GetAndroidUdpComany(company).GetCallHash(CUShort(callIndex))
    End Function

    <Fact>
    Public Sub LoginAndPositionsAreAcknowledgedAndRegisterTheTerminal()
        ' Handlers are attached before any packet, so the group and user uploads below are caught.
        ' Each handler records the terminal ID and the flag, which is the group or user ID sent.
        Dim toGroup As String = Nothing, toUser As String = Nothing
        AddHandler host.AndroidUdp.RecPositionToGroup, Sub(o, pos, aub, flag) toGroup = pos.MyTerminalID & "/" & flag
        AddHandler host.AndroidUdp.RecPositionToUser, Sub(o, pos, aub, flag) toUser = pos.MyTerminalID & "/" & flag
        Dim d = App(driver1, EnumClientUserType.汇联出租车)
        ' Login carries empty content.
        Dim s = d.Send(EnumAndroidUdpCmd.终端登录, {})
        Dim ack = d.WaitFor(EnumAndroidUdpCmd.终端登录应答)
        ' The ack content is the serial as two bytes followed by the result. Writing these as 0
        ' and CByte(s) holds while s is below 256, as for this fresh app's first packet.
        Assert.Equal({CByte(0), CByte(s), CByte(EnumTaxiCallAckResult.已应答_成功确认)}, ack.content)
        ' The login list holds each terminal ID followed by a comma.
        Assert.Contains(driver1 & ",", host.AndroidUdp.GetLoginTerminalList())

        s = d.SendWithPosition(EnumAndroidUdpCmd.终端上传定位信息)
        ack = d.WaitFor(EnumAndroidUdpCmd.定位信息上传应答, Function(f) Serial(f) = s)
        Assert.Equal(CByte(EnumTaxiCallAckResult.已应答_成功确认), ack.content(2))
        Dim table = host.AndroidUdp.companyManager.GetAndroidUdpComany(company).GetCompanyPositionList()
        ' The driver is now in C1's table with the sent latitude, compared to 5 decimal places.
        Assert.Equal(lat, table.Single(Function(x) x.MyTerminalID = driver1).MyRecLatitude, 5)

        ' Group and user uploads carry the group or user ID after the position block, and they are
        ' answered with the same 定位信息上传应答 as a plain upload.
        s = d.SendWithPosition(EnumAndroidUdpCmd.上传定位信息到分组, AndroidUdpApp.Str("G7"))
        Assert.NotNull(d.WaitFor(EnumAndroidUdpCmd.定位信息上传应答, Function(f) Serial(f) = s))
        s = d.SendWithPosition(EnumAndroidUdpCmd.上传定位信息到用户, AndroidUdpApp.Str("U9"))
        Assert.NotNull(d.WaitFor(EnumAndroidUdpCmd.定位信息上传应答, Function(f) Serial(f) = s))
        Assert.Equal(driver1 & "/G7", toGroup)
        Assert.Equal(driver1 & "/U9", toUser)

        ' A phone that is not a registered driver is acknowledged but kept out of the driver table.
        Dim p = App(passengerPhone, EnumClientUserType.汇联乘客)
        s = p.SendWithPosition(EnumAndroidUdpCmd.终端上传定位信息)
        Assert.NotNull(p.WaitFor(EnumAndroidUdpCmd.定位信息上传应答, Function(f) Serial(f) = s))
        Assert.DoesNotContain(host.AndroidUdp.companyManager.GetAndroidUdpComany(company).GetCompanyPositionList(), Function(x) x.MyTerminalID = passengerPhone)
        ' The passenger is in the login list after a position upload alone, without 终端登录.
        Assert.Contains(passengerPhone & ",", host.AndroidUdp.GetLoginTerminalList())
    End Sub

    <Fact>
    Public Sub PassengerCallReachesNearbyDriversAndTimesOutUnanswered()
        ' d2 is 0.003 degree east and 0.002 south and is still told of the call; driverFar, 0.5
        ' degree east, is not.
        Dim d1 = Driver(driver1), d2 = Driver(driver2, lng + 0.003, lat - 0.002)
        Dim others = {Driver(driverFar, lng + 0.5, lat), Driver(driverBusy, loadOn:=EnumLoadOnState.正转), Driver(driverUnreviewed)}
        ' Starting from 系统服务失败 lets the later check prove that the handler ran and reported
        ' success.
        Dim raised As EnumTaxiCallAckResult = EnumTaxiCallAckResult.系统服务失败
        AddHandler host.AndroidUdp.RecTaxiCallMsg, Sub(o, pos, tcm, bytes, result, idx, dev) raised = result
        Dim p = App(passengerPhone, EnumClientUserType.汇联乘客)
        Dim callIndex = PlaceCall(p)
        ' The index is 1 because this test's company call table is new.
        Assert.Equal(1, callIndex)
        For Each d In {d1, d2}
            Dim notice = d.WaitFor(EnumAndroidUdpCmd.通知司机有乘客叫车)
            ' The call index is the notice's last two bytes. Its first four bytes are the
            ' passenger's longitude in BCD, matching Coord(lng) written as 8 digits.
            Assert.Equal(callIndex, U16At(notice, notice.content.Length - 2))
            Assert.Equal(AndroidUdpApp.Coord(lng), AndroidUdpApp.FromBcd(notice.content, 0, 4).ToString("00000000"))
        Next
        For Each d In others ' far away, carrying a fare, not yet reviewed
            ' A short wait suffices here because the two nearby drivers have already been
            ' notified.
            Assert.Null(d.WaitFor(EnumAndroidUdpCmd.通知司机有乘客叫车, timeoutMs:=300))
        Next
        Assert.Equal(EnumTaxiCallAckResult.已应答_成功确认, raised)

        ' Nobody grabs it: 120 s after the call the passenger is told (the call is aged, not waited for).
        CallOf(callIndex).callDate = Now.AddSeconds(-125)
        ' The timeout ack answers no new request, so it is matched by its result byte. The 6 s
        ' wait is longer than Eventually's 5 s.
        Dim timeOut = p.WaitFor(EnumAndroidUdpCmd.语音呼叫应答, Function(f) f.content(2) = EnumTaxiCallAckResult.无服务_超时无应答, 6000)
        Assert.NotNull(timeOut)
        Assert.Equal(callIndex, U16At(timeOut, 3))
    End Sub

    <Fact>
    Public Sub BlacklistedOrUnservedCallIsRefused()
        ' d1 is online and at the call's origin, so any notice it got would mean a refused call
        ' still went out.
        Dim d1 = Driver(driver1)
        host.AndroidUdp.SetBlackPhoneList(New List(Of ClassTaxiCallPhoneBlack) From {New ClassTaxiCallPhoneBlack With {.tel = passengerPhone}})
        Dim p = App(passengerPhone, EnumClientUserType.汇联乘客)
        Dim s = p.SendWithPosition(EnumAndroidUdpCmd.语音呼叫, CallInfo(company))
        Assert.Equal(CByte(EnumTaxiCallAckResult.叫车电话已禁止), p.WaitFor(EnumAndroidUdpCmd.语音呼叫应答, Function(f) Serial(f) = s).content(2))

        ' A second phone, not on the blacklist, is used so that this refusal comes from the
        ' unknown company ID alone.
        Dim other = App("13900000002", EnumClientUserType.汇联乘客)
        s = other.SendWithPosition(EnumAndroidUdpCmd.语音呼叫, CallInfo("NO-SUCH"))
        Dim ack = other.WaitFor(EnumAndroidUdpCmd.语音呼叫应答, Function(f) Serial(f) = s)
        Assert.Equal(CByte(EnumTaxiCallAckResult.当地无服务), ack.content(2))
        Assert.Null(d1.WaitFor(EnumAndroidUdpCmd.通知司机有乘客叫车, timeoutMs:=300))
    End Sub

    <Fact>
    Public Sub FirstDriverGrabWinsAndEverySideIsTold()
        Dim d1 = Driver(driver1), d2 = Driver(driver2)
        Dim p = App(passengerPhone, EnumClientUserType.汇联乘客)
        Dim callIndex = PlaceCall(p)
        Dim won As String = Nothing
        ' Attached only after PlaceCall. It records the winner's plate and the result.
        AddHandler host.AndroidUdp.RecDriverAckOrder, Sub(o, pos, idx, r, vno, cm, dev) won = vno & "/" & r.ToString()

        ' A grab carries just the call index after the position block.
        Dim s = d1.SendWithPosition(EnumAndroidUdpCmd.司机抢单, AndroidUdpApp.U16(callIndex))
        Dim ack = d1.WaitFor(EnumAndroidUdpCmd.司机抢单应答, Function(f) Serial(f) = s)
        Assert.Equal(CByte(EnumTaxiCallAckResult.已应答_成功确认), ack.content(2))
        Assert.Equal(callIndex, U16At(ack, 3))
        ' The winner's ack holds the call index at 3, then the passenger phone as a length byte at
        ' 5 followed by its ASCII text.
        Assert.Equal(passengerPhone, Text.Encoding.ASCII.GetString(ack.content, 6, ack.content(5)))

        Dim result = p.WaitFor(EnumAndroidUdpCmd.通知乘客抢单结果)
        Assert.Equal(callIndex, U16At(result, 0))
        ' The passenger learns the winning plate, SU-A1 for vehicle 1, as a length byte at 2
        ' followed by the text.
        Assert.Equal("SU-A1", Text.Encoding.ASCII.GetString(result.content, 3, result.content(2)))
        ' The other driver is told the order is taken.
        Assert.Equal(AndroidUdpApp.U16(callIndex).Concat({CByte(EnumTaxiCallAckResult.失败_订单已被抢)}), d2.WaitFor(EnumAndroidUdpCmd.通知司机抢单结果).content)
        ' Polled because the event may be raised after the frames have gone out.
        Assert.True(Eventually(Function() won = "SU-A1/" & EnumTaxiCallAckResult.已应答_成功确认.ToString()))

        ' A late grab on the same index is refused with 失败_订单已被抢.
        s = d2.SendWithPosition(EnumAndroidUdpCmd.司机抢单, AndroidUdpApp.U16(callIndex))
        Assert.Equal(CByte(EnumTaxiCallAckResult.失败_订单已被抢), d2.WaitFor(EnumAndroidUdpCmd.司机抢单应答, Function(f) Serial(f) = s).content(2))
        ' A call index the company never gave out is answered too.
        s = d2.SendWithPosition(EnumAndroidUdpCmd.司机抢单, AndroidUdpApp.U16(callIndex + 100))
        Assert.Equal(CByte(EnumTaxiCallAckResult.失败_未找到订单), d2.WaitFor(EnumAndroidUdpCmd.司机抢单应答, Function(f) Serial(f) = s).content(2))
    End Sub

    <Fact>
    Public Sub TripEndComputesDistanceAndFareFromTheTrackAndTheRatingIsStored()
        Dim d1 = Driver(driver1)
        Dim p = App(passengerPhone, EnumClientUserType.汇联乘客)
        Dim callIndex = PlaceCall(p)
        ' The grab's ack is not awaited; the passenger's result notice shows the call was taken.
        d1.SendWithPosition(EnumAndroidUdpCmd.司机抢单, AndroidUdpApp.U16(callIndex))
        Assert.NotNull(p.WaitFor(EnumAndroidUdpCmd.通知乘客抢单结果))
        Dim s = d1.SendWithPosition(EnumAndroidUdpCmd.通知司机乘客上车, AndroidUdpApp.U16(callIndex))
        ' The 通知司机乘客上车 ack holds the call index at offset 2.
        Assert.Equal(callIndex, U16At(d1.WaitFor(EnumAndroidUdpCmd.通知司机乘客上车应答, Function(f) Serial(f) = s), 2))

        ' The trip started 10 minutes ago; vehicle 1's track has four points 0.01 degree of latitude apart.
        CallOf(callIndex).startTime = Now.AddMinutes(-10)
        ' The rows are stamped 8, 7, 6 and 5 minutes ago, inside the trip, under Vsn 1, which is
        ' driver1's vehicle.
        For k = 0 To 3
            Exec(dbStr, "INSERT INTO PlanetData (Vsn, MyTerminalID, MyRecDate, MyRecLongtitude, MyRecLatitude, MyRecSpeed, MyRecAngel, IsValideGpsInfo) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7)",
                 1, driver1, Now.AddMinutes(-8 + k), lng, lat + 0.01 * k, 40, 0, CInt(EnumIsValideGps.高精度))
        Next
        ' The end packet carries the call index and the pay mode 现金.
        s = d1.SendWithPosition(EnumAndroidUdpCmd.通知司机订单结束并提示付款, AndroidUdpApp.U16(callIndex), New Byte() {EnumTaxiPayMode.现金})
        Dim ack = d1.WaitFor(EnumAndroidUdpCmd.通知司机订单结束应答, Function(f) Serial(f) = s)
        Assert.Equal(callIndex, U16At(ack, 2))
        ' A distance of 3.336 km is 333.6 tens of metres, and the expected 333 shows the fraction
        ' is dropped. The fare of 13.672 likewise becomes 1367.
        Assert.Equal(333L, AndroidUdpApp.FromBcd(ack.content, 4, 3))  ' 3 x 1.112 km, in 10 m
        Assert.Equal(1367L, AndroidUdpApp.FromBcd(ack.content, 7, 3)) ' 8 + 2 x (3.336 - 3) + 5 tip, in fen
        ' The passenger's end notice is the driver's ack without its two serial bytes.
        Assert.Equal(ack.content.Skip(2).ToArray(), p.WaitFor(EnumAndroidUdpCmd.通知乘客订单结束并提示付款).content)
        ' The fare is stored on the TaxiRunningInfo row whose dianZhaoID is the call index, so
        ' 1367 becomes 13.67.
        Assert.Equal(13.67D, Math.Round(CDec(Scalar(dbStr, "SELECT tradeFei FROM TaxiRunningInfo WHERE dianZhaoID = " & callIndex)), 2))
        ' A history road record keyed by call index, passenger phone and plate must appear. It is
        ' polled because it may be written after the ack.
        Assert.True(Eventually(Function() New ClassHistoryRoadInfoManager().GetClassByRoadNameTidVehicleno(dbStr, CStr(callIndex), passengerPhone, "SU-A1") IsNot Nothing))

        ' A rating carries the call index, the 满意 grade, the comment "ok" and the company ID, and
        ' it is sent without a position block.
        s = p.Send(EnumAndroidUdpCmd.用户评价, AndroidUdpApp.U16(callIndex).Concat({CByte(EnumPingJiaQi.满意)}).Concat(AndroidUdpApp.Str("ok")).Concat(AndroidUdpApp.Str(company)).ToArray())
        Assert.Equal(CByte(EnumTaxiCallAckResult.已应答_成功确认), p.WaitFor(EnumAndroidUdpCmd.用户评价应答, Function(f) Serial(f) = s).content(2))
        Assert.Equal(CInt(EnumPingJiaQi.满意), CInt(Scalar(dbStr, "SELECT pingJia FROM TaxiRunningInfo WHERE dianZhaoID = " & callIndex)))
    End Sub

    <Fact>
    Public Sub ATripShorterThanTheStartDistanceCostsTheStartPriceAndANightThatBeganYesterdayIsNight()
        ' Driver 2's night runs from two hours from now until one hour from now: it began yesterday.
        Exec(dbStr, "UPDATE TaxiFeeSet SET nightStartTime = @p0, nightEndTime = @p1, nightStartPrice = 20 WHERE TId = @p2", Now.AddHours(2).ToString("HHmm"), Now.AddHours(1).ToString("HHmm"), driver2)
        Dim p = App(passengerPhone, EnumClientUserType.汇联乘客)
        ' Expected fares: driver1 pays the day start price of 8 plus the tip of 5, giving 1300,
        ' and driver2 pays the night start price of 20 plus 5, giving 2500. Each round places a
        ' new call from the same passenger.
        For Each t In {New With {.d = Driver(driver1), .fee = 1300L}, New With {.d = Driver(driver2), .fee = 2500L}}
            ' No track: the trip is 0 km, under the 3 km start distance. Start price plus the 5 tip.
            Dim callIndex = PlaceCall(p)
            t.d.SendWithPosition(EnumAndroidUdpCmd.司机抢单, AndroidUdpApp.U16(callIndex))
            ' Filtering on the call index keeps the second round from matching the first round's
            ' result notice.
            Assert.NotNull(p.WaitFor(EnumAndroidUdpCmd.通知乘客抢单结果, Function(f) U16At(f, 0) = callIndex))
            t.d.SendWithPosition(EnumAndroidUdpCmd.通知司机乘客上车, AndroidUdpApp.U16(callIndex))
            Dim s = t.d.SendWithPosition(EnumAndroidUdpCmd.通知司机订单结束并提示付款, AndroidUdpApp.U16(callIndex), New Byte() {EnumTaxiPayMode.现金})
            ' The fare is at content offset 7 as three BCD bytes.
            Assert.Equal(t.fee, AndroidUdpApp.FromBcd(t.d.WaitFor(EnumAndroidUdpCmd.通知司机订单结束应答, Function(f) Serial(f) = s).content, 7, 3))
        Next
    End Sub

    <Fact>
    Public Sub CancellationByPassengerOrDriverReachesTheOtherSide()
        Dim d1 = Driver(driver1), d2 = Driver(driver2)
        Dim p = App(passengerPhone, EnumClientUserType.汇联乘客)
        ' A passenger cancel carries the call index, the reason 用户取消订单 and the company ID, and it
        ' is sent without a position block.
        Dim passengerCancel = Function(a As AndroidUdpApp, idx As Integer) a.Send(EnumAndroidUdpCmd.乘客取消叫车, AndroidUdpApp.U16(idx).Concat({CByte(EnumCancelReason.用户取消订单)}).Concat(AndroidUdpApp.Str(company)).ToArray())
        ' Matches a cancel notice for the given index with 用户取消订单 in byte 2.
        Dim isNotice = Function(idx As Integer) New Func(Of AndroidUdpApp.Frame, Boolean)(Function(f) U16At(f, 0) = idx AndAlso f.content(2) = EnumTaxiCallAckResult.用户取消订单)

        ' Unanswered: every driver the call went to is told. Another passenger cannot cancel it.
        Dim first = PlaceCall(p)
        Dim stranger = App("13900000002", EnumClientUserType.汇联乘客)
        ' The index exists, yet the stranger is refused with 失败_未找到订单 and no driver is notified.
        Dim s = passengerCancel(stranger, first)
        Assert.Equal(CByte(EnumTaxiCallAckResult.失败_未找到订单), stranger.WaitFor(EnumAndroidUdpCmd.乘客取消叫车应答, Function(f) Serial(f) = s).content(2))
        Assert.Null(d1.WaitFor(EnumAndroidUdpCmd.通知订单已取消, isNotice(first), 300))
        s = passengerCancel(p, first)
        Assert.Equal(CByte(EnumTaxiCallAckResult.已应答_成功确认), p.WaitFor(EnumAndroidUdpCmd.乘客取消叫车应答, Function(f) Serial(f) = s).content(2))
        Assert.NotNull(d1.WaitFor(EnumAndroidUdpCmd.通知订单已取消, isNotice(first)))
        Assert.NotNull(d2.WaitFor(EnumAndroidUdpCmd.通知订单已取消, isNotice(first)))

        ' Answered: only the winner's vehicle is told.
        Dim second = PlaceCall(p)
        d1.SendWithPosition(EnumAndroidUdpCmd.司机抢单, AndroidUdpApp.U16(second))
        Assert.NotNull(p.WaitFor(EnumAndroidUdpCmd.通知乘客抢单结果, Function(f) U16At(f, 0) = second))
        s = passengerCancel(p, second)
        Assert.Equal(CByte(EnumTaxiCallAckResult.已应答_成功确认), p.WaitFor(EnumAndroidUdpCmd.乘客取消叫车应答, Function(f) Serial(f) = s).content(2))
        Assert.NotNull(d1.WaitFor(EnumAndroidUdpCmd.通知订单已取消, isNotice(second)))
        Assert.Null(d2.WaitFor(EnumAndroidUdpCmd.通知订单已取消, isNotice(second), 300))

        ' The driver cancels: the passenger is told the call and the reason.
        Dim cancelled As ClassAndroidUdpClientCallMsg = Nothing
        AddHandler host.AndroidUdp.RecDriverCancelOrder, Sub(o, idx, reason, cid, cm, r, dev) cancelled = cm
        Dim third = PlaceCall(p)
        ' A driver cancel carries the call index and the reason 司机取消订单, without a company ID or
        ' position. Here d2 cancels a call it never grabbed, and the ack still reports success.
        s = d2.Send(EnumAndroidUdpCmd.司机取消叫车, AndroidUdpApp.U16(third).Concat({CByte(EnumCancelReason.司机取消订单)}).ToArray())
        Assert.Equal(CByte(EnumTaxiCallAckResult.已应答_成功确认), d2.WaitFor(EnumAndroidUdpCmd.司机取消叫车应答, Function(f) Serial(f) = s).content(2))
        Assert.NotNull(p.WaitFor(EnumAndroidUdpCmd.通知订单已取消, Function(f) U16At(f, 0) = third AndAlso f.content(2) = EnumTaxiCallAckResult.司机取消订单))
        ' The event's call record carries callID equal to the index.
        Assert.True(Eventually(Function() cancelled IsNot Nothing AndAlso cancelled.callID = third))
    End Sub

    <Fact>
    Public Sub DataRelayAndMultimediaNoticesRaiseTheirEvents()
        ' A ConcurrentBag is used because the handlers may run on the server's threads. The final
        ' check sorts it, so the order in which they fired does not matter.
        Dim got As New Concurrent.ConcurrentBag(Of String)
        Dim d1 = App(driver1, EnumClientUserType.汇联出租车)
        Dim d2 = App(driver2, EnumClientUserType.汇联出租车)
        ' Only d2, the relay's destination, logs in; the sender d1 never does.
        d2.Send(EnumAndroidUdpCmd.终端登录, {})
        Assert.NotNull(d2.WaitFor(EnumAndroidUdpCmd.终端登录应答))
        AddHandler host.AndroidUdp.RecDataTrans, Sub(o, t, dst, data, whole, dev, ut) got.Add("trans:" & dst & ":" & Text.Encoding.ASCII.GetString(data))
        AddHandler host.AndroidUdp.RecMultimedia, Sub(o, pos, path, mt, aub) got.Add("media:" & path & ":" & mt.ToString())
        AddHandler host.AndroidUdp.RecMultimediaGroup, Sub(o, pos, path, mt, g, aub) got.Add("group:" & path & ":" & g)
        AddHandler host.AndroidUdp.RecMultimediaUser, Sub(o, pos, path, mt, u, aub) got.Add("user:" & path & ":" & u)

        ' The relay content is: type 透明传输, the destination ID, a two-byte length of 5 and the five
        ' ASCII bytes.
        Dim relay = New Byte() {EnumDataTransType.透明传输}.Concat(AndroidUdpApp.Str(driver2)).Concat(AndroidUdpApp.U16(5)).Concat(Text.Encoding.ASCII.GetBytes("hello")).ToArray()
        Dim s = d1.Send(EnumAndroidUdpCmd.数据转发, relay)
        Assert.Equal(CByte(EnumTaxiCallAckResult.已应答_成功确认), d1.WaitFor(EnumAndroidUdpCmd.数据转发应答, Function(f) Serial(f) = s).content(2))
        ' The destination receives the whole relay content unchanged under 转发数据转发.
        Assert.Equal(relay, d2.WaitFor(EnumAndroidUdpCmd.转发数据转发).content)

        ' This upload is not awaited, yet its event is still expected in the final check.
        d1.SendWithPosition(EnumAndroidUdpCmd.上传多媒体信息, New Byte() {EnumMultiMediaType.图片}, AndroidUdpApp.Str("a.jpg"))
        s = d1.SendWithPosition(EnumAndroidUdpCmd.上传多媒体信息到分组, New Byte() {EnumMultiMediaType.音频}, AndroidUdpApp.Str("b.amr"), AndroidUdpApp.Str("G7"))
        Dim ack = d1.WaitFor(EnumAndroidUdpCmd.上传多媒体信息到分组应答)
        ' The group ack is matched by command alone, and its serial is then checked against this
        ' packet's.
        Assert.Equal(s, Serial(ack))
        Assert.Equal(CByte(EnumTaxiCallAckResult.已应答_成功确认), ack.content(2))
        ' The file name is echoed as a length byte at 3 followed by its text.
        Assert.Equal("b.amr", Text.Encoding.ASCII.GetString(ack.content, 4, ack.content(3)))
        s = d1.SendWithPosition(EnumAndroidUdpCmd.上传多媒体信息到用户, New Byte() {EnumMultiMediaType.视频}, AndroidUdpApp.Str("c.mp4"), AndroidUdpApp.Str("U9"))
        Assert.Equal(s, Serial(d1.WaitFor(EnumAndroidUdpCmd.上传多媒体信息到用户应答)))
        ' Exactly four entries means each event fired once. The plain upload's media type is
        ' reported by its enum name.
        Assert.Equal({"group:b.amr:G7", "media:a.jpg:图片", "trans:" & driver2 & ":hello", "user:c.mp4:U9"}, got.OrderBy(Function(x) x).ToArray())
    End Sub

    <Fact>
    Public Sub ClientAckDropsThePendingCommand()
        Dim d1 = Driver(driver1)
        Dim p = App(passengerPhone, EnumClientUserType.汇联乘客)
        PlaceCall(p)
        Dim notice = d1.WaitFor(EnumAndroidUdpCmd.通知司机有乘客叫车)
        ' Not yet acknowledged: it is sent again after the driver's next packet.
        d1.SendWithPosition(EnumAndroidUdpCmd.终端上传定位信息)
        Assert.True(Eventually(Function() d1.Received(EnumAndroidUdpCmd.通知司机有乘客叫车).Count = 2))

        Dim acked As String = Nothing
        AddHandler host.AndroidUdp.RecClientAck, Sub(o, cmd, ackSerial, aub) acked = aub.tidImei & ":" & ackSerial
        ' 终端应答上次数据包 carries the notice's own serial, which RecClientAck reports along with the
        ' terminal ID.
        d1.Send(EnumAndroidUdpCmd.终端应答上次数据包, AndroidUdpApp.U16(notice.serial))
        Assert.True(Eventually(Function() acked = driver1 & ":" & notice.serial))
        Dim s = d1.SendWithPosition(EnumAndroidUdpCmd.终端上传定位信息)
        Assert.NotNull(d1.WaitFor(EnumAndroidUdpCmd.定位信息上传应答, Function(f) Serial(f) = s))
        ' After the ack, another upload and a 300 ms pause bring no third notice, because the
        ' pending command is gone.
        Threading.Thread.Sleep(300)
        Assert.Equal(2, d1.Received(EnumAndroidUdpCmd.通知司机有乘客叫车).Count)
    End Sub

    <Fact>
    Public Sub PendingCommandsAndCompaniesSurviveARestart()
        Dim d1 = Driver(driver1)
        Dim p = App(passengerPhone, EnumClientUserType.汇联乘客)
        Dim callIndex = PlaceCall(p)
        Assert.NotNull(d1.WaitFor(EnumAndroidUdpCmd.通知司机有乘客叫车))
        ' The .mem files are not deleted between the stop and the start, and StartHost reuses the
        ' bound port, so d1 and p keep reaching the new host.
        host.Stop()
        StartHost()

        ' The notice is still pending: the new server sends it after the driver's next packet.
        d1.SendWithPosition(EnumAndroidUdpCmd.终端上传定位信息)
        Assert.True(Eventually(Function() d1.Received(EnumAndroidUdpCmd.通知司机有乘客叫车).Count = 2))
        ' The company's call table survived: the grab wins it, and the next call continues the index.
        Dim s = d1.SendWithPosition(EnumAndroidUdpCmd.司机抢单, AndroidUdpApp.U16(callIndex))
        Assert.Equal(CByte(EnumTaxiCallAckResult.已应答_成功确认), d1.WaitFor(EnumAndroidUdpCmd.司机抢单应答, Function(f) Serial(f) = s).content(2))
        Dim nextIndex = PlaceCall(p)
        ' The index continues from the restored table instead of starting again at 1.
        Assert.Equal(callIndex + 1, nextIndex)
        ' A restored company still times its calls out.
        CallOf(nextIndex).callDate = Now.AddSeconds(-125)
        Assert.NotNull(p.WaitFor(EnumAndroidUdpCmd.语音呼叫应答, Function(f) f.content(2) = EnumTaxiCallAckResult.无服务_超时无应答 AndAlso U16At(f, 3) = nextIndex, 6000))
    End Sub
End Class

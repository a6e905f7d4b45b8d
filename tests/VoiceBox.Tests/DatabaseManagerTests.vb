Imports System.Data.SqlClient
Imports System.IO
Imports SqlServerStub
Imports WindowsControlLibrary.Voice

''' <summary>
''' The database managers against the SQL Server stand-in (stubs/SqlServerStub), started for each
''' test on a free port with the library's schema.
''' </summary>
Public Class DatabaseManagerTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for every test, so each test gets its own server with a fresh
    ''' schema loaded from TaxiSchema.sql beside the test binaries.
    ''' </summary>
    Private ReadOnly server As TdsServer
    Private ReadOnly dbStr As String

    Public Sub New()
        ' Port 0 asks for any free port; the real port is read from server.Port after Start.
        server = New TdsServer(0, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TaxiSchema.sql"))
        server.Start()
        dbStr = String.Format("Data Source=127.0.0.1,{0};Initial Catalog=taxi;User ID=sa;Password=sa", server.Port)
    End Sub

    ''' <summary>
    ''' Stopping the server after each test frees its port and discards the data that test inserted.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ''' <summary>
    ''' The fixed time carries a millisecond part, so reading it back checks that milliseconds
    ''' survive the round trip.
    ''' </summary>
    Private Shared ReadOnly callDate As New DateTime(2026, 12, 15, 9, 30, 15, 120)

    Private Sub InsertCall(ByVal sn As Integer, ByVal phone As String, ByVal callID As Integer)
        Exec(dbStr, "INSERT INTO TaxiCallMsg (sn, callPhone, depAddr, destAddr, depLng, depLat, destLng, destLat, callSrc, callType, callDate, callContent, oprState, isAcked, companyID, personCount, yuYueDate, xiaoFei, navDistance, ackVno, callID) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20)",
             sn, phone, "江苏省南京市鼓楼区中山路1号", "南京站", 118.78, 32.04, 118.8, 32.09, CInt(EnumAccessDeviceType.中科软安卓客户端), CInt(EnumTaxiCallType.预约叫车), callDate, "两件行李", CInt(EnumDatabaseOprState.添加), CInt(EnumTaxiCallAckResult.用户取消订单), "C1", 2, callDate.AddHours(1), 5, 3.25D, "", callID)
    End Sub

    <Fact>
    Public Sub TaxiCallMsgUpdateIsReadBackByCallIDAndPhone()
        ' Both calls start with call ID 0, so neither matches call ID 7 until Update writes it.
        InsertCall(11, "13900000001", 0)
        InsertCall(12, "13900000002", 0)
        Dim manager As New ClassTaxiCallMsgManager

        ' Update on sn 11 changes one row. Afterwards that row is found by call ID 7 with the new
        ' address, so the call writes both. An sn with no row changes zero rows.
        Assert.Equal(1, manager.Update(dbStr, 7, 11, "鼓楼区中山路1号"))
        Assert.Equal(0, manager.Update(dbStr, EnumTaxiCallStateIndex.当地无服务, 99, "x"))

        Dim tcm As ClassTaxiCallMsg = manager.GetClassByCallIDCallPhone(dbStr, CUShort(7), "13900000001")
        Assert.Equal(11, tcm.sn)
        Assert.Equal("鼓楼区中山路1号", tcm.depAddr)
        Assert.Equal(callDate, tcm.callDate)
        Assert.Equal(EnumTaxiCallType.预约叫车, tcm.callType)
        Assert.Equal(EnumTaxiCallAckResult.用户取消订单, tcm.isAcked)
        Assert.Equal(3.25D, tcm.navDistance)
        Assert.Equal("两件行李", tcm.callContent)
        ' The other phone's call did not get the index.
        Assert.Null(manager.GetClassByCallIDCallPhone(dbStr, CUShort(7), "13900000002"))
    End Sub

    <Fact>
    Public Sub DriverAckInfoIsInsertedOnTheCallersConnectionAfterReadingTheCall()
        ' As EndTaxiDriverHttp does: one open connection for the read and the insert.
        InsertCall(21, "13900000003", 9)
        Using conn As New SqlConnection(dbStr)
            conn.Open()
            ' This overload takes the caller's open connection. The same connection stays open for
            ' the insert below.
            Dim tcm As ClassTaxiCallMsg = New ClassTaxiCallMsgManager().GetClassByCallIDCallPhone(conn, CUShort(9), "13900000003")
            Assert.Equal(EnumTaxiCallAckResult.用户取消订单, tcm.isAcked)
            Dim daf As New ClassTaxiDriverAckInfo With {.ackDriverPhone = "", .ackTid = "", .ackVno = "", .callId = 9, .companyID = "C1", .createDate = callDate, .callPhoneNum = "13900000003", .callSrc = EnumAccessDeviceType.中科软安卓客户端, .ackLat = 0, .ackLng = 0}
            Assert.Equal(1, New ClassTaxiDriverAckInfoManager().Insert(conn, daf))
        End Using
        ' The row is read on a new connection after the first was disposed, so the insert was
        ' stored and not left pending on the closed connection.
        Assert.Equal("C1", Scalar(dbStr, "SELECT companyID FROM TaxiDriverAckInfo WHERE callId = 9 AND callPhoneNum = '13900000003'"))
    End Sub

    <Fact>
    Public Sub TaxiRunningInfoInsertThenRatingUpdate()
        Dim manager As New ClassTaxiRunningInfoManager
        Dim created As DateTime = callDate.AddMinutes(20)
        ' 3000000000 is above Int32.MaxValue (2147483647), so the unsigned ID must be stored and
        ' compared without a signed overflow.
        Dim trip As New ClassTaxiRunningInfo With {.beginDate = callDate.AddMinutes(5), .endDate = created, .createDate = created, .startAddr = "中山路1号", .endAddr = "南京站",
            .vehicleNo = "苏A12345", .terminalID = "13800000001", .yingYunZheng = "C1", .zhiGeZheng = "13900000001", .startLat = 32.04D, .startLng = 118.78D, .endLat = 32.09D, .endLng = 118.8D,
            .countDistance = 6.5D, .tradeFei = 21.5D, .tradeType = CType(1, EnumTaxiPayMode), .dianZhaoID = 7, .yingYunID = 3000000000UI}
        Assert.Equal(1, manager.Insert(dbStr, trip))

        ' As 用户评价 passes them: the call's date to a minute after its end, the vehicle's serial.
        Assert.Equal(1, manager.Update(dbStr, 7UI, "13900000001", callDate, created.AddMinutes(1), "C1", 3000000000UI, CType(2, EnumPingJiaQi)))
        ' Another phone with the same window matches no trip.
        Assert.Equal(0, manager.Update(dbStr, 7UI, "13900000009", callDate, created.AddMinutes(1), "C1", 3000000000UI, CType(2, EnumPingJiaQi)))
        ' A window starting two minutes after the end encloses none of the trip's times, so
        ' nothing is rated.
        Assert.Equal(0, manager.Update(dbStr, 7UI, "13900000001", created.AddMinutes(2), created.AddMinutes(3), "C1", 3000000000UI, CType(2, EnumPingJiaQi)))
        ' The rating written is the 2 given by the update that matched.
        Assert.Equal(2, CInt(Scalar(dbStr, "SELECT pingJia FROM TaxiRunningInfo WHERE dianZhaoID = 7")))
    End Sub

    <Fact>
    Public Sub HistoryRoadInsertIsFoundByRoadNameTidAndPlate()
        Dim manager As New ClassHistoryRoadInfoManager
        ' Before any insert the lookup returns Nothing, not an empty object.
        Assert.Null(manager.GetClassByRoadNameTidVehicleno(dbStr, "7", "13900000001", "苏A12345"))

        ' The 16 bytes 0, 7, …, 105 check that the binary track column round-trips byte for byte.
        Dim points As Byte() = Enumerable.Range(0, 16).Select(Function(i) CByte(i * 7)).ToArray()
        Dim road As New ClassHistoryRoadInfo With {.createDate = callDate.AddMinutes(20), .startDate = callDate.AddMinutes(5), .endDate = callDate.AddMinutes(20), .departure = "中山路1号", .destination = "南京站",
            .distance = 6.5, .duration = 900, .roadName = "7", .roadPoints = points, .terminalid = "13900000001", .vehicleno = "苏A12345", .details = "21.5", .send_Company = "C1"}
        Assert.Equal(1, manager.Insert(dbStr, road))

        Dim back As ClassHistoryRoadInfo = manager.GetClassByRoadNameTidVehicleno(dbStr, "7", "13900000001", "苏A12345")
        Assert.Equal(points, back.roadPoints)
        Assert.Equal(900, back.duration)
        Assert.Equal(6.5, back.distance)
        Assert.Equal(callDate.AddMinutes(5), back.startDate)
        Assert.Equal("南京站", back.destination)
        ' A different plate with the same road name and terminal finds nothing, so all three keys
        ' take part in the match.
        Assert.Null(manager.GetClassByRoadNameTidVehicleno(dbStr, "7", "13900000001", "苏A99999"))
    End Sub

    Private Sub InsertCompany(ByVal companyID As String, ByVal name As String, ByVal addr As String, ByVal servicePhone As String, ByVal isSendSms As Boolean)
        Exec(dbStr, "INSERT INTO TaxiCompanyInfo (companyID, companyName, addr, servicePhone, isSendSms) VALUES (@p0, @p1, @p2, @p3, @p4)", companyID, name, addr, servicePhone, isSendSms)
    End Sub

    <Fact>
    Public Sub INitZipCodeRaisesDBInitOkWithManagersThatFindTheRows()
        InsertCompany("C1", "鼓楼出租", "南京市鼓楼区", "025-1", True)
        InsertCompany("C2", "苏州出租", "苏州市", "0512-1", False)
        ' Two districts belong to 南京市 and one to 苏州市, so district matching and the city fallback
        ' are both exercised.
        Exec(dbStr, "INSERT INTO ZipCode (regionName, cityName) VALUES (@p0, @p1)", "鼓楼区", "南京市")
        Exec(dbStr, "INSERT INTO ZipCode (regionName, cityName) VALUES (@p0, @p1)", "玄武区", "南京市")
        Exec(dbStr, "INSERT INTO ZipCode (regionName, cityName) VALUES (@p0, @p1)", "姑苏区", "苏州市")

        Dim vm As New ClassTaxiVoiceManager(False)
        Dim raised As Integer = 0
        Dim zip As ClassZipCodeManager = Nothing
        Dim companies As ClassTaxiCompanyInfoManager = Nothing
        ' The handler counts raises and keeps the managers passed, so the test can check them
        ' after INitZipCode returns.
        AddHandler vm.DBInitOk, Sub(sender As Object, z As ClassZipCodeManager, t As ClassTaxiCompanyInfoManager)
                                    raised += 1
                                    zip = z
                                    companies = t
                                End Sub
        vm.INitZipCode(dbStr)

        ' The count is checked right after the call with no waiting, so DBInitOk is raised before
        ' INitZipCode returns.
        Assert.Equal(1, raised)
        Assert.Same(vm.GetZipCodeManager(), zip)
        ' A full address resolves to the district named in it.
        Assert.Equal("鼓楼区", zip.GetServerZipCode("江苏省南京市鼓楼区中山路1号").regionName)
        Assert.Equal("玄武区", zip.GetServerZipCode("南京市玄武区北京东路").regionName)
        ' No district named: the city gives the first of its districts.
        Assert.Equal("姑苏区", zip.GetServerZipCode("江苏省苏州市观前街").regionName)
        ' A city with no rows in ZipCode gives Nothing.
        Assert.Null(zip.GetServerZipCode("上海市黄浦区"))
        ' Province and city are dropped, leaving the address from the district on.
        Assert.Equal("鼓楼区中山路1号", zip.CompactAddrXian("江苏省南京市鼓楼区中山路1号"))

        Assert.Equal(2, companies.GetCompanyInfoList().Count)
        Assert.True(companies.GetCompanyInfoByCompanyID("C1").isSendSms)
        Assert.Equal("0512-1", companies.GetCompanyInfoByCompanyID("C2").servicePhone)
        ' An unknown company ID gives Nothing.
        Assert.Null(companies.GetCompanyInfoByCompanyID("C3"))
    End Sub

    <Fact>
    Public Sub CompanyByIdAndRegisteredDriversAreReadFromTheDatabase()
        ' 语音呼叫 looks the company up in the database; the host fills the drivers for the apps' server.
        InsertCompany("C2", "苏州出租", "苏州市", "0512-1", False)
        Exec(dbStr, "INSERT INTO TaxiCallUserinfo (phone, companyID, reviewStatus) VALUES (@p0, @p1, @p2)", "13800000001", "C2", CInt(EnumReviewStatus.审核通过))

        Dim companies As New ClassTaxiCompanyInfoManager
        ' Here the company is read from the database on each call, given the connection string.
        Assert.Equal("苏州出租", companies.GetClassByCompanyID(dbStr, "C2").companyName)
        Assert.Null(companies.GetClassByCompanyID(dbStr, "C3"))

        Dim users As New ClassTaxiCallUserinfoManager
        ' The driver lookups below take no connection string; they answer from what Init read, so
        ' Init must run first.
        users.Init(dbStr)
        Assert.Equal("C2", users.GetDriverInfoByPhone("13800000001").companyID)
        Assert.Equal(EnumReviewStatus.审核通过, users.GetDriverInfoByPhone("13800000001").reviewStatus)
        Assert.Null(users.GetDriverInfoByPhone("13800000002"))
    End Sub

    <Fact>
    Public Sub TripEndLookupsVehicleTrackAndFares()
        ' What 通知司机订单结束并提示付款 reads: the vehicle by plate, its track, its terminal's fares.
        Exec(dbStr, "INSERT INTO VehicleInfo (Vsn, VehicleNO, TId, OwnerMobileTelephone) VALUES (@p0, @p1, @p2, @p3)", 42, "苏A12345", "013800000001", "13800000001")
        Exec(dbStr, "INSERT INTO TaxiFeeSet (TId, nightStartTime, nightEndTime, nightPrice, nightStartPrice, dayPrice, dayStartPrice, startDistance) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7)", "013800000001", "2300", "0500", 3.1D, 11D, 2.4D, 9D, 3D)
        For i As Integer = 0 To 3
            ' The four fixes lie at +10, +7, +4 and +1 minutes. Longitude grows with i, so later
            ' rows are earlier in time.
            Exec(dbStr, "INSERT INTO PlanetData (Vsn, MyTerminalID, MyRecDate, MyRecLongtitude, MyRecLatitude, MyRecSpeed, MyRecAngel, IsValideGpsInfo) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7)",
                 42, "013800000001", callDate.AddMinutes(10 - 3 * i), 118.78 + i / 100.0, 32.04, 30, 90, CInt(EnumIsValideGps.高精度))
        Next

        Dim vehicles As New ClassVehicleInfoManager
        Dim vi As ClassVehicleInfo = vehicles.GetVehicleInfoByVno("苏A12345", dbStr, True, False, -1)
        Assert.Equal(42, vi.Vsn)
        Assert.Equal("13800000001", vehicles.GetVehicleInfoByTid("013800000001", dbStr, True, False, -1).OwnerMobileTelephone)
        Assert.Null(vehicles.GetVehicleInfoByTid("019999999999", dbStr, True, False, -1))

        ' From 09:30:15 to 09:40:15 holds the fixes at 09:31:15, 09:34:15, 09:37:15 and 09:40:15 (in time order); 09:36 to 09:41 holds two.
        Dim track As List(Of ClassSendMsg) = New ClassPlanetDataManager().GetPlanetDataByVehicleSn(vi.Vsn, dbStr, callDate, callDate.AddMinutes(10), "", False, True, False)
        Assert.Equal(4, track.Count)
        ' In time order the first fix is i = 3 at +1 minute, with longitude 118.78 + 0.03 =
        ' 118.81. Rounding to two places removes the floating error of i / 100.
        Assert.Equal(New Double() {118.81, 118.8, 118.79, 118.78}, track.Select(Function(sm) Math.Round(sm.MyRecLongtitude, 2)).ToArray())
        Assert.Equal(EnumIsValideGps.高精度, track(0).IsValideGpsInfo)
        ' A window of +6 to +11 minutes encloses the fixes at +7 and +10.
        Assert.Equal(2, New ClassPlanetDataManager().GetPlanetDataByVehicleSn(vi.Vsn, dbStr, callDate.AddMinutes(6), callDate.AddMinutes(11), "", False, True, False).Count)

        ' The vehicle row's TId links it to its fare row. ToTaxiFeeSet turns the manager's result
        ' into the fare object read below.
        Dim fees As ClassTaxiFeeSet = New ClassTaxiFeeSetManager().GetClassByTid(dbStr, vi.TId).ToTaxiFeeSet()
        Assert.Equal("2300", fees.nightStartTime)
        Assert.Equal(2.4D, fees.dayPrice)
        Assert.Equal(3D, fees.startDistance)
        ' A terminal with no fare row gives Nothing, which is why ToTaxiFeeSet is not called on
        ' it.
        Assert.Null(New ClassTaxiFeeSetManager().GetClassByTid(dbStr, "019999999999"))
    End Sub

    <Fact>
    Public Sub ManagersLogAndGoOnWhenTheDatabaseIsUnreachable()
        ' FreePort releases its port, so nothing listens there. Connect Timeout=3 bounds each
        ' attempt at 3 seconds.
        Dim deadDb As String = String.Format("Data Source=127.0.0.1,{0};Initial Catalog=taxi;User ID=sa;Password=sa;Connect Timeout=3", FreePort())

        ' The voice server still starts: DBInitOk comes, with managers that find nothing.
        Dim vm As New ClassTaxiVoiceManager(False)
        Dim companies As ClassTaxiCompanyInfoManager = Nothing
        AddHandler vm.DBInitOk, Sub(sender As Object, z As ClassZipCodeManager, t As ClassTaxiCompanyInfoManager) companies = t
        ' No exception escapes. DBInitOk is still raised, with managers that hold no rows.
        vm.INitZipCode(deadDb)
        Assert.Empty(companies.GetCompanyInfoList())
        Assert.Null(vm.GetZipCodeManager().GetServerZipCode("江苏省南京市鼓楼区中山路1号"))
        ' With no database every call below returns its empty result: 0 rows, Nothing, or an empty
        ' list.
        Assert.Equal(0, New ClassTaxiCallMsgManager().Update(deadDb, 7, 11, "x"))
        Assert.Null(New ClassVehicleInfoManager().GetVehicleInfoByTid("013800000001", deadDb, True, False, -1))
        Assert.Empty(New ClassPlanetDataManager().GetPlanetDataByVehicleSn(42UI, deadDb, callDate, callDate.AddMinutes(10), "", False, True, False))
    End Sub
End Class

Imports WindowsControlLibrary.Voice
Imports WindowsControlLibrary.AndroidUdpClient.Packets
Imports Newtonsoft.Json
Imports System.Web
Imports System.Text

Namespace AndroidUdpClient
''' <summary>
''' Receives framed UDP packets from mobile taxi clients and dispatches each one by its command byte
''' to the position, multimedia, login, call, order and forwarding handlers. Reply frames are built
''' here and handed to the host through the NeedSendToTerminal event. Frames sent through
''' SendCommandToTer are also kept per terminal in sendCmdList. After each handled packet from a
''' terminal, one of that terminal's kept frames is sent again. Kept frames leave the table only
''' through RemoveCmdBySerialNo or when ReadCmdHash replaces the table. Call state is kept in
''' companyManager, keyed by company and call index.
''' </summary>
Public Class ClassAndroidUdpClient

    ''' <summary>
    ''' Receives one new running record for each finished order. A passenger's rating is later
    ''' written into that record through Update.
    ''' </summary>
    Private taxiRunningInfoManager As New ClassTaxiRunningInfoManager
    ''' <summary>
    ''' Looked up by the vehicle's terminal id when an order ends. If no fee set is found, the fare
    ''' stays 0.
    ''' </summary>
    Private taxiFeeSetManager As New ClassTaxiFeeSetManager
    ''' <summary>
    ''' Supplies the track points between an order's start and end times. These points give both the
    ''' fare distance and the stored history route.
    ''' </summary>
    Private planetManager As New ClassPlanetDataManager
    ''' <summary>
    ''' Checked before a history route is written, so that a route already stored for the same call
    ''' index, caller and vehicle number is not written twice.
    ''' </summary>
    Private historyRoadInfoManager As New ClassHistoryRoadInfoManager
    ''' <summary>
    ''' Two-byte frame start marker. The same array is given to the packet batcher and copied to the
    ''' front of every frame that Escape builds, so incoming and outgoing frames share it.
    ''' </summary>
    Private headBytes() As Byte = {&H7D, &H7D}
    ''' <summary>
    ''' Two-byte frame end marker, used in the same way as headBytes. Escape writes it as the last
    ''' two bytes of each outgoing frame.
    ''' </summary>
    Private endBytes() As Byte = {&H7E, &H7E}
    ''' <summary>
    ''' Maps a terminal id to its vehicle record, which gives the vehicle number shown to the
    ''' caller. It also maps a vehicle number back to its record, which gives the vehicle serial and
    ''' terminal id.
    ''' </summary>
    Private vehicleInfoManager As New ClassVehicleInfoManager
    ''' <summary>
    ''' Reassembles frames from the raw datagrams passed to BatchRec. Complete frames arrive in
    ''' packetManager_RecEntirePacket and rejected ones arrive in packetManager_RecEntirePacketLog.
    ''' </summary>
    Private WithEvents packetManager As New ClassBatchEntirePacket(headBytes, endBytes)
    ''' <summary>
    ''' File in the application directory that SaveCmdHash writes and ReadCmdHash reads back as the
    ''' pending-command table.
    ''' </summary>
    Private cmdHashFile As String = My.Application.Info.DirectoryPath & "\udpCmd.mem"
    ''' <summary>
    ''' When the constructor sets this, every handled packet is logged after dispatch, in both ASCII
    ''' and hex.
    ''' </summary>
    Private writeLog As Boolean
    ''' <summary>
    ''' Blocked caller numbers, keyed by tel. A call request whose caller terminal id is a key here
    ''' is refused. The table is wrapped with Hashtable.Synchronized, so single reads and writes are
    ''' serialized.
    ''' </summary>
    Private blackPhoneHash As Hashtable = Hashtable.Synchronized(New Hashtable)
    Private zipCodeManager As New ClassZipCodeManager
    ''' <summary>
    ''' Resolves the company id sent in a call request. A miss ends the call as having no local
    ''' service.
    ''' </summary>
    Private taxiCompanyInfoManager As New WindowsControlLibrary.Voice.ClassTaxiCompanyInfoManager
    Private taxiCallMsgManager As New ClassTaxiCallMsgManager
    ''' <summary>
    ''' Resolves a terminal id to its registered driver record. That record gives the company, and
    ''' the review status used to choose which drivers receive a call.
    ''' </summary>
    Private taxiCallUserManager As New WindowsControlLibrary.Voice.ClassTaxiCallUserinfoManager
    ''' <summary>
    ''' Database connection string passed to every manager query and insert made from this class.
    ''' </summary>
    Private _databaseStr As String = ""

    ''' <summary>
    ''' Replaces the blocked-number table with clones of the given entries, and Nothing leaves the
    ''' current table unchanged. Clear runs first. A duplicate tel makes Hashtable.Add throw, which
    ''' leaves only the entries added before it, and the exception reaches the caller.
    ''' </summary>
    Public Sub SetBlackPhoneList(ByVal bpl As List(Of ClassTaxiCallPhoneBlack))
        If Not bpl Is Nothing Then
            blackPhoneHash.Clear()
            For Each backPhone As ClassTaxiCallPhoneBlack In bpl
                blackPhoneHash.Add(backPhone.tel, backPhone.Clone)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Swaps in shared manager instances for the ones created by the field initializers. Later
    ''' company and driver lookups use the instances given here.
    ''' </summary>
    Public Sub SetZipCodeManager(ByVal _zipCodeManager As ClassZipCodeManager, ByVal _taxiCompanyInfoManager As ClassTaxiCompanyInfoManager, ByVal _taxiCallUserManager As ClassTaxiCallUserinfoManager)
        zipCodeManager = _zipCodeManager
        taxiCompanyInfoManager = _taxiCompanyInfoManager
        taxiCallUserManager = _taxiCallUserManager
    End Sub
    ''' <summary>
    ''' writeFile turns on per-packet logging, and dbStr is used for all database work done from
    ''' this class.
    ''' </summary>
    Public Sub New(ByVal writeFile As Boolean, ByVal dbStr As String)
        writeLog = writeFile
        _databaseStr = dbStr
    End Sub
    ''' <summary>
    ''' Counter behind GetSerialNo. It holds the last serial handed out.
    ''' </summary>
    Private _serialNo As Integer = 0
    ''' <summary>
    ''' Returns the next outgoing frame serial. The counter goes up by one per call until it passes
    ''' 65530, and the following call resets it to 0. Starting from 65530, two calls return 65531
    ''' and then 0, so the values stay inside the UInt16 range. Escape takes one serial for each
    ''' frame.
    ''' </summary>
    Public Function GetSerialNo() As UInt16
        If _serialNo > 65530 Then
            _serialNo = 0
        Else
            System.Threading.Interlocked.Add(_serialNo, 1)
        End If

        Return CType(_serialNo, UInt16)
    End Function
    ''' <summary>
    ''' Entry point for raw datagrams: the bytes and the UDP state object go to the batcher.
    ''' packetManager_RecEntirePacket casts its sender to this state object and reads the remote
    ''' address from it.
    ''' </summary>
    Public Sub BatchRec(ByVal recBytes As Byte(), ByVal ar As UdpClientStateObject)
        Try
            packetManager.BatchEntirePacket(recBytes, ar)
        Catch ex As Exception
            ' The datagram is logged in hex so that a frame that breaks the batcher can be
            ' inspected. The exception does not reach the caller.
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "BatchRec:" & BitConverter.ToString(recBytes))
        End Try

    End Sub

    ''' <summary>
    ''' Raised for a 数据转发 packet. It carries the target id, the inner payload, and the whole body,
    ''' so that SendTransData can forward the body unchanged.
    ''' </summary>
    Public Event RecDataTrans(ByVal sender As Object, ByVal dataTransType As EnumDataTransType, ByVal dstObj As String, ByVal transData() As Byte, ByVal transEntireData() As Byte, ByVal deviceType As EnumAccessDeviceType, ByVal userType As EnumClientUserType)
    ''' <summary>
    ''' Raised for packets that carry the serial of an earlier server frame: group audio and video
    ''' start and end, port notice, terminal ack and the test commands. ackSerialNo is the serial
    ''' being acknowledged.
    ''' </summary>
    Public Event RecClientAck(ByVal sender As Object, ByVal cmd As EnumAndroidUdpCmd, ByVal ackSerialNo As UInt16, ByVal recAUB As ClassAndroidUdpBasic)
    ''' <summary>
    ''' pos is the decoded position block of the upload, and multiFlag carries the media path read
    ''' after it.
    ''' </summary>
    Public Event RecMultimedia(ByVal sender As Object, ByVal pos As ClassSendMsg, ByVal multiFlag As String, ByVal mt As EnumMultiMediaType, ByVal recAUB As ClassAndroidUdpBasic)
    ''' <summary>
    ''' Same as RecMultimedia, with the group flag that follows the media path added.
    ''' </summary>
    Public Event RecMultimediaGroup(ByVal sender As Object, ByVal pos As ClassSendMsg, ByVal multiFlag As String, ByVal mt As EnumMultiMediaType, ByVal groupStr As String, ByVal recAUB As ClassAndroidUdpBasic)
    ''' <summary>
    ''' Same layout as RecMultimediaGroup, but groupStr holds the user flag.
    ''' </summary>
    Public Event RecMultimediaUser(ByVal sender As Object, ByVal pos As ClassSendMsg, ByVal multiFlag As String, ByVal mt As EnumMultiMediaType, ByVal groupStr As String, ByVal recAUB As ClassAndroidUdpBasic)
    Public Event RecPosition(ByVal sender As Object, ByVal pos As ClassSendMsg, ByVal recAUB As ClassAndroidUdpBasic)
    ''' <summary>
    ''' userFlag is the length-prefixed string read after the position block.
    ''' </summary>
    Public Event RecPositionToUser(ByVal sender As Object, ByVal pos As ClassSendMsg, ByVal recAUB As ClassAndroidUdpBasic, ByVal userFlag As String)
    Public Event RecPositionToGroup(ByVal sender As Object, ByVal pos As ClassSendMsg, ByVal recAUB As ClassAndroidUdpBasic, ByVal groupFlag As String)
    ''' <summary>
    ''' result gives the outcome of a call request. callIndex is the new call index on success, -2
    ''' when the caller is blocked, or the 当地无服务 state value when no company is found.
    ''' </summary>
    Public Event RecTaxiCallMsg(ByVal sender As Object, ByVal pos As ClassSendMsg, ByVal callMsg As ClassTaxiCallMsg, ByVal callInfoBytes() As Byte, ByVal result As EnumTaxiCallAckResult, ByVal callIndex As Integer, ByVal deviceType As EnumAccessDeviceType)
    ''' <summary>
    ''' Raised by the grab handler. auccm is Nothing and ackVno is empty when the driver or the
    ''' company is not found.
    ''' </summary>
    Public Event RecDriverAckOrder(ByVal sender As Object, ByVal pos As ClassSendMsg, ByVal callIndex As UInt16, ByVal result As EnumTaxiCallAckResult, ByVal ackVno As String, ByVal auccm As ClassAndroidUdpClientCallMsg, ByVal deviceType As EnumAccessDeviceType)
    ''' <summary>
    ''' Raised for every driver-cancel outcome. auucm is Nothing and companyId is empty when the
    ''' driver is unknown.
    ''' </summary>
    Public Event RecDriverCancelOrder(ByVal sender As Object, ByVal callIndex As UInt16, ByVal cancelReason As EnumCancelReason, ByVal companyId As String, ByVal auucm As ClassAndroidUdpClientCallMsg, ByVal result As EnumTaxiCallAckResult, ByVal deviceType As EnumAccessDeviceType)
    Public Event RecPassengerCancelOrder(ByVal sender As Object, ByVal callIndex As UInt16, ByVal cancelReason As EnumCancelReason, ByVal companyId As String, ByVal auucm As ClassAndroidUdpClientCallMsg, ByVal result As EnumTaxiCallAckResult, ByVal deviceType As EnumAccessDeviceType)
    ''' <summary>
    ''' Pending outgoing frames. Each terminal id maps to a synchronized Hashtable of send serial to
    ''' frame bytes. SendCommandToTer fills it, the code after dispatch reads it to resend one
    ''' frame, and RemoveCmdBySerialNo trims it.
    ''' </summary>
    Private sendCmdList As Hashtable = Hashtable.Synchronized(New Hashtable)
    ''' <summary>
    ''' Login records per terminal id, holding the last address seen. SendCommandToTer sends at once
    ''' only to terminals found here, using the stored IP and port.
    ''' </summary>
    Private tm As New ClassTerminalLoginInfoManager
    ''' <summary>
    ''' Holds per-company call state: call index allocation, the call table, driver positions, and
    ''' start and end times. It raises NeedSendTimeOutEvent for calls that nobody answers.
    ''' </summary>
    Public WithEvents companyManager As New ClassAndroidUdpCompanyManager

    ''' <summary>
    ''' Persists company call state through companyManager. It pairs with ReadCompanyHash.
    ''' </summary>
    Public Sub SaveCompanyHash()
        companyManager.SaveHash()
    End Sub
    ''' <summary>
    ''' Restores company call state through companyManager.
    ''' </summary>
    Public Sub ReadCompanyHash()
        companyManager.ReadHash()
    End Sub

    ''' <summary>
    ''' In every raise in this class, sender and sendBytes are the same frame array, and ip and port
    ''' give the destination.
    ''' </summary>
    Public Event NeedSendToTerminal(ByVal sender As Object, ByVal ip As String, ByVal port As Integer, ByVal sendBytes() As Byte)

    ''' <summary>
    ''' Builds a text list. The first line is 共计: followed by the terminal count, and then there is
    ''' one line per logged-in terminal id, each ending in a comma.
    ''' </summary>
    Public Function GetLoginTerminalList() As String
        Dim resultlist As New StringBuilder
        resultlist.AppendLine("共计:" & tm.GetTerminalCount())
        For Each terminal As ClassTerminalLoginInfo In tm.GetTerminalList
            resultlist.AppendLine(String.Format("{0},", terminal.terminalID))
        Next

        Return resultlist.ToString
    End Function
    ''' <summary>
    ''' Decodes the fixed 24-byte position block starting at i and moves i past it. The fields are:
    ''' 7-byte BCD time, 4-byte BCD longitude, 4-byte BCD latitude, 2-byte speed, 2-byte altitude,
    ''' GPS validity, 2-byte angle, load state and voltage. Many commands begin with this block and
    ''' read their own fields from the i it leaves.
    ''' </summary>
    Public Function BatchPosition(ByRef i As Integer, ByVal tidIMEI As String, ByVal entirePacket() As Byte, ByVal ip As String, ByVal port As Integer) As ClassSendMsg
        Dim recPacket As New ClassSendMsg
        recPacket.MyTerminalID = tidIMEI
        ' SystemTime records when the server decoded the packet, while MyRecDate is the device's
        ' own time.
        recPacket.SystemTime = Now
        With recPacket
            .MyRecDate = ModulePacket.GetDateFromBCDStr(entirePacket, i)
            i += 7
            ' BCD digits are scaled by 100000, so the digits 11814200 become 118.142 degrees.
            .MyRecLongtitude = CDbl(GetBCDStr(entirePacket, 4, i)) / 100000

            i += 4
            .MyRecLatitude = CDbl(GetBCDStr(entirePacket, 4, i)) / 100000
            i += 4
            ' Speed and altitude are sent in tenths. BCD 0603 gives 60.3, and the conversion
            ' rounds it to 60.
            .MyRecSpeed = CByte(CDbl(GetBCDStr(entirePacket, 2, i)) / 10)
            i += 2
            .altitude = CUShort(CDbl(GetBCDStr(entirePacket, 2, i)) / 10)
            i += 2
            ' The byte is cast without a range check, so any value becomes an EnumIsValideGps.
            .IsValideGpsInfo = CType(entirePacket(i), EnumIsValideGps)

            i += 1
            ' The two bytes are reinterpreted as a signed value. A value with the high bit set
            ' counts as negative and is stored as 0.
            Dim tmpAngle As Int16 = CType(GetShortFromByteArray(entirePacket, i), Int16)
            If tmpAngle < 0 Then
                .MyRecAngel = 0
            Else
                .MyRecAngel = tmpAngle
            End If

            i += 2

            .IsLoadOn = CType(entirePacket(i), EnumLoadOnState)
            .MyRemoteHostIP = ip
            .MyRemotePort = port
            i += 1
            ' Voltage is one byte in hundredths of a volt, so 250 gives 2.5.
            .voltage = entirePacket(i) / 100
            i += 1
            ' Every decoded position gets sequence "0" and the interval-position protocol number,
            ' whatever command carried it.
            .MySendInfoSeq = CType(0, String)
            .MyProtocolNo = AckInfo.RecIntervalPosition
        End With

        ' Keeps the login record's IP and port current. SendCommandToTer later reads them through
        ' tm.IsContainsTerminal to reach this terminal.
        tm.UpDateVehicle(tidIMEI, ip, port, Nothing, recPacket.IsValideGpsInfo, EnumTerminalLoginMode.终端鉴权登录, CType(recPacket.MyRecLongtitude, String), CType(recPacket.MyRecLatitude, Double), 0)

        Return recPacket
    End Function

    ''' <summary>
    ''' Parses the common header and dispatches on the command byte. From offset 2, after the head
    ''' marker, the header holds: serial (2 bytes), command (1), user type (1), device type (1), tid
    ''' length (1), the ASCII tid, and a 2-byte body length. With a 7-character tid the body starts
    ''' at 2+2+1+1+1+1+7+2 = 17. Cases without their own Try fall to the outer catch, which logs the
    ''' packet in hex.
    ''' </summary>
    Private Sub packetManager_RecEntirePacket(ByVal sender As Object, ByVal entirePacket() As Byte) Handles packetManager.RecEntirePacket
        Try
            Dim ua As UdpClientStateObject = CType(sender, UdpClientStateObject)
            Dim ip As String = ua.RemoteIp
            Dim port As Integer = ua.RemotePort
            Dim i As Integer = 2
            Dim serialNO As UInt16 = GetShortFromByteArray(entirePacket, i)
            i += 2
            ' Command values that match no Case fall through to the resend and logging after the
            ' Select.
            Dim cmd As EnumAndroidUdpCmd = CType(entirePacket(i), EnumAndroidUdpCmd)
            i += 1
            Dim callType As EnumClientUserType = CType(entirePacket(i), EnumClientUserType)
            i += 1
            Dim deviceType As EnumAccessDeviceType = CType(entirePacket(i), EnumAccessDeviceType)
            i += 1
            Dim tidLen As Byte = entirePacket(i)
            i += 1
            ' tidLen is a single byte, so a tid is at most 255 ASCII characters.
            Dim tidImei As String = ASCIIEncoding.ASCII.GetString(entirePacket, i, tidLen)
            i += tidLen
            Dim ackLen As UInt16 = GetShortFromByteArray(entirePacket, i)
            i += 2
            Dim serialNOBytes() As Byte = ConvertShortToArray(serialNO)
            ' Snapshot of the header and sender address that goes to listeners with the events.
            ' Listeners can reply or match the serial without parsing the packet again.
            Dim tmpClass As New ClassAndroidUdpBasic
            With tmpClass
                .cmd = cmd
                .cuserType = callType
                .deviceType = deviceType
                .ip = ip
                .port = port
                .recBytes = entirePacket
                .serialNo = serialNO
                .tidImei = tidImei
            End With

            Select Case CType(cmd, EnumAndroidUdpCmd)
                Case EnumAndroidUdpCmd.终端上传定位信息
                    Dim recPacket As ClassSendMsg = BatchPosition(i, tidImei, entirePacket, ip, port)
                    ' Raised before the registration lookup, so listeners see every position
                    ' whether or not the sender is registered.
                    RaiseEvent RecPosition(sender, recPacket, tmpClass)
                    '上传定位信息，00 01 05 01 EA 05 00 00 00 00 10 37 44 59 39 30 39 30 00 62 7E 9F C8 00 13 3D BC 00 00 39 00 00 00 00 00 00 00 01 EC A6 
                    Select Case CType(deviceType, EnumAccessDeviceType)
                        ' Only these two device types are matched against registered drivers. The
                        ' lookup uses the terminal id as the phone number.
                        Case EnumAccessDeviceType.中科软安卓客户端, EnumAccessDeviceType.中科软IOS客户端
                            '查询是否是企业信息
                            Dim tmpUserInfo As ClassTaxiCallUserinfo = taxiCallUserManager.GetDriverInfoByPhone(tidImei)
                            If Not tmpUserInfo Is Nothing Then
                                Dim tmpACUM As ClassAndroidUdpCompany = companyManager.GetAndroidUdpComany(tmpUserInfo.companyID)
                                ' Keeps the company's driver position list current.
                                ' GetSmListByDistance searches this list when a call comes in.
                                tmpACUM.DriversPositionUpdate(recPacket)
                                My.Application.Log.WriteEntry(String.Format("{0},tid:{1}上传数据，找到对应的注册信息{2}", deviceType, tidImei, tmpUserInfo.companyID))
                            Else
                                My.Application.Log.WriteEntry(String.Format("{0},tid:{1}上传数据，但无对应注册信息", deviceType, tidImei))
                            End If
                        Case Else

                            My.Application.Log.WriteEntry(String.Format("{0},tid:{1}上传数据，没有处理", deviceType, tidImei))
                    End Select
                    ' Every position upload gets a success ack, whether or not the sender is
                    ' registered.
                    SendCommandAckToTer(CType(EnumAndroidUdpCmd.定位信息上传应答, EnumAndroidUdpCmd), ip, port, tidImei, deviceType, callType, EnumTaxiCallAckResult.已应答_成功确认, serialNO)

                Case EnumAndroidUdpCmd.上传定位信息到分组
                    '上传定位信息到分组 , 00 03 08 01 EA 0E 4E 00 00 00 10 37 44 59 39 30 39 30 00 1E 7A 41 1E 15 04 62 4E 34 00 00 5A 00 00 00 00 00 00 00 01 EC B2 07 44 61 6F 54 69 6E 67  , dbdb7e 7e , BYTE校验, 00 0010 分组标志（分组编号或者字符串），字符串的话, 长度+内容，直到结束之前, 
                    Dim recPacket As ClassSendMsg = BatchPosition(i, tidImei, entirePacket, ip, port)
                    ' The ack goes out before the group flag is read. A malformed flag therefore
                    ' still leaves the terminal acknowledged, but no event is raised.
                    SendCommandAckToTer(EnumAndroidUdpCmd.定位信息上传应答, ip, port, tidImei, deviceType, callType, EnumTaxiCallAckResult.已应答_成功确认, serialNO)

                    ' The group flag is a one-byte length followed by that many bytes, placed
                    ' after the position block.
                    Dim groupFlagLen As Byte = entirePacket(i)
                    i += 1
                    Dim groupFlag As String = GetStringFromByteArray(entirePacket, CInt(groupFlagLen), i)
                    RaiseEvent RecPositionToGroup(sender, recPacket, tmpClass, groupFlag)

                Case EnumAndroidUdpCmd.上传定位信息到用户
                    '上传定位信息到用户，00 02 09 01 EA 0F 45 00 00 00 10 37 44 59 39 30 39 30 00 6E 7A 18 F7 D2 04 5F FC AA 00 00 7B 00 00 00 00 00 00 00 01 EC B3 05 63 69 6E 67 71, dbdb7e7e , BYTE校验, 00 0010 分组标志（分组编号或者字符串），字符串的话, 长度+内容，直到结束之前, 
                    Dim recPacket As ClassSendMsg = BatchPosition(i, tidImei, entirePacket, ip, port)
                    Dim groupFlagLen As Byte = entirePacket(i)
                    i += 1
                    Dim groupFlag As String = GetStringFromByteArray(entirePacket, CInt(groupFlagLen), i)
                    RaiseEvent RecPositionToUser(sender, recPacket, tmpClass, groupFlag)
                    ' Unlike the group case, the ack here is sent after the event, so a malformed
                    ' user flag produces no ack.
                    SendCommandAckToTer(EnumAndroidUdpCmd.定位信息上传应答, ip, port, tidImei, deviceType, callType, EnumTaxiCallAckResult.已应答_成功确认, serialNO)

                Case EnumAndroidUdpCmd.上传多媒体信息
                    '上传多媒体信息 , 00 04 0A 01 EA 10 47 00 00 00 10 37 44 59 39 30 39 30 00 0B 7A 42 5D 7B 04 34 56 6C 00 00 08 00 00 00 00 00 00 00 01 ED 30 00 05 31 35 31 35 31 35, ffd8e07e dbdb7e7e , 00 00 04 34 56 78 32, 最后的5字节为pttid, BYTE校验, 00 0010 多媒体标志
                    Dim recPacket2 As ClassSendMsg = BatchPosition(i, tidImei, entirePacket, ip, port)
                    ' After the position block come a media type byte and then a media path with a
                    ' one-byte length. This plain upload raises RecMultimedia and sends no reply.
                    Dim mediaType As EnumMultiMediaType = CType(entirePacket(i), EnumMultiMediaType)
                    i += 1
                    Dim mediaPathLen As Byte = entirePacket(i)
                    i += 1
                    Dim mediaPath As String = GetStringFromByteArray(entirePacket, CInt(mediaPathLen), i)
                    RaiseEvent RecMultimedia(Me, recPacket2, mediaPath, mediaType, tmpClass)

                Case EnumAndroidUdpCmd.上传多媒体信息到分组
                    '上传多媒体信息到分组 , 00 06 0C 01 EA 0A 4D 00 00 00 10 37 44 59 39 30 39 30 00 61 85 02 9B 14 FA AB 02 00 00 97 00 00 00 00 00 00 00 01 EC A6 00 08 33 31 31 31 33 31 31 31 32 30 39 32 32 37 33 31 36 37 33 2E 33 67 70 04 4C 4A 4E 34 32 45 4D 01 00, 
                    Dim recPacket2 As ClassSendMsg = BatchPosition(i, tidImei, entirePacket, ip, port)
                    Dim mediaType As EnumMultiMediaType = CType(entirePacket(i), EnumMultiMediaType)
                    i += 1
                    Dim mediaPathLen As Byte = entirePacket(i)
                    i += 1
                    Dim mediaPath As String = GetStringFromByteArray(entirePacket, CInt(mediaPathLen), i)
                    ' The index is moved past the path here, before the group flag length that
                    ' follows it is read.
                    i += mediaPathLen
                    Dim groupFlagLen As Byte = entirePacket(i)
                    i += 1
                    Dim groupFlag As String = GetStringFromByteArray(entirePacket, CInt(groupFlagLen), i)
                    RaiseEvent RecMultimediaGroup(Me, recPacket2, mediaPath, mediaType, groupFlag, tmpClass)
                    ' The reply echoes the media path with result value 1. It goes straight to the
                    ' sender address and is not kept in the pending-command table.
                    SendCommandMultiMediaAckToTer(EnumAndroidUdpCmd.上传多媒体信息到分组应答, ip, port, tidImei, deviceType, callType, 1, serialNO, mediaPath)

                Case EnumAndroidUdpCmd.上传多媒体信息到用户
                    '上传多媒体信息到用户 , 00 05 0D 01 EA 0B 4C 00 00 00 10 37 44 59 39 30 39 30 00 6D 85 02 FB E8 04 4C 5D 0D 00 00 4E 00 00 00 00 00 00 00 01 EC B4 00 08 33 31 31 30 31 31 31 30 31 36 34 31 32 38 30 30 37 38 2E 33 67 70 05 63 69 6E 67 71 01 00  , 00   
                    Dim recPacket2 As ClassSendMsg = BatchPosition(i, tidImei, entirePacket, ip, port)
                    Dim mediaType As EnumMultiMediaType = CType(entirePacket(i), EnumMultiMediaType)
                    i += 1
                    Dim mediaPathLen As Byte = entirePacket(i)
                    i += 1
                    Dim mediaPath As String = GetStringFromByteArray(entirePacket, CInt(mediaPathLen), i)
                    i += mediaPathLen
                    Dim userFlagLen As Byte = entirePacket(i)
                    i += 1
                    Dim userFlag As String = GetStringFromByteArray(entirePacket, CInt(userFlagLen), i)
                    RaiseEvent RecMultimediaUser(Me, recPacket2, mediaPath, mediaType, userFlag, tmpClass)
                    SendCommandMultiMediaAckToTer(EnumAndroidUdpCmd.上传多媒体信息到用户应答, ip, port, tidImei, deviceType, callType, 1, serialNO, mediaPath)

                Case EnumAndroidUdpCmd.终端登录
                    ' The login is acknowledged first and then recorded with no GPS data and zero
                    ' coordinates. Later position uploads replace those values.
                    SendCommandAckToTer(CType(EnumAndroidUdpCmd.终端登录应答, EnumAndroidUdpCmd), ip, port, tidImei, deviceType, callType, EnumTaxiCallAckResult.已应答_成功确认, serialNO)
                    tm.UpDateVehicle(tidImei, ua.RemoteIp, ua.RemotePort, Nothing, EnumIsValideGps.无数据, EnumTerminalLoginMode.终端鉴权登录, 0, 0, 0)
                    '终端登录，00 0D 00 01 EA FD 2D 00 00 00 10 37 44 59 39 30 39 30 00 EA 31 31 31 31 31 31 31 00 00 00 02 61 30 00 00 00 00 00 00 00 00 00 00 01 ED 30 28 7E EA 2B 12 B1 3D EC C2 2B 0D BE 28 2B 1A 7C 26 32 10 1B 18 E8 37 17 B3 A2 

                Case EnumAndroidUdpCmd.开始分组音频, EnumAndroidUdpCmd.开始分组视频, EnumAndroidUdpCmd.结束分组音频, EnumAndroidUdpCmd.结束分组视频
                    ' These packets carry the serial of the server frame they answer, read from
                    ' the position right after the header.
                    Dim ackAckserialNO As UInt16 = GetShortFromByteArray(entirePacket, i)
                    RaiseEvent RecClientAck(Me, cmd, ackAckserialNO, tmpClass)

                ' The call request holds: the position block, departure and destination
                ' coordinates, each followed by a length-prefixed address, person count, call
                ' type, a 7-byte booking time, a tip byte, a 3-byte navigation distance, and a
                ' length-prefixed company id. The caller's terminal id is stored as callPhone.
                Case EnumAndroidUdpCmd.语音呼叫
                    '语音呼叫，00 0A 02 01 EA 00 00 00 00 00 10 31 30 34 34 44 39 30 39 30 00 00 
                    'tid"10 44 D9 90 90"
                    Try
                        Dim tcm As ClassTaxiCallMsg = New ClassTaxiCallMsg
                        Dim recPacket2 As ClassSendMsg = BatchPosition(i, tidImei, entirePacket, ip, port)
                        ' Copies the call details that follow the position block so they can be
                        ' forwarded to drivers. The upper bound is Length - i - 7, so the copy
                        ' holds Length - i - 6 bytes. For a 100-byte packet with i at 41, that is
                        ' 53 bytes.
                        Dim callinfoBytes(CInt(entirePacket.Length - i - 3 - 3 - 1)) As Byte
                        ' Copying does not move i, so the parsing below starts at the same offset
                        ' as the copy.
                        System.Array.Copy(entirePacket, i, callinfoBytes, 0, callinfoBytes.Length)
                        With tcm
                            .depLng = CDbl(GetBCDStr(entirePacket, 4, i)) / 100000
                            i += 4
                            .depLat = CDbl(GetBCDStr(entirePacket, 4, i)) / 100000
                            i += 4
                            Dim fromDescLen As Byte = entirePacket(i)
                            i += 1
                            .depAddr = GetStringFromByteArray(entirePacket, fromDescLen, i)
                            i += fromDescLen

                            .destLng = CDbl(GetBCDStr(entirePacket, 4, i)) / 100000
                            i += 4
                            .destLat = CDbl(GetBCDStr(entirePacket, 4, i)) / 100000
                            i += 4
                            fromDescLen = entirePacket(i)
                            i += 1
                            .destAddr = GetStringFromByteArray(entirePacket, fromDescLen, i)
                            i += fromDescLen

                            ' Person count, call type and tip are one byte each. The booking time
                            ' uses the same 7-byte BCD date as the position block.
                            .personCount = entirePacket(i)
                            i += 1
                            .callType = CType(entirePacket(i), EnumTaxiCallType)
                            i += 1
                            .yuYueDate = ModulePacket.GetDateFromBCDStr(entirePacket, i)
                            i += 7
                            .xiaoFei = entirePacket(i)
                            i += 1
                            ' The distance is three BCD bytes in hundredths, so the digits 001250
                            ' give 12.5.
                            .navDistance = CDec(CDbl(GetBCDStr(entirePacket, 3, i)) / 100)
                            ' callPhone is later used as the blocked-number key. It is also used
                            ' to check that the caller who rates or cancels owns the call.
                            .callPhone = tidImei
                            i += 3
                            Dim fromComandIDLen As Byte = entirePacket(i)
                            i += 1
                            Dim tmparray() As Byte
                            ' Drops the company-id length byte and the company id from the end of
                            ' the copy, so drivers get the call details without them. With an
                            ' 8-character id, 53 bytes become 44.
                            ReDim tmparray(CInt(callinfoBytes.Length - fromComandIDLen - 1 - 1))
                            System.Array.Copy(callinfoBytes, 0, tmparray, 0, tmparray.Length)
                            callinfoBytes = CType(tmparray.Clone, Byte())
                            Dim companyID As String = GetStringFromByteArray(entirePacket, CInt(fromComandIDLen), i)
                            .companyID = companyID

                            Dim ipaddress As String = tcm.callPhone
                            ' The blocked-number table is keyed by tel and searched with the
                            ' caller's terminal id. A missing key reads as Nothing, which means
                            ' the caller is not blocked.
                            Dim tcp As ClassTaxiCallPhoneBlack = CType(blackPhoneHash.Item(ipaddress), ClassTaxiCallPhoneBlack)
                            My.Application.Log.WriteEntry(String.Format("判断{0}是不是禁用叫车电话，禁用列表数量:{1},tcm:{2},companyid:{3}", ipaddress, blackPhoneHash.Count, tcm.ToString, companyID))
                            If tcp Is Nothing Then
                                My.Application.Log.WriteEntry(String.Format("判断{0}不是禁用叫车电话", ipaddress))
                                ' A company id that resolves to nothing ends the request as having
                                ' no local service.
                                Dim taxiCompanyInfoSdr As ClassTaxiCompanyInfo = taxiCompanyInfoManager.GetClassByCompanyID(_databaseStr, companyID)
                                If taxiCompanyInfoSdr Is Nothing Then
                                    My.Application.Log.WriteEntry(String.Format("{0}在系统中没有找到对应的邮编3,depLng:{1}, depLat:{2}, phoneNum:{3}", tcm.depAddr, tcm.depLng, tcm.depLat, ipaddress))
                                    ' Marks the call as 当地无服务 in the database before replying.
                                    Dim updateState As Integer = taxiCallMsgManager.Update(_databaseStr, EnumTaxiCallStateIndex.当地无服务, tcm.sn, tcm.depAddr)

                                    ' The refusal carries call index 0 and a reason text. The
                                    ' event passes the 当地无服务 state value in its callIndex slot.
                                    SendCommandCallMsgAckToTer(EnumAndroidUdpCmd.语音呼叫应答, ip, port, tidImei, deviceType, callType, EnumTaxiCallAckResult.当地无服务, serialNO, "当地没有开通此服务", CType(0, UInt16))
                                    RaiseEvent RecTaxiCallMsg(Me, recPacket2, tcm, callinfoBytes, EnumTaxiCallAckResult.当地无服务, EnumTaxiCallStateIndex.当地无服务, deviceType)
                                Else
                                    My.Application.Log.WriteEntry(String.Format("找到对应的企业信息，depAddr:{0}, depLng:{1}, depLat:{2}, phoneNum:{3}", tcm.depAddr, tcm.depLng, tcm.depLat, ipaddress))
                                    Dim tmpacum As ClassAndroidUdpCompany = companyManager.GetAndroidUdpComany(tcm.companyID)
                                    ' Takes a fresh call index from the company. The call and the
                                    ' caller id are stored under it, so that the grab, cancel,
                                    ' boarding and end packets can find the call later.
                                    Dim callIndex As UInt16 = tmpacum.GetNextCallIndex
                                    My.Application.Log.WriteEntry("生成callIndex:" & CStr(callIndex))
                                    tmpacum.AddCallHash(callIndex, tcm, tidImei)
                                    RaiseEvent RecTaxiCallMsg(Me, recPacket2, tcm, callinfoBytes, EnumTaxiCallAckResult.已应答_成功确认, callIndex, deviceType)
                                    ' Searches the company's driver positions around the position
                                    ' in this packet, with radius arguments 0.5, 0.7, 1 and 1.5 in
                                    ' turn. It stops at the first radius that yields 10 or more
                                    ' drivers, and keeps the 1.5 result whatever its count. For
                                    ' example, 4 drivers at 0.5 and 12 at 0.7 keeps the 12.
                                    Dim tmpList As List(Of ClassSendMsg) = tmpacum.GetSmListByDistance(recPacket2.MyRecLongtitude, recPacket2.MyRecLatitude, 0.5)
                                    If tmpList.Count < 10 Then
                                        tmpList = tmpacum.GetSmListByDistance(recPacket2.MyRecLongtitude, recPacket2.MyRecLatitude, 0.7)
                                        If tmpList.Count < 10 Then
                                            tmpList = tmpacum.GetSmListByDistance(recPacket2.MyRecLongtitude, recPacket2.MyRecLatitude, 1)

                                            If tmpList.Count < 10 Then
                                                tmpList = tmpacum.GetSmListByDistance(recPacket2.MyRecLongtitude, recPacket2.MyRecLatitude, 1.5)
                                            End If
                                        End If
                                        ' Logged only on the widening path, since the first branch
                                        ' logs its own count.
                                        My.Application.Log.WriteEntry("定位终端数量：" & CStr(tmpList.Count))
                                        ' Reorders the found drivers with a comparison on Distance
                                        ' before they are filtered.
                                        tmpList.Sort(Function(ByVal sm1 As ClassSendMsg, ByVal sm2 As ClassSendMsg) _
                                                     CInt(sm1.Distance < sm2.Distance) _
                                                )
                                    Else
                                        tmpList.Sort(Function(ByVal sm1 As ClassSendMsg, ByVal sm2 As ClassSendMsg) _
                                                     CInt(sm1.Distance < sm2.Distance) _
                                                )
                                        My.Application.Log.WriteEntry("定位终端数量11：" & CStr(tmpList.Count))
                                    End If

                                    ' Only drivers whose registration has review status 审核通过
                                    ' receive the call. The others are logged and skipped.
                                    Dim idList As New List(Of String)
                                    For Each tmpsm As ClassSendMsg In tmpList
                                        ' Each candidate's registration is looked up by its
                                        ' terminal id.
                                        Dim tmpUserInfo As ClassTaxiCallUserinfo = taxiCallUserManager.GetDriverInfoByPhone(tmpsm.MyTerminalID)
                                        If tmpUserInfo IsNot Nothing AndAlso tmpUserInfo.reviewStatus = EnumReviewStatus.审核通过 Then
                                            idList.Add(tmpsm.MyTerminalID)
                                            My.Application.Log.WriteEntry(String.Format("{0}审核通过,tidlist:{1}", tmpsm.MyTerminalID, idList.Count))
                                        Else
                                            My.Application.Log.WriteEntry(String.Format("{0}审核未通过,tidlist:{1}", tmpsm.MyTerminalID, idList.Count))
                                        End If
                                    Next
                                    ' The same id list is saved on the call record, so that the
                                    ' grab and cancel handlers know which drivers to notify.
                                    SendCallMsgToDriver(idList, tcm, callinfoBytes, callIndex)
                                    Dim tmpACUCM As ClassAndroidUdpClientCallMsg = tmpacum.GetCallHash(callIndex)
                                    tmpACUCM.SaveDriverListSendedTo(callIndex, idList)
                                    ' The caller gets success with the new call index, after the
                                    ' drivers have been sent the call.
                                    SendCommandCallMsgAckToTer(EnumAndroidUdpCmd.语音呼叫应答, ip, port, tidImei, deviceType, callType, EnumTaxiCallAckResult.已应答_成功确认, serialNO, "", callIndex)
                                End If
                            Else
                                My.Application.Log.WriteEntry(String.Format("判断{0}是禁用叫车电话", ipaddress))
                                SendCommandCallMsgAckToTer(EnumAndroidUdpCmd.语音呼叫应答, ip, port, tidImei, deviceType, callType, EnumTaxiCallAckResult.叫车电话已禁止, serialNO, "叫车电话已禁止", CType(0, UInt16))
                                ' A blocked caller gets a refusal frame, and the event carries -2
                                ' as the call index. Exit Select leaves the Select only, so the
                                ' pending-command resend and the logging after it still run.
                                RaiseEvent RecTaxiCallMsg(Me, recPacket2, tcm, callinfoBytes, EnumTaxiCallAckResult.失败_已禁用, -2, deviceType)
                                Exit Select
                            End If
                        End With
                    Catch ex As Exception
                        My.Application.Log.WriteException(ex, TraceEventType.Critical, "packetManager_ recEntirePacket" & ex.StackTrace)
                        ' Any failure while handling the call sends an unknown-failure reply with
                        ' call index 0.
                        SendCommandCallMsgAckToTer(EnumAndroidUdpCmd.语音呼叫应答, ip, port, tidImei, deviceType, callType, EnumTaxiCallAckResult.失败_未知失败, serialNO, "", CType(0, UInt16))
                    End Try
                ' Driver grab: the position block followed by the call index. The first driver to
                ' grab an unanswered call wins. The winner, the caller and every other notified
                ' driver are told the outcome.
                Case EnumAndroidUdpCmd.司机抢单
                    Try
                        Dim recPacket As ClassSendMsg = BatchPosition(i, tidImei, entirePacket, ip, port)
                        Dim callIndex As UInt16 = GetShortFromByteArray(entirePacket, i)
                        Dim driverInfo As ClassTaxiCallUserinfo = taxiCallUserManager.GetDriverInfoByPhone(recPacket.MyTerminalID)
                        If driverInfo Is Nothing Then
                            My.Application.Log.WriteEntry(String.Format("收到司机抢单，但没有找到司机的注册信息，tid:{0},callIndex:{1},deviceType:{2}, cuserType:{3}", recPacket.MyTerminalID, callIndex, deviceType, callType))
                            ' Failure replies use the grab-ack layout with empty passenger fields
                            ' and zero coordinates.
                            Dim accept_bytes As Byte() = GetQiangDanDriverAckBytes(EnumTaxiCallAckResult.失败_未找到司机信息, callIndex, serialNO, "", 0, 0, "")
                            SendCommandAckToTer(EnumAndroidUdpCmd.司机抢单应答, ip, port, tidImei, deviceType, callType, accept_bytes, serialNO)
                            RaiseEvent RecDriverAckOrder(Me, recPacket, callIndex, EnumTaxiCallAckResult.失败_未找到司机信息, "", Nothing, deviceType)
                            Exit Select
                        End If
                        ' The driver's own company decides which call table is searched, not any
                        ' company id from the packet.
                        Dim tmpACUM As ClassAndroidUdpCompany = companyManager.GetAndroidUdpComany(driverInfo.companyID)
                        If tmpACUM Is Nothing Then

                            My.Application.Log.WriteEntry(String.Format("收到司机抢单，但没有找到对应的企业信息，tid:{0},callIndex:{1},deviceType:{2}, cuserType:{3},ClassTaxiCallUserinfo:{4}", recPacket.MyTerminalID, callIndex, deviceType, callType, driverInfo.ToString))
                            Dim accept_bytes As Byte() = GetQiangDanDriverAckBytes(EnumTaxiCallAckResult.失败_未找到企业信息, callIndex, serialNO, "", 0, 0, "")
                            SendCommandAckToTer(EnumAndroidUdpCmd.司机抢单应答, ip, port, tidImei, deviceType, callType, accept_bytes, serialNO)
                            RaiseEvent RecDriverAckOrder(Me, recPacket, callIndex, EnumTaxiCallAckResult.失败_未找到企业信息, "", Nothing, deviceType)
                            Exit Select
                        End If

                        ' A call index unknown to the driver's company gets a not-found reply and
                        ' no event.
                        Dim auccm As ClassAndroidUdpClientCallMsg = tmpACUM.GetCallHash(callIndex)
                        If auccm Is Nothing Then
                            SendCommandAckToTer(EnumAndroidUdpCmd.司机抢单应答, ip, port, tidImei, deviceType, callType, GetQiangDanDriverAckBytes(EnumTaxiCallAckResult.失败_未找到订单, callIndex, serialNO, "", 0, 0, ""), serialNO)
                            Exit Select
                        End If
                        Dim isAcked As EnumTaxiCallAckResult = auccm.isAcked
                        ' The call is marked answered here, before any reply. This makes a later
                        ' grab for the same index take the already-taken branch below.
                        If isAcked = EnumIsAcked.未应答 Then
                            auccm.SetAcked(EnumIsAcked.已应答)
                            ' The winner's reply carries the caller's terminal id, the departure
                            ' coordinates and the caller phone.
                            Dim accept_bytes As Byte() = GetQiangDanDriverAckBytes(EnumTaxiCallAckResult.已应答_成功确认, callIndex, serialNO, auccm.passengerTid, CType(auccm.depLng, Decimal), CType(auccm.depLat, Decimal), auccm.callPhone)

                            SendCommandAckToTer(EnumAndroidUdpCmd.司机抢单应答, ip, port, tidImei, deviceType, callType, accept_bytes, serialNO)
                            ' The vehicle is looked up by the driver's terminal id.
                            Dim tmpUserCarInfo As ClassVehicleInfo = vehicleInfoManager.GetVehicleInfoByTid(tidImei, _databaseStr, True, False, -1)

                            ' The caller is shown the vehicle number when the driver's terminal
                            ' has a vehicle record, and the driver's terminal id otherwise.
                            Dim tmpVno As String = tidImei
                            If Not tmpUserCarInfo Is Nothing Then
                                tmpVno = tmpUserCarInfo.VehicleNO
                            End If

                            Dim sendBytes As Byte() = GetCallResultACKBytes(callIndex, tmpVno, recPacket.MyTerminalID, recPacket.MyTerminalID, recPacket)
                            ' Stored on the call so that order end, rating and passenger cancel
                            ' can find the vehicle by this number.
                            auccm.ackVno = tmpVno

                            ' Sent through SendCommandToTer, so the caller's notice is kept for
                            ' resend as well as sent at once when the caller is logged in.
                            SendCommandToTer(EnumAndroidUdpCmd.通知乘客抢单结果, sendBytes, auccm.passengerTid, deviceType, callType)
                            ' This is the driver list saved when the call was dispatched.
                            Dim tidList As List(Of String) = auccm.GetTidListSendCalInfoToDriver(callIndex)
                            Dim ignorAccept_bytes As Byte() = GetQiangDanAckToOther(callIndex, EnumTaxiCallAckResult.失败_订单已被抢)
                            For Each tid As String In tidList
                                ' The winner receives the same result bytes as the caller. Every
                                ' other driver on the saved list receives the call index with
                                ' 失败_订单已被抢.
                                SendCommandToTer(EnumAndroidUdpCmd.通知司机抢单结果, If(tid = tidImei, sendBytes, ignorAccept_bytes), tid, deviceType, callType)
                            Next
                            RaiseEvent RecDriverAckOrder(Me, recPacket, callIndex, EnumTaxiCallAckResult.已应答_成功确认, tmpVno, auccm, deviceType)
                        Else
                            Dim accept_bytes As Byte() = GetQiangDanDriverAckBytes(EnumTaxiCallAckResult.失败_订单已被抢, callIndex, serialNO, "", 0, 0, "")
                            SendCommandAckToTer(EnumAndroidUdpCmd.司机抢单应答, ip, port, tidImei, deviceType, callType, accept_bytes, serialNO)
                        End If

                        ' Runs after either branch and removes this driver from the call's
                        ' notified list. The earlier Exit Select paths skip it.
                        auccm.RemoveSendCallInfoToDriver(tidImei, callIndex)
                    Catch ex As Exception
                        My.Application.Log.WriteException(ex, TraceEventType.Critical, "司机抢单:" & ex.StackTrace)
                    End Try
                ' Boarding: the position block followed by the call index. The ack carrying the
                ' serial and call index is sent after the Try, so it goes out even when the driver
                ' is unknown or the lookup throws.
                Case EnumAndroidUdpCmd.通知司机乘客上车
                    Dim recPacket As ClassSendMsg = BatchPosition(i, tidImei, entirePacket, ip, port)
                    Dim callIndex As UInt16 = GetShortFromByteArray(entirePacket, i)
                    Try
                        '查询是否有司机信息
                        Dim tmpUserInfo As ClassTaxiCallUserinfo = taxiCallUserManager.GetDriverInfoByPhone(tidImei)
                        If Not tmpUserInfo Is Nothing Then
                            '有司机
                            Dim tmpACUM As ClassAndroidUdpCompany = companyManager.GetAndroidUdpComany(tmpUserInfo.companyID)
                            ' The start time is stored on the call in the driver's company. Order
                            ' end reads it back to bound the track query.
                            tmpACUM.SetStartDate(Now, callIndex)
                        Else
                            My.Application.Log.WriteEntry(String.Format("{0}未找到对应的注册信息,cmd:{1}", tidImei, cmd))
                        End If
                    Catch ex As Exception
                        My.Application.Log.WriteException(ex, TraceEventType.Critical, "司机确认接到乘客:" & ex.StackTrace)
                    End Try

                    SendCommandAckToTer(CType(EnumAndroidUdpCmd.通知司机乘客上车应答, EnumAndroidUdpCmd), ip, port, tidImei, deviceType, callType, GetPassengerOnCarAckBytes(callIndex, serialNO), serialNO)

                ' Order end: the position block, the call index and the pay mode. The distance
                ' comes from the vehicle's track between the call's start and end times, and the
                ' fare comes from the vehicle's fee set. The driver and the caller are both told
                ' the distance and fare, a running record is inserted, and the history route is
                ' written on a worker thread.
                Case EnumAndroidUdpCmd.通知司机订单结束并提示付款
                    '通知司机订单结束并提示付款，00 0E 14 01 EA 1F 44 00 00 00 10 37 44 59 39 30 39 30 00 1A A8 00 01 00 02 AE 59 00 00 AD 07 00 00 00 00 00 00 01 ED 39 00 0A 7A 66 42 48 67 74 2F 50 77 41 3D 00 02 AE 00
                    Try
                        BatchPosition(i, tidImei, entirePacket, ip, port)
                        Dim callIndex As UInt16 = GetShortFromByteArray(entirePacket, i)
                        i += 2
                        ' The pay mode is stored unchanged on the running record.
                        Dim tmpTaxiPayMode As EnumTaxiPayMode = CType(entirePacket(i), EnumTaxiPayMode)
                        Dim tmpUserInfo As ClassTaxiCallUserinfo = taxiCallUserManager.GetDriverInfoByPhone(tidImei)
                        If tmpUserInfo Is Nothing Then
                            My.Application.Log.WriteEntry(String.Format("{0}未找到对应的注册信息,cmd:{1}", tidImei, cmd))
                            Exit Select
                        End If
                        Dim tmpACUM As ClassAndroidUdpCompany = companyManager.GetAndroidUdpComany(tmpUserInfo.companyID)

                        ' The end time must be set before the track query below, which uses the
                        ' call's start and end times.
                        tmpACUM.SetEndDate(Now, callIndex)
                        Dim tmpACUCM As ClassAndroidUdpClientCallMsg = tmpACUM.GetCallHash(callIndex)

                        Dim smList As List(Of ClassSendMsg)
                        ' The vehicle is found by the number stored at grab time. Its serial
                        ' selects the track, and its terminal id selects the fee set.
                        Dim tmpRunVci As ClassVehicleInfo = vehicleInfoManager.GetVehicleInfoByVno(tmpACUCM.ackVno, _databaseStr, True, False, -1)
                        smList = planetManager.GetPlanetDataByVehicleSn(tmpRunVci.Vsn, _databaseStr, tmpACUCM.startTime, tmpACUCM.endTime, "", False, True, False)
                        ' This is the track length from the stored points. The fare below and both
                        ' replies use this value.
                        Dim distance As Decimal = CType(ModuleFuctions.GetDistanceFromSmList(smList), Decimal)
                        Dim fee As Decimal = CType(0, Decimal)
                        Dim tmpTfsr As ClassTaxiFeeSetReport = taxiFeeSetManager.GetClassByTid(_databaseStr, tmpRunVci.TId)
                        If Not tmpTfsr Is Nothing Then
                            Dim tmpTFS As ClassTaxiFeeSet = tmpTfsr.ToTaxiFeeSet
                            If Not tmpTFS Is Nothing Then
                                ' Each night bound is read as an hour from its first two
                                ' characters and a minute from its last two, so both 2300 and
                                ' 23:00 give 23:00.
                                Dim nightStartHour As Int32 = CInt(Left(tmpTFS.nightStartTime, 2))
                                Dim nightStartMinute As Int32 = CInt(Right(tmpTFS.nightStartTime, 2))
                                Dim nightStartTime As New DateTime(Now.Year, Now.Month, Now.Day, nightStartHour, nightStartMinute, 0)
                                Dim nightEndHour As Int32 = CInt(Left(tmpTFS.nightEndTime, 2))
                                Dim nightEndMinute As Int32 = CInt(Right(tmpTFS.nightEndTime, 2))
                                Dim nightEndTime As New DateTime(Now.Year, Now.Month, Now.Day, nightEndHour, nightEndMinute, 0)
                                ' Makes the night window span midnight around now. Take a night of
                                ' 23:00–05:00. At 02:00 the start moves to yesterday 23:00, and
                                ' 02:00 falls inside. At 14:00 the end moves to tomorrow 05:00,
                                ' and 14:00 is before 23:00, so it is day. At 23:30 the window
                                ' runs from today 23:00 to tomorrow 05:00, so it is night.
                                If Now < nightEndTime Then
                                    nightStartTime = DateAdd(DateInterval.Day, -1, nightStartTime)
                                Else
                                    nightEndTime = DateAdd(DateInterval.Day, 1, nightEndTime)
                                End If
                                ' The fare is the start price, plus the per-distance price for the
                                ' distance beyond startDistance, plus the call's tip. For example,
                                ' distance 5, startDistance 3, price 2, start price 10 and tip 0
                                ' give 14. With distance 2, the extra part clamps to 0 and the
                                ' fare is 10.
                                If Now > nightStartTime And Now < nightEndTime Then
                                    '夜间
                                    fee = CType(tmpTFS.nightPrice * Math.Max(distance - tmpTFS.startDistance, 0) + tmpTFS.nightStartPrice + tmpACUCM.xiaoFei, Decimal)
                                Else
                                    '非夜间
                                    fee = CType(tmpTFS.dayStartPrice + tmpTFS.dayPrice * Math.Max(distance - tmpTFS.startDistance, 0) + tmpACUCM.xiaoFei, Decimal)
                                End If
                            End If
                        End If
                        ' The driver's reply holds the serial, the call index, and the BCD
                        ' distance and fare. The caller's copy below leaves out the serial.
                        SendCommandAckToTer(CType(EnumAndroidUdpCmd.通知司机订单结束应答, EnumAndroidUdpCmd), ip, port, tidImei, deviceType, callType, GetDDOverAckBytes(callIndex, serialNO, distance, fee), serialNO)

                        Dim tmpThri As ClassTaxiRunningInfo = New ClassTaxiRunningInfo
                        With tmpThri
                            .beginDate = tmpACUCM.startTime
                            .endAddr = tmpACUCM.destAddr
                            .endDate = tmpACUCM.endTime
                            .endLat = CType(tmpACUCM.destLat, Decimal)
                            .endLng = CType(tmpACUCM.destLng, Decimal)
                            .startAddr = tmpACUCM.depAddr
                            .startLat = CType(tmpACUCM.depLat, Decimal)
                            .startLng = CType(tmpACUCM.depLng, Decimal)
                            .vehicleNo = tmpACUCM.ackVno
                            .countDistance = distance
                            .createDate = Now
                            .currentCarNumber = CType(0, Decimal)
                            .extendFei = CType(0, Decimal)
                            .loadOffDistance = CType(0, Decimal)
                            .terminalID = tidImei
                            .tradeFei = fee
                            .tradeType = tmpTaxiPayMode
                            .weiTimeSecond = CType(0, Int32)
                            .yingYunZheng = tmpUserInfo.companyID
                            .dianZhaoID = callIndex
                            .yingYunID = CType(tmpRunVci.Vsn, UInt32)
                            .zhiGeZheng = tmpACUCM.callPhone
                        End With

                        ' One running record is inserted per finished order. The rating handler
                        ' later updates it by call index, caller and time window.
                        taxiRunningInfoManager.Insert(_databaseStr, tmpThri)
                        '给乘客发信息
                        Dim sendbytes As Byte() = GetDDOverAckBytes(callIndex, distance, fee)
                        SendCommandToTer(EnumAndroidUdpCmd.通知乘客订单结束并提示付款, sendbytes, tmpACUCM.passengerTid, deviceType, callType)
                        '写入历史线路信息


                        If Not tmpACUCM Is Nothing Then
                            ' The arguments are packed in the order BatchWriteHistoryDataThread
                            ' unpacks them. The write runs on a thread-pool thread, so this
                            ' handler does not wait for it.
                            Dim o(5) As Object
                            o(0) = tmpACUCM.companyID
                            o(1) = callIndex
                            o(2) = tmpACUCM
                            o(3) = fee
                            o(4) = smList
                            o(5) = distance
                            System.Threading.ThreadPool.QueueUserWorkItem(AddressOf BatchWriteHistoryDataThread, o)
                        End If
                    Catch ex As Exception
                        My.Application.Log.WriteException(ex, TraceEventType.Critical, "司机确认订单结束" & ex.StackTrace)
                    End Try
                ' These acknowledgement packets carry the answered serial right after the header,
                ' and listeners get it through RecClientAck.
                Case EnumAndroidUdpCmd.端口通知请求
                    Dim ackSerialNo As UInt16 = GetShortFromByteArray(entirePacket, i)
                    RaiseEvent RecClientAck(Me, CType(cmd, EnumAndroidUdpCmd), ackSerialNo, tmpClass)
                    Exit Select
                Case EnumAndroidUdpCmd.终端应答上次数据包
                    Dim ackSerialNo As UInt16 = GetShortFromByteArray(entirePacket, i)
                    RaiseEvent RecClientAck(Me, CType(cmd, EnumAndroidUdpCmd), ackSerialNo, tmpClass)
                    Exit Select
                Case EnumAndroidUdpCmd.测试指令1, EnumAndroidUdpCmd.测试指令2, EnumAndroidUdpCmd.测试指令3
                    Dim ackSerialNo As UInt16 = GetShortFromByteArray(entirePacket, i)
                    RaiseEvent RecClientAck(Me, CType(cmd, EnumAndroidUdpCmd), ackSerialNo, tmpClass)

                ' Rating: the call index, a rating byte, a length-prefixed text and a
                ' length-prefixed company id. Only the caller recorded on the call may rate it.
                ' The reply says whether the running record was updated.
                Case EnumAndroidUdpCmd.用户评价
                    Try
                        ' The call index comes first here, with no position block before it.
                        Dim callIndex As UInt16 = GetShortFromByteArray(entirePacket, i)
                        i += 2
                        Dim pingJia As EnumPingJiaQi = CType(entirePacket(i), EnumPingJiaQi)
                        i += 1
                        Dim pingJiaContentLen As Byte = entirePacket(i)
                        i += 1
                        Dim pingJiaContent As String = GetStringFromByteArray(entirePacket, pingJiaContentLen, i)
                        i += pingJiaContentLen
                        Dim companyLen As Byte = entirePacket(i)
                        i += 1
                        Dim companyId As String = GetStringFromByteArray(entirePacket, companyLen, i)
                        ' Unlike the driver handlers, this handler takes the company from the
                        ' packet, not from a registration.
                        Dim tmpacum As ClassAndroidUdpCompany = companyManager.GetAndroidUdpComany(companyId)
                        If Not tmpacum Is Nothing Then
                            Dim tmpACUCM As ClassAndroidUdpClientCallMsg = tmpacum.GetCallHash(callIndex)
                            ' A call made by another terminal gets the 失败_订单已失效 reply, the same as
                            ' a missing call.
                            If Not tmpACUCM Is Nothing AndAlso tmpACUCM.callPhone = tidImei Then
                                Dim tmpVci As ClassVehicleInfo = vehicleInfoManager.GetVehicleInfoByVno(tmpACUCM.ackVno, _databaseStr, True, False, -1)
                                If Not tmpVci Is Nothing Then
                                    ' Matches the running record by call index, caller, vehicle
                                    ' serial, and a window from the call time to one minute after
                                    ' the trip end. An update of 0 rows is reported as 失败_更新失败.
                                    Dim pingjiaUpdateResult As Integer = taxiRunningInfoManager.Update(_databaseStr, CType(callIndex, UInt32), tmpACUCM.callPhone, tmpACUCM.callDate, DateAdd(DateInterval.Minute, 1, tmpACUCM.endTime), companyId, tmpVci.Vsn, pingJia)
                                    If pingjiaUpdateResult > 0 Then
                                        SendCommandAckToTer(EnumAndroidUdpCmd.用户评价应答, ip, port, tidImei, deviceType, callType, GetNormalAckBytes(serialNO, EnumTaxiCallAckResult.已应答_成功确认), serialNO)
                                    Else
                                        SendCommandAckToTer(EnumAndroidUdpCmd.用户评价应答, ip, port, tidImei, deviceType, callType, GetNormalAckBytes(serialNO, EnumTaxiCallAckResult.失败_更新失败), serialNO)
                                    End If
                                Else
                                    SendCommandAckToTer(EnumAndroidUdpCmd.用户评价应答, ip, port, tidImei, deviceType, callType, GetNormalAckBytes(serialNO, EnumTaxiCallAckResult.失败_未找到对应车辆), serialNO)
                                End If
                            Else
                                SendCommandAckToTer(EnumAndroidUdpCmd.用户评价应答, ip, port, tidImei, deviceType, callType, GetNormalAckBytes(serialNO, EnumTaxiCallAckResult.失败_订单已失效), serialNO)

                            End If
                        Else
                            SendCommandAckToTer(EnumAndroidUdpCmd.用户评价应答, ip, port, tidImei, deviceType, callType, GetNormalAckBytes(serialNO, EnumTaxiCallAckResult.失败_未找到企业信息), serialNO)
                        End If
                        My.Application.Log.WriteEntry(String.Format("callIndex:{0}, pingJia:{1}, pingJiaContent:{2}, tidImei:{3}", callIndex, pingJia, pingJiaContent, tidImei))
                    Catch ex As Exception
                        My.Application.Log.WriteException(ex, TraceEventType.Critical, "用户评价:" & ex.StackTrace)
                    End Try

                ' Driver cancel: the call index and a reason byte. When the driver's company holds
                ' the call, the caller is sent the call index and the reason, and the driver gets
                ' a success ack.
                Case EnumAndroidUdpCmd.司机取消叫车
                    Try
                        Dim callIndex As UInt16 = GetShortFromByteArray(entirePacket, i)
                        i += 2
                        Dim cancelReason As EnumCancelReason = CType(entirePacket(i), EnumCancelReason)
                        ' The reason byte is the last field read, so i is not moved past it.
                        Dim driverInfo As ClassTaxiCallUserinfo = taxiCallUserManager.GetDriverInfoByPhone(tidImei)
                        If driverInfo Is Nothing Then
                            My.Application.Log.WriteEntry(String.Format("司机取消叫车，但没有找到司机的注册信息，tid:{0},callIndex:{1},deviceType:{2}, cuserType:{3}", tidImei, callIndex, deviceType, callType))
                            SendCommandAckToTer(CType(EnumAndroidUdpCmd.司机取消叫车应答, EnumAndroidUdpCmd), ip, port, tidImei, deviceType, callType, GetNormalAckBytes(serialNO, EnumTaxiCallAckResult.失败_未找到司机信息), serialNO)
                            RaiseEvent RecDriverCancelOrder(Me, callIndex, cancelReason, "", Nothing, EnumTaxiCallAckResult.失败_未找到司机信息, deviceType)
                            Exit Select
                        End If
                        Dim tmpACUM As ClassAndroidUdpCompany = companyManager.GetAndroidUdpComany(driverInfo.companyID)
                        If tmpACUM Is Nothing Then
                            My.Application.Log.WriteEntry(String.Format("司机取消叫车，但没有找到对应的企业信息，tid:{0},callIndex:{1},deviceType:{2}, cuserType:{3},ClassTaxiCallUserinfo:{4}", tidImei, callIndex, deviceType, callType, driverInfo.ToString))
                            SendCommandAckToTer(CType(EnumAndroidUdpCmd.司机取消叫车应答, EnumAndroidUdpCmd), ip, port, tidImei, deviceType, callType, GetNormalAckBytes(serialNO, EnumTaxiCallAckResult.失败_未找到企业信息), serialNO)
                            RaiseEvent RecDriverCancelOrder(Me, callIndex, cancelReason, driverInfo.companyID, Nothing, EnumTaxiCallAckResult.失败_未找到企业信息, deviceType)
                            Exit Select
                        End If

                        Dim tmpACUCM As ClassAndroidUdpClientCallMsg = tmpACUM.GetCallHash(callIndex)
                        If Not tmpACUCM Is Nothing Then
                            ' Here the first two bytes are the call index rather than a serial,
                            ' and the reason value is sent as the result byte.
                            Dim sendbytes() As Byte = GetNormalAckBytes(callIndex, CType(cancelReason, EnumTaxiCallAckResult))
                            SendCommandToTer(EnumAndroidUdpCmd.通知订单已取消, sendbytes, tmpACUCM.callPhone, deviceType, callType)
                            SendCommandAckToTer(CType(EnumAndroidUdpCmd.司机取消叫车应答, EnumAndroidUdpCmd), ip, port, tidImei, deviceType, callType, GetNormalAckBytes(serialNO, EnumTaxiCallAckResult.已应答_成功确认), serialNO)
                            RaiseEvent RecDriverCancelOrder(Me, callIndex, cancelReason, driverInfo.companyID, tmpACUCM, EnumTaxiCallAckResult.已应答_成功确认, deviceType)
                        Else
                            My.Application.Log.WriteEntry(String.Format("司机取消叫车，但没有找到订单，tid:{0},callIndex:{1},deviceType:{2}, cuserType:{3},ClassTaxiCallUserinfo:{4}", tidImei, callIndex, deviceType, callType, driverInfo.ToString))
                            SendCommandAckToTer(CType(EnumAndroidUdpCmd.司机取消叫车应答, EnumAndroidUdpCmd), ip, port, tidImei, deviceType, callType, GetNormalAckBytes(serialNO, EnumTaxiCallAckResult.失败_未找到订单), serialNO)
                            RaiseEvent RecDriverCancelOrder(Me, callIndex, cancelReason, driverInfo.companyID, tmpACUCM, EnumTaxiCallAckResult.失败_未找到订单, deviceType)
                        End If
                    Catch ex As Exception
                        My.Application.Log.WriteException(ex, TraceEventType.Critical, "司机取消叫车:" & ex.StackTrace)
                    End Try

                ' Passenger cancel: the call index, a reason byte and a length-prefixed company
                ' id. A call whose recorded caller is another terminal is treated as not found.
                Case EnumAndroidUdpCmd.乘客取消叫车
                    Try
                        Dim callIndex As UInt16 = GetShortFromByteArray(entirePacket, i)
                        i += 2
                        Dim cancelReason As EnumCancelReason = CType(entirePacket(i), EnumCancelReason)
                        i += 1
                        Dim companyIdLen As Byte = entirePacket(i)
                        i += 1
                        Dim companyId As String = GetStringFromByteArray(entirePacket, companyIdLen, i)
                        Dim tmpACUM As ClassAndroidUdpCompany = companyManager.GetAndroidUdpComany(companyId)
                        Dim tmpACUCM As ClassAndroidUdpClientCallMsg = tmpACUM.GetCallHash(callIndex)
                        If tmpACUCM IsNot Nothing AndAlso tmpACUCM.callPhone <> tidImei Then tmpACUCM = Nothing
                        If Not tmpACUCM Is Nothing Then
                            ' Before any driver has won, every driver on the saved list is told.
                            ' After a win, only the terminal of the winning vehicle is told.
                            If tmpACUCM.isAcked = EnumIsAcked.未应答 Then
                                Dim tmpTidList As List(Of String) = tmpACUCM.GetTidListSendCalInfoToDriver(callIndex)
                                For Each tmpTid As String In tmpTidList
                                    SendCommandToTer(EnumAndroidUdpCmd.通知订单已取消, GetNormalAckBytes(callIndex, EnumTaxiCallAckResult.用户取消订单), tmpTid, deviceType, callType)
                                Next
                                SendCommandAckToTer(CType(EnumAndroidUdpCmd.乘客取消叫车应答, EnumAndroidUdpCmd), ip, port, tidImei, deviceType, callType, GetNormalAckBytes(serialNO, EnumTaxiCallAckResult.已应答_成功确认), serialNO)
                            Else
                                ' The winning vehicle is found by the number stored at grab time.
                                ' If none is found, the reply is 失败_未找到对应车辆.
                                Dim tmpVci As ClassVehicleInfo = vehicleInfoManager.GetVehicleInfoByVno(tmpACUCM.ackVno, _databaseStr, True, False, -1)
                                If Not tmpVci Is Nothing Then
                                    SendCommandToTer(EnumAndroidUdpCmd.通知订单已取消, GetNormalAckBytes(callIndex, EnumTaxiCallAckResult.用户取消订单), tmpVci.TId, deviceType, callType)
                                    SendCommandAckToTer(CType(EnumAndroidUdpCmd.乘客取消叫车应答, EnumAndroidUdpCmd), ip, port, tidImei, deviceType, callType, GetNormalAckBytes(serialNO, EnumTaxiCallAckResult.已应答_成功确认), serialNO)

                                Else
                                    SendCommandAckToTer(CType(EnumAndroidUdpCmd.乘客取消叫车应答, EnumAndroidUdpCmd), ip, port, tidImei, deviceType, callType, GetNormalAckBytes(serialNO, EnumTaxiCallAckResult.失败_未找到对应车辆), serialNO)
                                End If
                            End If

                        Else
                            SendCommandAckToTer(CType(EnumAndroidUdpCmd.乘客取消叫车应答, EnumAndroidUdpCmd), ip, port, tidImei, deviceType, callType, GetNormalAckBytes(serialNO, EnumTaxiCallAckResult.失败_未找到订单), serialNO)
                        End If
                        ' Raised after every reply above, always with the success result. tmpACUCM
                        ' is Nothing when no matching call was found.
                        RaiseEvent RecPassengerCancelOrder(Me, callIndex, cancelReason, companyId, tmpACUCM, EnumTaxiCallAckResult.已应答_成功确认, deviceType)
                    Catch ex As Exception
                        My.Application.Log.WriteException(ex, TraceEventType.Critical, "乘客取消叫车:" & ex.StackTrace)
                        ' Any exception in this case gets the 系统服务失败 reply.
                        SendCommandAckToTer(CType(EnumAndroidUdpCmd.乘客取消叫车应答, EnumAndroidUdpCmd), ip, port, tidImei, deviceType, callType, GetNormalAckBytes(serialNO, EnumTaxiCallAckResult.系统服务失败), serialNO)
                    End Try


                ' Data forwarding: a type byte, a length-prefixed ASCII target id, a 2-byte data
                ' length, and the data. The whole body, from the type byte up to the last three
                ' bytes of the frame, is kept so that SendTransData can forward it as it is.
                Case EnumAndroidUdpCmd.数据转发
                    Try
                        Dim transEntireBytes() As Byte
                        ' The upper bound Length - i - 4 gives Length - i - 3 bytes. For a 60-byte
                        ' packet whose body starts at 17, that is 40 bytes.
                        ReDim transEntireBytes(CInt(entirePacket.Length - i - 3 - 1))
                        System.Array.Copy(entirePacket, i, transEntireBytes, 0, transEntireBytes.Length)
                        Dim dataTransType As EnumDataTransType = CType(entirePacket(i), EnumDataTransType)
                        i += 1

                        Dim objTidLen As Byte = entirePacket(i)
                        i += 1
                        ' The target id is read as ASCII, while the other strings in this handler
                        ' are read with GetStringFromByteArray.
                        Dim objTid As String = GetStringFromByteArrayAscii(entirePacket, CInt(objTidLen), i)

                        i += objTidLen
                        Dim dataLen As UInt16 = GetShortFromByteArray(entirePacket, i)
                        i += 2
                        Dim transBytes() As Byte
                        ' A data length of 0 gives an upper bound of -1, and so an empty array.
                        ReDim transBytes(CInt(dataLen - 1))
                        System.Array.Copy(entirePacket, i, transBytes, 0, CInt(dataLen))
                        ' The event is raised before the ack. An exception thrown by a listener is
                        ' logged here, and then no ack is sent.
                        RaiseEvent RecDataTrans(Me, dataTransType, objTid, transBytes, transEntireBytes, deviceType, callType)
                        SendCommandAckToTer(CType(EnumAndroidUdpCmd.数据转发应答, EnumAndroidUdpCmd), ip, port, tidImei, deviceType, callType, EnumTaxiCallAckResult.已应答_成功确认, serialNO)
                    Catch ex As Exception
                        My.Application.Log.WriteException(ex, TraceEventType.Critical, "数据转发:" & ex.StackTrace)
                    End Try

            End Select

            ' After a packet is handled, if frames are still pending for this terminal, one of
            ' them is sent again to the address this packet came from. It is the first frame in
            ' hashtable enumeration order, and the loop stops after it.
            If sendCmdList.Contains(tidImei) Then
                Dim tmpHasg As Hashtable = CType(sendCmdList.Item(tidImei), Hashtable)

                For Each tmpDe As DictionaryEntry In tmpHasg
                    RaiseEvent NeedSendToTerminal(tmpDe.Value, ip, port, CType(tmpDe.Value, Byte()))
                    Exit For
                Next

            End If
            ' Logged after dispatch, so the log entry follows any replies and events for this
            ' packet.
            If writeLog Then
                My.Application.Log.WriteEntry(String.Format("recdata from{0},ip:{1},port:{2},recstr:{3},entirePacket:{4},cmd:{5}", tidImei, ip, port, ASCIIEncoding.ASCII.GetString(entirePacket), BitConverter.ToString(entirePacket), System.Enum.GetName(GetType(EnumAndroidUdpCmd), cmd)))
            End If

        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "packetManager_RecEntirePacket:" & BitConverter.ToString(entirePacket))
        End Try
    End Sub
    ''' <summary>
    ''' Thread-pool entry point. It unpacks the six-element array built by the order-end handler
    ''' (company id, call index, call record, fare, track points, distance) and passes the values to
    ''' BatchWriteHistoryData.
    ''' </summary>
    Public Sub BatchWriteHistoryDataThread(ByVal o As Object)
        Dim companyID As String = CType(o(0), String)
        Dim callIndex As UInt16 = CType(o(1), UInt16)
        Dim auccm As ClassAndroidUdpClientCallMsg = CType(o(2), ClassAndroidUdpClientCallMsg)
        Dim fee As Decimal = CType(o(3), Decimal)
        Dim smList As List(Of ClassSendMsg) = CType(o(4), List(Of ClassSendMsg))
        Dim distance As Decimal = CType(o(5), Decimal)
        BatchWriteHistoryData(companyID, callIndex, auccm, fee, smList, distance)
    End Sub
    ''' <summary>
    ''' Writes a history route for a finished order unless one already exists. Track points are
    ''' filtered and packed at 8 bytes each, so 10 points give 80 bytes, and a Nothing list gives an
    ''' empty array. Failures are only logged.
    ''' </summary>
    Public Sub BatchWriteHistoryData(ByVal companyID As String, ByVal callIndex As UInt16, ByVal auccm As ClassAndroidUdpClientCallMsg, ByVal fee As Decimal, ByVal smList As List(Of ClassSendMsg), ByVal distance As Decimal)
        Try
            ' The road name is the call index as text. A stored route is therefore matched by call
            ' index, caller and vehicle number.
            Dim tmpHRI As ClassHistoryRoadInfo = historyRoadInfoManager.GetClassByRoadNameTidVehicleno(_databaseStr, CType(callIndex, String), auccm.callPhone, auccm.ackVno)
            If tmpHRI Is Nothing Then
                tmpHRI = New ClassHistoryRoadInfo
                Dim roadpoints() As Byte
                '经度 ：253740 X118142
                '纬度 ：37617 X 30634
                ReDim roadpoints(-1)
                ' The four filters run in this order, and each one receives the result of the one
                ' before.
                If Not smList Is Nothing Then
                    smList = ModulePublicFunction.FilterByAngle(smList)
                    smList = ModulePublicFunction.FilterByLng(smList)
                    smList = ModulePublicFunction.FilterByLat(smList)
                    smList = ModulePublicFunction.FilterByK(smList)
                    For Each sm As ClassSendMsg In smList
                        ' Each point takes 8 bytes: the ConvertSingleToArray output for longitude
                        ' at offset 0 and for latitude at offset 4.
                        Dim tmpRoadPoint(7) As Byte
                        Dim tmpbytes() As Byte
                        tmpbytes = ConvertSingleToArray(sm.MyRecLongtitude)
                        System.Array.Copy(tmpbytes, 0, tmpRoadPoint, 0, tmpbytes.Length)
                        tmpbytes = ConvertSingleToArray(sm.MyRecLatitude)
                        System.Array.Copy(tmpbytes, 0, tmpRoadPoint, 4, tmpbytes.Length)
                        Dim originallen As Integer = roadpoints.Length
                        ' The buffer grows by 8 bytes for each point through ReDim Preserve.
                        ReDim Preserve roadpoints(roadpoints.Length + tmpRoadPoint.Length - 1)
                        System.Array.Copy(tmpRoadPoint, 0, roadpoints, originallen, tmpRoadPoint.Length)
                    Next
                End If
                With tmpHRI
                    .createDate = Now
                    .departure = auccm.depAddr
                    .destination = auccm.destAddr
                    .distance = CType(distance, Double)
                    ' The duration is the number of whole seconds between the call's start and end
                    ' times. The fare is stored as text in details.
                    .duration = CType(DateDiff(DateInterval.Second, auccm.startTime, auccm.endTime), Int32)
                    .endDate = auccm.endTime
                    .roadName = CType(callIndex, String)
                    .roadPoints = roadpoints
                    .startDate = auccm.startTime
                    .terminalid = auccm.callPhone
                    .vehicleno = auccm.ackVno
                    .details = CType(fee, String)
                    .send_Company = auccm.companyID
                    My.Application.Log.WriteEntry("写入历史线路数据" & tmpHRI.ToString)
                End With
                historyRoadInfoManager.Insert(_databaseStr, tmpHRI)
            Else
                My.Application.Log.WriteEntry(String.Format("历史线路数据已存在,callIndex:{0},callPhone:{1},companyid:{2}", callIndex, auccm.callPhone, companyID))
            End If

        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "BatchWriteHistoryData")
        End Try

    End Sub
    ''' <summary>
    ''' Four bytes: the echoed serial, then the call index.
    ''' </summary>
    Public Function GetPassengerOnCarAckBytes(ByVal callINdex As UInt16, ByVal ackSerialNo As UInt16) As Byte()
        Dim resultBytes(CInt(3)) As Byte
        Dim i As Integer = 0

        Dim tmpacsBytes() As Byte
        tmpacsBytes = CType(ConvertShortToArray(ackSerialNo), Byte())
        Array.Copy(tmpacsBytes, 0, resultBytes, i, tmpacsBytes.Length)
        i += tmpacsBytes.Length
        Dim tmpCallIndexBytes() As Byte
        tmpCallIndexBytes = CType(ConvertShortToArray(callINdex), Byte())
        Array.Copy(tmpCallIndexBytes, 0, resultBytes, i, tmpCallIndexBytes.Length)
        i += tmpCallIndexBytes.Length

        Return resultBytes
    End Function
    ''' <summary>
    ''' Ten bytes for the driver: the serial (2), the call index (2), then the distance and fare,
    ''' each scaled by 100 and BCD-encoded to 6 digits. A distance of 12.34 is sent as 1234
    ''' hundredths.
    ''' </summary>
    Public Function GetDDOverAckBytes(ByVal callINdex As UInt16, ByVal ackSerialNo As UInt16, ByVal distance As Decimal, ByVal fee As Decimal) As Byte()
        Dim resultBytes(CInt(9)) As Byte
        Dim i As Integer = 0

        Dim tmpacsBytes() As Byte
        tmpacsBytes = CType(ConvertShortToArray(ackSerialNo), Byte())
        Array.Copy(tmpacsBytes, 0, resultBytes, i, tmpacsBytes.Length)
        i += tmpacsBytes.Length
        Dim tmpCallIndexBytes() As Byte
        tmpCallIndexBytes = CType(ConvertShortToArray(callINdex), Byte())
        Array.Copy(tmpCallIndexBytes, 0, resultBytes, i, tmpCallIndexBytes.Length)
        i += tmpCallIndexBytes.Length
        Dim tmpDistanceBytes() As Byte
        tmpDistanceBytes = CType(GetBCDArray(CStr(distance * 100), 6), Byte())
        Array.Copy(tmpDistanceBytes, 0, resultBytes, i, tmpDistanceBytes.Length)
        i += tmpDistanceBytes.Length
        Dim tmpFeeBytes() As Byte
        tmpFeeBytes = CType(GetBCDArray(CStr(fee * 100), 6), Byte())
        Array.Copy(tmpFeeBytes, 0, resultBytes, i, tmpFeeBytes.Length)
        i += tmpFeeBytes.Length
        Return resultBytes
    End Function
    ''' <summary>
    ''' Eight bytes for the caller: the call index (2), then the same BCD distance and fare as the
    ''' ten-byte overload, without the serial.
    ''' </summary>
    Public Function GetDDOverAckBytes(ByVal callINdex As UInt16, ByVal distance As Decimal, ByVal fee As Decimal) As Byte()
        Dim resultBytes(CInt(7)) As Byte
        Dim i As Integer = 0

        Dim tmpCallIndexBytes() As Byte
        tmpCallIndexBytes = CType(ConvertShortToArray(callINdex), Byte())
        Array.Copy(tmpCallIndexBytes, 0, resultBytes, i, tmpCallIndexBytes.Length)
        i += tmpCallIndexBytes.Length
        Dim tmpDistanceBytes() As Byte
        tmpDistanceBytes = CType(GetBCDArray(CStr(distance * 100), 6), Byte())
        Array.Copy(tmpDistanceBytes, 0, resultBytes, i, tmpDistanceBytes.Length)
        i += tmpDistanceBytes.Length
        Dim tmpFeeBytes() As Byte
        tmpFeeBytes = CType(GetBCDArray(CStr(fee * 100), 6), Byte())
        Array.Copy(tmpFeeBytes, 0, resultBytes, i, tmpFeeBytes.Length)
        i += tmpFeeBytes.Length
        Return resultBytes
    End Function
    ''' <summary>
    ''' Three bytes: a 2-byte number, then the result byte. Cancel notices pass a call index as the
    ''' number instead of a serial.
    ''' </summary>
    Public Function GetNormalAckBytes(ByVal serialNO As UInt16, ByVal ackResult As EnumTaxiCallAckResult) As Byte()
        Dim resultList(CInt(2)) As Byte
        Dim i As Integer = 0
        Dim tmpbytes() As Byte = CType(ConvertShortToArray(serialNO), Byte())
        Array.Copy(tmpbytes, 0, resultList, i, tmpbytes.Length)
        i += tmpbytes.Length
        resultList(i) = CType(ackResult, Byte)
        Return resultList
    End Function
    ''' <summary>
    ''' Three bytes: the call index, then the result. This is sent to drivers who lost a grab.
    ''' </summary>
    Public Function GetQiangDanAckToOther(ByVal callINdex As UInt16, ByVal ackResult As EnumTaxiCallAckResult) As Byte()
        Dim resultList(CInt(2)) As Byte
        Dim i As Integer = 0
        Dim tmpbytes() As Byte = CType(ConvertShortToArray(callINdex), Byte())
        Array.Copy(tmpbytes, 0, resultList, i, tmpbytes.Length)
        i += tmpbytes.Length
        resultList(i) = CType(ackResult, Byte)
        Return resultList
    End Function
    ''' <summary>
    ''' Grab reply: serial (2), result (1), call index (2), tid length (1), the tid, then departure
    ''' longitude and latitude scaled by 100000 as 8 BCD digits each, then phone length (1) and the
    ''' phone.
    ''' </summary>
    Public Function GetQiangDanDriverAckBytes(ByVal qdResult As EnumTaxiCallAckResult, ByVal callIndex As UInt16, akcSerialNo As UInt16, ByVal passengerTid As String, ByVal passengerDepartLng As Decimal, ByVal passengerDepartLat As Decimal, ByVal passengerPhone As String) As Byte()
        '司机抢单应答 	1 	地点相关信息 	查看‘地点相关信息’定义 	P2P 	EA 0C 
        '1 	乘客手机技术参数1数据 	1字节的技术参数的长度 + 技术参数信息 	出租车命令客户端 	P2PEA0B
        '司机抢单应答，00 00 0C 7E EA 0C 19 47 00 00 10 37 44 59 39 30 39 30 2A 00 01 00 0C 00 6D 81 FE 7F 8E 00 0F A6 71 00 0C 33 34 37 30 34 33 31 34 37 36 33 36 31 31 00 00 00 00 00 00 00 00 00 00 01 EC AD 00, FF D8 E0 7E 7D 7D , 72812755
        Dim termSerialBytes() As Byte = System.Text.Encoding.ASCII.GetBytes(passengerTid)
        Dim passengerPhoneBytes() As Byte = System.Text.Encoding.ASCII.GetBytes(passengerPhone)
        Dim i As Integer = 0
        ' 6 covers the serial, result, call index and tid length, and 4 + 4 covers the
        ' coordinates. With an 11-character tid and an 11-character phone, this gives
        ' 6+11+4+4+1+11 = 37 bytes.
        Dim resultBytes(CInt(6 + termSerialBytes.Length + 4 + 4 + 1 + passengerPhoneBytes.Length - 1)) As Byte
        Dim tmpbytes() As Byte = CType(ConvertShortToArray(akcSerialNo), Byte())
        Array.Copy(tmpbytes, 0, resultBytes, i, tmpbytes.Length)
        i += tmpbytes.Length
        resultBytes(i) = CType(qdResult, Byte)
        i += 1
        tmpbytes = CType(ConvertShortToArray(callIndex), Byte())
        Array.Copy(tmpbytes, 0, resultBytes, i, tmpbytes.Length)
        i += tmpbytes.Length
        resultBytes(i) = CType(termSerialBytes.Length, Byte)
        i += 1
        Array.Copy(termSerialBytes, 0, resultBytes, i, termSerialBytes.Length)

        i += termSerialBytes.Length
        ' A Decimal value of 118.142 times 100000 gives the digits 11814200.
        tmpbytes = CType(GetBCDArray(CStr(passengerDepartLng * 100000.0), 8), Byte())
        Array.Copy(tmpbytes, 0, resultBytes, i, tmpbytes.Length)
        i += tmpbytes.Length

        tmpbytes = CType(GetBCDArray(CStr(passengerDepartLat * 100000.0), 8), Byte())
        Array.Copy(tmpbytes, 0, resultBytes, i, tmpbytes.Length)
        i += tmpbytes.Length
        resultBytes(i) = CType(passengerPhoneBytes.Length, Byte)
        i += 1
        Array.Copy(passengerPhoneBytes, 0, resultBytes, i, passengerPhoneBytes.Length)
        Return resultBytes
    End Function
    ''' <summary>
    ''' Grab result for the caller and the winning driver: call index, vehicle number length and
    ''' bytes, driver tid length and ASCII tid, driver longitude and latitude as 4-byte integers
    ''' scaled by 100000, then phone length and phone.
    ''' </summary>
    Public Function GetCallResultACKBytes(ByVal callIndex As UInt16, ByVal ackVno As String, ByVal driverTid As String, ByVal driverPhone As String, ByVal driverSm As ClassSendMsg) As Byte()

        Dim ackVnoBytes() As Byte = CType(ConvertStringToArray(ackVno), Byte())
        Dim driverTidBytes() As Byte = System.Text.Encoding.ASCII.GetBytes(driverTid)
        Dim driverPhoneBytes() As Byte = System.Text.Encoding.ASCII.GetBytes(driverPhone)

        ' 3 covers the call index and the vehicle-number length byte.
        Dim replyBytes(CInt(3 + ackVnoBytes.Length + 1 + driverTidBytes.Length + 4 + 4 + 1 + driverPhoneBytes.Length - 1)) As Byte
        Dim i As Integer = 0
        Dim bytesA() As Byte = CType(ConvertShortToArray(callIndex), Byte())
        Array.Copy(bytesA, 0, replyBytes, i, bytesA.Length)
        i += bytesA.Length
        replyBytes(i) = CType(ackVnoBytes.Length, Byte)
        i += 1
        Array.Copy(ackVnoBytes, 0, replyBytes, i, ackVnoBytes.Length)
        i += ackVnoBytes.Length
        replyBytes(i) = CType(driverTidBytes.Length, Byte)
        i += 1
        Array.Copy(driverTidBytes, 0, replyBytes, i, driverTidBytes.Length)
        i += driverTidBytes.Length
        bytesA = ModulePacket.ConvertInt32ToArray(CUInt(driverSm.MyRecLongtitude * 100000.0))
        Array.Copy(bytesA, 0, replyBytes, i, bytesA.Length)
        i += bytesA.Length
        bytesA = ModulePacket.ConvertInt32ToArray(CUInt(driverSm.MyRecLatitude * 100000.0))
        Array.Copy(bytesA, 0, replyBytes, i, bytesA.Length)
        i += bytesA.Length
        replyBytes(i) = CType(driverPhoneBytes.Length, Byte)
        i += 1
        Array.Copy(driverPhoneBytes, 0, replyBytes, i, driverPhoneBytes.Length)

        Return replyBytes
    End Function

    ''' <summary>
    ''' Forwards the stored body under the forwarding command through SendCommandToTer. It is
    ''' therefore kept for resend and sent at once only if tid is logged in. Failures are logged.
    ''' </summary>
    Public Sub SendTransData(ByVal tid As String, ByVal deviceType As EnumAccessDeviceType, ByVal userType As EnumClientUserType, ByVal transEntireData() As Byte)
        Try
            SendCommandToTer(EnumAndroidUdpCmd.转发数据转发, transEntireData, tid, deviceType, userType)
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "SendTransdata")
        End Try
    End Sub

    ''' <summary>
    ''' Appends the call index to the call details and sends the result to each id in the list,
    ''' using the caller's source as the device type. Because the array is passed ByVal, ReDim
    ''' Preserve makes a new local array, and the caller's copy keeps its original length.
    ''' </summary>
    Public Sub SendCallMsgToDriver(ByVal tidList As List(Of String), ByVal tcm As ClassTaxiCallMsg, ByVal callInfoBytes() As Byte, ByVal callIndex As UInt16)
        Try

            Dim callIndexBytes() As Byte = CType(ConvertShortToArray(callIndex), Byte())
            Dim lastPosition As Integer = callInfoBytes.Length
            ' Grows the local array by 2 bytes to hold the call index.
            ReDim Preserve callInfoBytes(CInt(callInfoBytes.Length + 2 - 1))
            Array.Copy(callIndexBytes, 0, callInfoBytes, lastPosition, callIndexBytes.Length)
            Dim str As New StringBuilder
            For Each tid As String In tidList
                ' Every driver gets the same content, but SendCommandToTer gives each send its own
                ' serial and its own pending entry.
                SendCommandToTer(EnumAndroidUdpCmd.通知司机有乘客叫车, callInfoBytes, tid, tcm.callSrc, EnumClientUserType.汇联出租车)
                str.Append("," & tid)
            Next
            My.Application.Log.WriteEntry(String.Format("给司机发送信息" & str.ToString))
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "SendCallMsgToDriver")
        End Try

    End Sub
    ''' <summary>
    ''' Prefixes the converted content with its byte length as 2 bytes, so 3 content bytes give a
    ''' 5-byte result.
    ''' </summary>
    Public Function GetSendMsgBytes(ByVal content As String) As Byte()
        Dim resultBytes() As Byte
        Dim contentBytes() As Byte = CType(ConvertStringToArray(content), Byte())
        ReDim resultBytes(CInt(2 + contentBytes.Length - 1))
        Dim i As Integer = 0
        Dim tmpBytes() As Byte = CType(ConvertShortToArray(CType(contentBytes.Length, UInt16)), Byte())
        Array.Copy(tmpBytes, 0, resultBytes, i, tmpBytes.Length)
        i += tmpBytes.Length
        Array.Copy(contentBytes, 0, resultBytes, i, contentBytes.Length)
        Return resultBytes
    End Function
    ''' <summary>
    ''' Wraps the content in a frame and records it under tid and the new send serial in
    ''' sendCmdList. It then sends the frame at once only if tm has a login record for tid.
    ''' Otherwise the frame waits for the one-frame resend that follows each packet from that
    ''' terminal.
    ''' </summary>
    Public Sub SendCommandToTer(ByVal cmd As EnumAndroidUdpCmd, ByVal content() As Byte, ByVal tid As String, ByVal clientType As EnumAccessDeviceType, ByVal userType As EnumClientUserType)
        Try
            Dim sendSerialNo As UInt16
            Dim dataContent() As Byte = Escape(tid, content, cmd, clientType, userType, sendSerialNo)
            If sendCmdList.ContainsKey(tid) Then
                Dim tmpList As Hashtable = CType(sendCmdList.Item(tid), Hashtable)
                ' A serial that is already present keeps its earlier frame. Serials wrap after
                ' 65531, so a table that stays pending for a long time can meet repeats.
                If Not tmpList.ContainsKey(sendSerialNo) Then
                    tmpList.Add(sendSerialNo, dataContent)
                End If
            Else
                Dim tmpList As Hashtable
                tmpList = Hashtable.Synchronized(New Hashtable)
                tmpList.Add(sendSerialNo, dataContent)
                sendCmdList.Add(tid, tmpList)
            End If
            ' Terminals that are not logged in are skipped here, and their frame stays pending.
            Dim tmpTer As ClassTerminalLoginInfo = tm.IsContainsTerminal(tid)
            If Not tmpTer Is Nothing Then
                RaiseEvent NeedSendToTerminal(dataContent, tmpTer.tIP, tmpTer.tPort, dataContent)
            End If

        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "SendCommandToTer")
        End Try
    End Sub
    ''' <summary>
    ''' Saves the pending table to udpCmd.mem and overwrites the file.
    ''' </summary>
    Public Sub SaveCmdHash()
        ModulePublicFunction.SaveMemFileFromHashtable(cmdHashFile, sendCmdList, "SaveCmdHash", System.IO.FileMode.Create)
    End Sub
    ''' <summary>
    ''' Replaces the pending table with the file's contents. A Nothing result leaves the current
    ''' table in place.
    ''' </summary>
    Public Sub ReadCmdHash()
        Dim newhash As Hashtable = ModulePublicFunction.ReadMemFile2Hashtable(cmdHashFile)
        If Not newhash Is Nothing Then
            sendCmdList = newhash
        End If
    End Sub
    ''' <summary>
    ''' Drops one pending frame once its serial is acknowledged. An unknown tid or serial is
    ''' ignored, because a missing Hashtable key reads as Nothing.
    ''' </summary>
    Public Sub RemoveCmdBySerialNo(ByVal tid As String, ByVal ackSerialNo As UInt16)
        Dim tmpHash As Hashtable = CType(sendCmdList.Item(tid), Hashtable)
        If Not tmpHash Is Nothing Then
            If tmpHash.ContainsKey(ackSerialNo) Then
                tmpHash.Remove(ackSerialNo)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds an outgoing frame and returns its new serial through sendSerialNo. The header order
    ''' is the same as the order packetManager_RecEntirePacket parses.
    ''' </summary>
    Public Function Escape(ByVal tid As String, ByVal content() As Byte, ByVal cmd As EnumAndroidUdpCmd, ByVal deviceType As EnumAccessDeviceType, ByVal userType As EnumClientUserType, ByRef sendSerialNo As UInt16) As Byte()
        Dim tmpbytes() As Byte = System.Text.ASCIIEncoding.ASCII.GetBytes(tid)
        Dim resultBytes() As Byte
        ' The size is 5 (head, serial, command) + tid + 2 (user and device type) + 1 (tid length)
        ' + 2 (content length) + content + 1 + 2 (end marker). An 11-character tid with 3 content
        ' bytes gives 29 bytes.
        ReDim resultBytes(CInt(5 + tmpbytes.Length + 2 + 1 + 2 + content.Length + 1 + 2 - 1))
        Dim i As Integer = 0
        Dim bytesA As Byte()

        ReDim bytesA(-1)
        Array.Copy(headBytes, 0, resultBytes, i, headBytes.Length)
        i += headBytes.Length
        ' Every frame, acks included, uses up a serial from the shared counter.
        sendSerialNo = GetSerialNo()
        bytesA = CType(ConvertShortToArray(sendSerialNo), Byte())
        Array.Copy(bytesA, 0, resultBytes, i, bytesA.Length)
        i += bytesA.Length
        resultBytes(i) = CType(cmd, Byte)
        i += 1
        resultBytes(i) = CType(userType, Byte)
        i += 1
        resultBytes(i) = CType(deviceType, Byte)
        i += 1
        resultBytes(i) = CType(tmpbytes.Length, Byte)
        i += 1
        Array.Copy(tmpbytes, 0, resultBytes, i, tmpbytes.Length)
        i += tmpbytes.Length
        bytesA = CType(ConvertShortToArray(CType(content.Length, UInt16)), Byte())
        Array.Copy(bytesA, 0, resultBytes, i, bytesA.Length)

        i += bytesA.Length
        Array.Copy(content, 0, resultBytes, i, content.Length)
        i += content.Length
        ' This byte is skipped and stays 0, so three bytes follow the content: this byte and the
        ' two-byte end marker.
        i += 1
        Array.Copy(endBytes, 0, resultBytes, i, endBytes.Length)
        Return resultBytes
    End Function
    ''' <summary>
    ''' Multimedia ack: serial (2), result (1), path length (1), then the path, so 4 bytes plus the
    ''' path. It is sent straight to ip:port and is not kept for resend.
    ''' </summary>
    Public Sub SendCommandMultiMediaAckToTer(ByVal cmd As EnumAndroidUdpCmd, ByVal ip As String, ByVal port As Integer, ByVal tid As String, ByVal clientType As EnumAccessDeviceType, ByVal userType As EnumClientUserType, ByVal result As EnumTaxiCallAckResult, ByVal ackSerialNo As UInt16, ByVal multiMediaDir As String)
        Try

            Dim maxid As Integer
            Dim ackfronthead() As Byte
            Dim fromDescBytes() As Byte

            fromDescBytes = CType(ConvertStringToArray(multiMediaDir), Byte())
            ReDim ackfronthead(CInt(4 + fromDescBytes.Length - 1))
            maxid = 0
            Dim tmpbytes2() As Byte = CType(ConvertShortToArray(ackSerialNo), Byte())
            Array.Copy(tmpbytes2, 0, ackfronthead, maxid, tmpbytes2.Length)
            maxid += tmpbytes2.Length
            ackfronthead(maxid) = CType(result, Byte)
            maxid += 1
            ackfronthead(maxid) = CType(fromDescBytes.Length, Byte)
            maxid += 1
            Array.Copy(fromDescBytes, 0, ackfronthead, maxid, fromDescBytes.Length)
            Dim sendSerialNo As UInt16
            Dim dataContent() As Byte = Escape(tid, ackfronthead, cmd, clientType, userType, sendSerialNo)
            RaiseEvent NeedSendToTerminal(dataContent, ip, port, dataContent)
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "SendCommandMultiMediaAckToTer")
        End Try

    End Sub

    ''' <summary>
    ''' Call ack to a known address: serial (2), result (1), call index (2), reason length (1), then
    ''' the reason. That is 6 bytes plus the reason, and an empty reason gives 6 bytes. It is sent
    ''' directly and is not kept for resend.
    ''' </summary>
    Public Sub SendCommandCallMsgAckToTer(ByVal cmd As EnumAndroidUdpCmd, ByVal ip As String, ByVal port As Integer, ByVal tid As String, ByVal clientType As EnumAccessDeviceType, ByVal userType As EnumClientUserType, ByVal result As EnumTaxiCallAckResult, ByVal ackSerialNo As UInt16, ByVal failReason As String, ByVal callIndex As UInt16)
        Try

            Dim maxid As Integer

            Dim fromDescBytes() As Byte
            fromDescBytes = CType(ConvertStringToArray(failReason), Byte())
            ' 6 covers the serial, result, call index and reason length.
            Dim ackfronthead(CInt(6 + fromDescBytes.Length - 1)) As Byte
            ' 6 = 编号+标识+地点描述长度 + 呼叫索引
            maxid = 0
            Dim tmpbytes2() As Byte = CType(ConvertShortToArray(ackSerialNo), Byte())
            Array.Copy(tmpbytes2, 0, ackfronthead, maxid, tmpbytes2.Length)
            maxid += tmpbytes2.Length
            ackfronthead(maxid) = CType(result, Byte)
            maxid += 1
            tmpbytes2 = CType(ConvertShortToArray(callIndex), Byte())
            Array.Copy(tmpbytes2, 0, ackfronthead, maxid, tmpbytes2.Length)
            maxid += tmpbytes2.Length
            ackfronthead(maxid) = CType(fromDescBytes.Length, Byte)
            maxid += 1
            Array.Copy(fromDescBytes, 0, ackfronthead, maxid, fromDescBytes.Length)
            Dim sendSerialNo As UInt16
            Dim dataContent() As Byte = Escape(tid, ackfronthead, cmd, clientType, userType, sendSerialNo)
            RaiseEvent NeedSendToTerminal(dataContent, ip, port, dataContent)
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "SendCommandCallMsgAckToTer")
        End Try

    End Sub


    ''' <summary>
    ''' Wraps ready-made content and sends it straight to ip:port. Callers put the echoed serial
    ''' inside content themselves.
    ''' </summary>
    Public Sub SendCommandAckToTer(ByVal cmd As EnumAndroidUdpCmd, ByVal ip As String, ByVal port As Integer, ByVal tid As String, ByVal clientType As EnumAccessDeviceType, ByVal userType As EnumClientUserType, ByVal content() As Byte, ByVal ackSerialNo As UInt16)
        Try
            Dim sendSerialNo As UInt16
            Dim dataContent() As Byte = Escape(tid, content, cmd, clientType, userType, sendSerialNo)
            RaiseEvent NeedSendToTerminal(dataContent, ip, port, dataContent)
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "SendCommandAckToTer")
        End Try

    End Sub

    ''' <summary>
    ''' Plain ack: the echoed serial and the result byte, sent straight to ip:port.
    ''' </summary>
    Public Sub SendCommandAckToTer(ByVal cmd As EnumAndroidUdpCmd, ByVal ip As String, ByVal port As Integer, ByVal tid As String, ByVal clientType As EnumAccessDeviceType, ByVal userType As EnumClientUserType, ByVal result As EnumTaxiCallAckResult, ByVal ackSerialNo As UInt16)
        Try
            ' Three bytes: the serial, then the result.
            Dim accept_bytes(CInt(2)) As Byte
            Dim accept_i As Integer = 0
            Dim tmpbytes() As Byte = CType(ConvertShortToArray(ackSerialNo), Byte())
            Array.Copy(tmpbytes, 0, accept_bytes, accept_i, tmpbytes.Length)
            accept_i += tmpbytes.Length
            accept_bytes(accept_i) = CType(result, Byte)

            Dim sendSerialNo As UInt16
            Dim dataContent() As Byte = Escape(tid, accept_bytes, cmd, clientType, userType, sendSerialNo)
            RaiseEvent NeedSendToTerminal(dataContent, ip, port, dataContent)
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "SendCommandAckToTer")
        End Try
    End Sub
    ''' <summary>
    ''' Works like SendCommandToTer, but sends to the given address and does not record the frame
    ''' for resend.
    ''' </summary>
    Public Sub SendCommandToTerDirect(ByVal cmd As EnumAndroidUdpCmd, ByVal content() As Byte, ByVal ip As String, ByVal port As Integer, ByVal tid As String, ByVal clientType As EnumAccessDeviceType, ByVal userType As EnumClientUserType)
        Try
            Dim sendSerialNo As UInt16
            Dim dataContent() As Byte = Escape(tid, content, cmd, clientType, userType, sendSerialNo)
            RaiseEvent NeedSendToTerminal(dataContent, ip, port, dataContent)
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "SendCommandToTerDirect")
        End Try
    End Sub

    ''' <summary>
    ''' Logs the packets the batcher rejects, when the batcher asks for logging.
    ''' </summary>
    Private Sub packetManager_RecEntirePacketLog(ByVal sender As Object, ByVal entirePakcet As System.Array, ByVal isWriteLog As Boolean) Handles packetManager.RecEntirePacketLog
        If isWriteLog Then
            My.Application.Log.WriteEntry(String.Format("收到错误的数据包：{0}", BitConverter.ToString(CType(entirePakcet, Byte()))))
        End If
    End Sub


    ''' <summary>
    ''' Tells the caller that a call timed out with no answer: serial 0, the call index from
    ''' cm.callID, and fixed iOS device and passenger user types. It goes through the queued
    ''' overload, so the frame is also kept for resend.
    ''' </summary>
    Private Sub companyManager_NeedSendTimeOutEvent(ByVal sender As Object, ByVal cm As ClassAndroidUdpClientCallMsg, ByVal companyID As String) Handles companyManager.NeedSendTimeOutEvent
        Try
            SendCommandCallMsgAckToTer(EnumAndroidUdpCmd.语音呼叫应答, cm.passengerTid, EnumAccessDeviceType.中科软IOS客户端, EnumClientUserType.汇联乘客, EnumTaxiCallAckResult.无服务_超时无应答, 0, "超时无应答", CType(cm.callID, UInt16))
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "companyManager_NeedSendTimeOutEvent")
        End Try

    End Sub

    ''' <summary>
    ''' Builds the same payload as the address overload, but sends it through SendCommandToTer. The
    ''' frame is recorded for resend and sent at once only when tid is logged in.
    ''' </summary>
    Public Sub SendCommandCallMsgAckToTer(ByVal cmd As EnumAndroidUdpCmd, ByVal tid As String, ByVal clientType As EnumAccessDeviceType, ByVal userType As EnumClientUserType, ByVal result As EnumTaxiCallAckResult, ByVal ackSerialNo As UInt16, ByVal failReason As String, ByVal callIndex As UInt16)
        Try

            Dim maxid As Integer

            Dim fromDescBytes() As Byte
            fromDescBytes = CType(ConvertStringToArray(failReason), Byte())
            Dim ackfronthead(CInt(6 + fromDescBytes.Length - 1)) As Byte
            ' 6 = 编号+标识+地点描述长度 + 呼叫索引
            maxid = 0
            Dim tmpbytes2() As Byte = CType(ConvertShortToArray(ackSerialNo), Byte())
            Array.Copy(tmpbytes2, 0, ackfronthead, maxid, tmpbytes2.Length)
            maxid += tmpbytes2.Length
            ackfronthead(maxid) = CType(result, Byte)
            maxid += 1
            tmpbytes2 = CType(ConvertShortToArray(callIndex), Byte())
            Array.Copy(tmpbytes2, 0, ackfronthead, maxid, tmpbytes2.Length)
            maxid += tmpbytes2.Length
            ackfronthead(maxid) = CType(fromDescBytes.Length, Byte)
            maxid += 1
            Array.Copy(fromDescBytes, 0, ackfronthead, maxid, fromDescBytes.Length)
            SendCommandToTer(cmd, ackfronthead, tid, clientType, userType)
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "SendCommandCallMsgAckToTer")
        End Try
    End Sub

End Class
End Namespace

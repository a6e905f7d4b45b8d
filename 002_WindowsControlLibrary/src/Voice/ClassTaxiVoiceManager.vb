Imports System.Text
Imports System.Data.SqlClient
Imports System.IO
Imports WindowsControlLibrary.LcqxtSms
Imports WindowsControlLibrary.Voice.ClassTaxiVoiceUserID

Namespace Voice
    ''' <summary>
    ''' Sits between voice terminals and the taxi-order side. Framed packets are parsed, handled per
    ''' command against a per-user ClassTaxiVoiceUserID session in voiceHash, and answered through
    ''' ModuleFunction.SendAckCmd. Text orders become broadcast call packets, and driver grabs are
    ''' settled through the session's SetCallVoiceAcked callbacks. Session events are re-raised to
    ''' this class's own subscribers. Call INitZipCode before orders arrive, because zipCodeManager,
    ''' taxiCompanyInfoManager and databaseStr are filled there. Call ReadVoiceHash before the first
    ''' session is created so that saved call indexes can be restored.
    ''' </summary>
    <Serializable()> _
    Public Class ClassTaxiVoiceManager

        ''' <summary>
        ''' Used only by EndTaxiDriverHttp, which inserts a driver-ack row with empty driver fields
        ''' when the order row shows the passenger cancelled.
        ''' </summary>
        Private taxiDriverAckInfoManager As New ClassTaxiDriverAckInfoManager

        ''' <summary>
        ''' Raised once at the end of INitZipCode, after both managers have loaded from the
        ''' database, so subscribers get the filled instances.
        ''' </summary>
        Public Event DBInitOk(ByVal sender As Object, ByVal zipCodeManager As ClassZipCodeManager, ByVal tci As ClassTaxiCompanyInfoManager)
        ''' <summary>
        ''' Raised by BatchRec when a buffer cannot yield a packet. Both byte arguments are the
        ''' received bytes; the last one is what BatchRec kept in remainData for the next call.
        ''' </summary>
        Public Event RecErrPacket(ByVal o As Object, ByVal errPacket As Byte(), ByVal remainPacket As Byte())
        ''' <summary>
        ''' Raised by both success callbacks after the winning driver has been confirmed and the
        ''' broadcast attempted. The driverAddr argument is empty unless the grab carried the
        ''' navigation flag and the reverse-geocode lookup answered "ok".
        ''' </summary>
        Public Event RecDriverAck(ByVal o As Object, ByVal ackTid As String, ByVal ackVno As String, ByVal ackDriverPhone As String, ByVal callIndex As UInt16, ByVal companyID As String, ByVal callPhoneNum As String, ByVal driverAddr As String, ByVal callSrc As EnumAccessDeviceType, ByVal ackLng As Double, ByVal ackLat As Double)
        ''' <summary>
        ''' Raised for every grab outcome, not only for sent messages. On failures the driver,
        ''' address, company and SMS fields are empty strings and result carries the reason; on
        ''' success sendSms holds the composed text, with a suffix when no SMS went out.
        ''' </summary>
        Public Event SendTaxiCallSms(ByVal o As Object, ByVal callPhone As String, ByVal ackTid As String, ByVal ackVno As String, ByVal ackDriverPhone As String, ByVal ackAddr As String, ByVal taxiCompanyName As String, ByVal result As EnumVoiceCmdResult, ByVal callId As UInt16, ByVal companyID As String, ByVal sendSms As String, ByVal callSrc As EnumAccessDeviceType, ByVal lng As Decimal, ByVal lat As Decimal)
        ''' <summary>
        ''' Raised for the 人工派单消息转发 command, with the phone number read from the packet payload and
        ''' the sending terminal's tid.
        ''' </summary>
        Public Event NeedSendCallPhoneToMobile(ByVal o As Object, ByVal callPhone As String, ByVal ackTid As String)
        ''' <summary>
        ''' Raised when a terminal asks to upload call voice. callId is 0 on every failure path and
        ''' the session-assigned ID on success.
        ''' </summary>
        Public Event TaxiCall(ByVal o As Object, ByVal phoneNum As String, ByVal callSrc As EnumAccessDeviceType, ByVal callChannel As Byte, ByVal result As EnumVoiceCmdResult, ByVal callId As UInt16, ByVal companyID As String, ByVal callData As Byte(), ByVal lng As Decimal, ByVal lat As Decimal)
        ''' <summary>
        ''' Re-raised unchanged from any session through TaxiCallVoiceRcvEndSubEvent.
        ''' </summary>
        Public Event TaxiCallVoiceRcvEnd(ByVal o As Object, ByVal phoneNum As String, ByVal callSrc As EnumAccessDeviceType, ByVal callChannel As Byte, ByVal result As EnumVoiceCmdResult, ByVal callId As UInt16, ByVal companyID As String, ByVal callData As Byte(), ByVal dbSn As Integer)
        ''' <summary>
        ''' Raised by both success callbacks. The non-voice path fills departure and destination
        ''' from the order row, while the voice path passes empty strings.
        ''' </summary>
        Public Event NeedSendCallUserinfoToDriver(ByVal sender As Object, ByVal callPhone As String, ByVal depAddr As String, ByVal destAddr As String, ByVal ackTid As String, ByVal ackVno As String)


        ''' <summary>
        ''' Reads order rows by call ID plus phone number and updates a row's call ID and departure
        ''' address when a text order is dispatched.
        ''' </summary>
        Private taxiCallMsgManager As New ClassTaxiCallMsgManager()
        ''' <summary>
        ''' Relayed unchanged from each session's userCallAckEvent through userCallAck.
        ''' </summary>
        Public Event userCallAckEvent(ByVal o As Object, ByVal callDate As DateTime, ByVal callIndex As UShort, ByVal callPhoneNum As String, ByVal callSrc As EnumAccessDeviceType, ByVal userID As String, ByVal acked As EnumTaxiCallAckResult)
        ''' <summary>
        ''' Relayed unchanged from each session's speakOverEvent through SubSpeakOverEvent.
        ''' </summary>
        Public Event SpeakOverEvent(ByVal o As Object, ByVal tid As String, ByVal channelId As Byte, ByVal startTime As DateTime, ByVal endTime As DateTime, ByVal data As Byte(), ByVal userID As String)

        ''' <summary>
        ''' Frame start byte. BatchRec searches for it in incoming data, and GetAckCmd writes it
        ''' first in outgoing frames.
        ''' </summary>
        Private Const headFlag As Byte = &H7E
        ''' <summary>
        ''' Frame end byte. GetAckCmd writes this constant, while BatchRec compares against the
        ''' literal &amp;H7F through a local of the same name.
        ''' </summary>
        Private Const endFlag As Byte = &H7F

        ''' <summary>
        ''' Keyed by phone number. A hit blocks forwarding of a finished voice upload and skips a
        ''' text order. The Synchronized wrapper serializes single operations on the table.
        ''' </summary>
        Private blackPhoneHash As Hashtable = Hashtable.Synchronized(New Hashtable())
        ''' <summary>
        ''' Resolves a vehicle's plate and owner phone from the last 12 characters of a terminal ID
        ''' when a driver grabs an order.
        ''' </summary>
        Private vehicleInfoManager As New ClassVehicleInfoManager
        ''' <summary>
        ''' Filled by INitZipCode. Supplies the company list used to route text orders by address,
        ''' and the per-company name, service phone and SMS switch used after a successful grab.
        ''' </summary>
        Private taxiCompanyInfoManager As New ClassTaxiCompanyInfoManager

        ''' <summary>
        ''' Taken from the constructor. The grab callbacks use it as their log flag because they are
        ''' raised by sessions and receive no writeFile argument.
        ''' </summary>
        Dim _isWriteFileLog As Boolean = False
        ''' <summary>
        ''' The same log flag goes to the shared send cache. That cache is handed to sessions when
        ''' forwarding call voice, and entries are removed when terminals confirm 叫车语音下发 or 非语音叫车下发.
        ''' </summary>
        Public Sub New(ByVal isWriteLog As Boolean)
            _isWriteFileLog = isWriteLog
            voiceSendCache = New ClassTaxiVoiceSendCache(isWriteLog)
        End Sub

        ''' <summary>
        ''' A single cache shared by all sessions, keyed by command and terminal ID in the Remove
        ''' calls below.
        ''' </summary>
        Private voiceSendCache As ClassTaxiVoiceSendCache

        ''' <summary>
        ''' Maps a departure address to region and city names for company routing, and shortens
        ''' reverse-geocoded addresses through CompactAddrXian.
        ''' </summary>
        Private zipCodeManager As New ClassZipCodeManager

        ''' <summary>
        ''' Returns the live manager that this class keeps using, so changes made through it affect
        ''' routing here.
        ''' </summary>
        Public Function GetZipCodeManager() As ClassZipCodeManager
            Return zipCodeManager
        End Function
        ''' <summary>
        ''' Replaces the whole blacklist. Nothing keeps the current list, while an empty list clears
        ''' it. Because Clear runs first and Add throws on a repeated tel, a duplicate leaves the
        ''' table holding only the entries before it, and the exception reaches the caller since
        ''' nothing here catches it.
        ''' </summary>
        Public Sub SetBlackPhoneList(ByVal bpl As List(Of ClassTaxiCallPhoneBlack))
            If Not bpl Is Nothing Then
                blackPhoneHash.Clear()

                For Each model As ClassTaxiCallPhoneBlack In bpl
                    blackPhoneHash.Add(model.tel, model.Clone())
                Next

            End If
        End Sub

        ''' <summary>
        ''' Concatenates every session's position list in Hashtable enumeration order, so no order
        ''' between users can be relied on.
        ''' </summary>
        Public Function GetPositionList() As List(Of ClassSendMsg)
            Dim positionList As New List(Of ClassSendMsg)
            For Each tvI As ClassTaxiVoiceUserID In voiceHash.Values
                positionList.AddRange(tvI.GetPositionList())
            Next
            Return positionList
        End Function

        ''' <summary>
        ''' User ID to ClassTaxiVoiceUserID session. Only ChannelUpdate adds entries, on the first
        ''' login or heartbeat from a user ID, and nothing in this class removes them, so a logout
        ''' leaves the session object in place.
        ''' </summary>
        Private voiceHash As Hashtable = Hashtable.Synchronized(New Hashtable())

        ''' <summary>
        ''' User ID to ClassTaxiUserIDCallID, holding the last call index per user. It is filled by
        ''' SaveVoiceHash and ReadVoiceHash, and InitCallIDByUserID takes an entry out when it
        ''' restores it into a new session.
        ''' </summary>
        Private lastUserIdCallIdHash As Hashtable = Hashtable.Synchronized(New Hashtable())
        ''' <summary>
        ''' User ID to the session's driver-ack record table (a SortedDictionary of String to Date
        ''' in InitCallIDByUserID). It is persisted alongside the call indexes.
        ''' </summary>
        Private lastDriverAckHash As Hashtable = Hashtable.Synchronized(New Hashtable())


        ''' <summary>
        ''' Both snapshot files sit in the application directory, and SaveVoiceHash overwrites them
        ''' on each save.
        ''' </summary>
        Private voiceHashFile As String = My.Application.Info.DirectoryPath + "\voiceHash.mem"
        Private driverAckHashFile As String = My.Application.Info.DirectoryPath + "\driverAckHashFile.mem"

        ''' <summary>
        ''' Set by INitZipCode. Text-order dispatch, cancellation checks and the non-voice success
        ''' callback use this string rather than the dbStr passed into BatchRec.
        ''' </summary>
        Dim databaseStr As String = ""

        ''' <summary>
        ''' Snapshots each online session's call index and driver-ack record into the two tables,
        ''' then writes both files. Entries for users not currently online are kept in the tables
        ''' and written again, so offline users' indexes survive the save.
        ''' </summary>
        Public Sub SaveVoiceHash()
            Try

                For Each userVoice As ClassTaxiVoiceUserID In voiceHash.Values
                    Try
                        ' The Hashtable indexer yields Nothing for a missing key, so the first
                        ' save for a user creates the entry and later saves update it in place.
                        Dim userIDCallID As ClassTaxiUserIDCallID = lastUserIdCallIdHash(userVoice.UserId)
                        If userIDCallID Is Nothing Then
                            userIDCallID = New ClassTaxiUserIDCallID(userVoice.UserId, userVoice.GetCallIndex())
                            lastUserIdCallIdHash.Add(userVoice.UserId, userIDCallID)
                            My.Application.Log.WriteEntry(String.Format("保存,userID:{0},callIndex:{1}", userIDCallID.UserID, userIDCallID.CallID))
                        Else
                            userIDCallID.CallID = userVoice.GetCallIndex()
                        End If
                        ' Index assignment adds or replaces, so repeated saves never throw on an
                        ' existing key, unlike the Add used above.
                        lastDriverAckHash(userVoice.UserId) = userVoice.GetdriverAckRecordHash()
                    Catch ex As Exception
                        ' Each user is caught separately so one failing session does not stop the
                        ' others from being saved.
                        My.Application.Log.WriteException(ex, TraceEventType.Critical, "SaveVoiceHash111")
                    End Try

                Next


                ' FileMode.Create truncates any existing file, so each save replaces the previous
                ' snapshot rather than appending to it.
                ModulePublicFunction.SaveMemFileFromHashtable(voiceHashFile, lastUserIdCallIdHash, "SaveVoiceHashFile", FileMode.Create)

                '保存数据
                ModulePublicFunction.SaveMemFileFromHashtable(driverAckHashFile, lastDriverAckHash, "SaveDriverAckHashFile", FileMode.Create)
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "SaveVoiceHash")
            End Try

        End Sub

        ''' <summary>
        ''' Replaces each table only when its file read returns a table, so a missing or unreadable
        ''' file keeps whatever is in memory. It must run before sessions log in, because
        ''' InitCallIDByUserID reads these tables when a session is first created.
        ''' </summary>
        Public Sub ReadVoiceHash()
            Try
                Dim tmpLastUserIdCallIdHash As Hashtable = ModulePublicFunction.ReadMemFile2Hashtable(voiceHashFile)
                If Not tmpLastUserIdCallIdHash Is Nothing Then
                    lastUserIdCallIdHash = tmpLastUserIdCallIdHash
                End If

                Dim tmplastDriverAckHash As Hashtable = ModulePublicFunction.ReadMemFile2Hashtable(driverAckHashFile)
                If Not tmplastDriverAckHash Is Nothing Then
                    lastDriverAckHash = tmplastDriverAckHash
                End If

            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ReadVoiceHash")
            End Try
        End Sub


        ''' <summary>
        ''' Runs in this order: store the connection string, load zip codes, load companies, raise
        ''' DBInitOk. Nothing here catches exceptions, so a failure in either load reaches the
        ''' caller and the event is not raised.
        ''' </summary>
        Public Sub INitZipCode(ByVal dbStr As String)
            databaseStr = dbStr

            My.Application.Log.WriteEntry("开始初始化Zipcode")
            zipCodeManager.InitFromDB(dbStr)
            My.Application.Log.WriteEntry("结束初始化Zipcode，开始初始化taxicompanyInfo")

            taxiCompanyInfoManager.Init(dbStr)
            My.Application.Log.WriteEntry("结束初始化taxicompanyInfo")

            RaiseEvent DBInitOk(Me, zipCodeManager, taxiCompanyInfoManager)
        End Sub

        ''' <summary>
        ''' 根据用户ID得到lastUserIdCallIdHash中用户相关的CallID，用于设置ClassTaxiVoiceUserID的索引号。
        ''' </summary>
        ''' <param name="userID"></param>
        ''' <remarks></remarks>
        Public Sub InitCallIDByUserID(ByVal userID As String)
            Try
                ' Called by ChannelUpdate right after a new session is added to voiceHash, so the
                ' lookup below finds it. A user with no saved entry leaves the session at its own
                ' starting index.
                Dim UserIDcallID As ClassTaxiUserIDCallID = lastUserIdCallIdHash(userID)
                If Not UserIDcallID Is Nothing Then
                    Dim tvU As ClassTaxiVoiceUserID = voiceHash(UserIDcallID.UserID)
                    If Not tvU Is Nothing Then
                        ' Saved indexes above &HFFFA restart at 0, and anything else is restored
                        ' as is. For example, a saved 65533 makes the session start at 0, while a
                        ' saved 120 starts it at 120.
                        If UserIDcallID.CallID > &HFFFA Then
                            tvU.SetCallIndex(0)
                        Else
                            tvU.SetCallIndex(UserIDcallID.CallID)
                        End If

                        My.Application.Log.WriteEntry(String.Format("设置Hash中的,userID:{0},callIndex:{1}", UserIDcallID.UserID, UserIDcallID.CallID))
                    End If

                    For Each tu As ClassTaxiVoiceUserID In voiceHash.Values
                        If Not tu Is Nothing Then
                            My.Application.Log.WriteEntry(String.Format("读取Hash中的,userID:{0},callIndex:{1}", tu.UserId, tu.GetCallIndex))
                        End If
                    Next

                    ' Removing the entry makes the restore happen once per load. The next
                    ' SaveVoiceHash writes a fresh entry from the live session.
                    lastUserIdCallIdHash.Remove(userID)

                    ' The driver-ack table is copied into the session but left in
                    ' lastDriverAckHash, so SaveVoiceHash later overwrites it with the session's
                    ' current table.
                    Dim shash As SortedDictionary(Of String, Date) = lastDriverAckHash(userID)
                    If Not shash Is Nothing Then
                        tvU.SetdriverAckRecordHash(shash)
                        My.Application.Log.WriteEntry(String.Format("读取lastDriverAckHash中的,userID:{0},缓存接电司机数量:{1},接单详细:{2}", userID, shash.Count, tvU.GetDriverAckList))
                    End If
                End If

            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "InitCallIDByUserID" + userID)
            End Try


        End Sub

        ''' <summary>
        ''' Parses one frame from the front of the buffer. The layout is 0x7E, cmd (1), tid (10 BCD
        ''' bytes), userID (5 BCD bytes), channel (1), data length (2), data, 0x7F, so an empty-data
        ''' frame is 21 bytes. Incomplete bytes are carried in remainData, which the caller must
        ''' pass back by reference on the next read. Bytes after a complete frame are handled by a
        ''' recursive call.
        ''' </summary>
        Public Sub BatchRec(ByVal recBytes As Byte(), ByVal itcp As TITCP, ByVal isSingleTest As Boolean, ByVal writeFile As Boolean, ByRef remainData As Byte(), ByVal smsCustomerId As Integer, ByVal smsUserName As String, ByVal smsPwd As String, ByVal gaoDeKey As String, ByVal dbStr As String)
            Try
                ' A zero-length array, used as the empty payload for acks and passed through to
                ' sessions.
                Dim emptyData As Byte() = New Byte(0) {}
                Array.Resize(emptyData, 0)

                ' Leftover bytes go in front of the new read, and remainData is then emptied. Any
                ' later assignment in this call decides what is carried forward. remainData must
                ' not be Nothing, because its Length is read.
                If remainData.Length > 0 Then
                    recBytes = remainData.Concat(recBytes).ToArray()
                    ReDim Preserve remainData(-1)
                End If

                ' Under 21 bytes cannot hold a frame, so the whole buffer is kept and RecErrPacket
                ' is still raised, even when it is only a partial frame waiting for more data.
                If recBytes.Length < 21 Then
                    remainData = recBytes
                    RaiseEvent RecErrPacket(recBytes, recBytes, remainData)
                    Return
                End If

                ' Parsing starts at the first 0x7E. Any bytes before it are dropped once a
                ' complete frame is taken from this buffer.
                Dim startIndex As Integer = Array.IndexOf(recBytes, headFlag)

                '有开始标记并且与结束标记相隔不少于21个字节

                If startIndex >= 0 And (recBytes.Length - startIndex >= 21) Then
                    ' index walks the header fields. With startIndex 0 it is 20 once the length
                    ' field has been read.
                    Dim index As Integer = startIndex

                    Dim myEndFlag As Byte = recBytes(index)
                    index += 1

                    ' The byte is converted to the enum without a range check. An unknown value
                    ' matches no Case below and gets no reply.
                    Dim cmd As EnumVoiceCmd = recBytes(index)
                    index += 1

                    Dim tid As String = GetBCDStr(recBytes, 10, index)
                    index += 10

                    Dim userID As String = GetBCDStr(recBytes, 5, index)
                    index += 5

                    Dim channelID As Byte = recBytes(index)
                    index += 1

                    ' The same helper reads 2-byte fields from payloads in BatchRecEntirePacket.
                    Dim dataLen As UInt16 = GetShortFromByteArray(recBytes, index)
                    index += 2

                    ' The data plus the end byte must fit. For example, with startIndex 0 and
                    ' dataLen 4 the buffer needs 20 + 4 + 1 = 25 bytes. A shorter buffer is kept
                    ' whole, including any bytes before the head, and no error event is raised.
                    If recBytes.Length < index + dataLen + 1 Then
                        remainData = recBytes
                        Return
                    End If
                    ' When dataLen is 0, New Byte(-1) gives an empty array rather than failing.
                    Dim data As Byte() = New Byte(dataLen - 1) {}
                    Array.Copy(recBytes, index, data, 0, dataLen)
                    index += dataLen

                    Dim endFlag As Byte = recBytes(index)
                    index += 1

                    ' A correct end byte dispatches the frame. Any bytes after it are parsed by a
                    ' recursive call that shares the same remainData, so the deepest call decides
                    ' what is kept.
                    If endFlag = &H7F Then
                        BatchRecEntirePacket(userID, channelID, tid, itcp, writeFile, emptyData, isSingleTest, data, cmd, smsCustomerId, smsUserName, smsPwd, gaoDeKey, dbStr, recBytes)

                        If index < recBytes.Length Then
                            ' The array is created with one element and then resized to the exact
                            ' tail length before the copy.
                            Dim tmpBytes As Byte() = New Byte(0) {}
                            Array.Resize(tmpBytes, recBytes.Length - index)
                            Array.Copy(recBytes, index, tmpBytes, 0, tmpBytes.Length)
                            BatchRec(tmpBytes, itcp, isSingleTest, writeFile, remainData, smsCustomerId, smsUserName, smsPwd, gaoDeKey, dbStr)
                        End If
                    Else
                        ' A wrong end byte drops everything up to and including this head byte.
                        ' The next call then searches from the following byte for the next 0x7E.
                        remainData = recBytes.Skip(startIndex + 1).ToArray()
                        RaiseEvent RecErrPacket(recBytes, recBytes, remainData)
                    End If
                Else
                    ' Either there is no 0x7E, or fewer than 21 bytes follow it. The whole buffer
                    ' is kept for the next read and the error event is raised.
                    remainData = recBytes
                    RaiseEvent RecErrPacket(recBytes, recBytes, remainData)
                End If

            Catch ex As Exception
                ' The log holds a hex dump of the whole buffer. remainData keeps whatever value
                ' was assigned before the exception.
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassVoiceManager_BatchRec:" + BitConverter.ToString(recBytes))
            End Try
        End Sub

        ''' <summary>
        ''' Handles one complete frame by command. Most branches look up the session by userID, call
        ''' into it, and reply to tid with the matching confirm command through SendAckCmd. An empty
        ''' or short payload makes the byte reads throw, which the outer Catch logs without sending
        ''' a reply.
        ''' </summary>
        Private Sub BatchRecEntirePacket(ByVal userID As String, ByVal channelID As Byte, ByVal tid As String, ByVal itcp As TITCP, ByVal writeFile As Boolean, ByVal emptyData As Byte(), ByVal isSingleTest As Boolean, ByVal data As Byte(), ByVal cmd As EnumVoiceCmd, ByVal smsCustomerID As Integer, ByVal smsUserName As String, ByVal smsPwd As String, ByVal gaoDeKey As String, ByVal dbStr As String, ByVal recBytes As Byte())
            Try
                ' Full frame dumps are logged only for terminal IDs containing either of these two
                ' literals, independent of writeFile.
                If tid.Contains("015160422037") Or tid.Contains("015160526113") Then
                    My.Application.Log.WriteEntry(String.Format("userID:{0} ,channelID:{1},cmd:{2},tid:{3},data:{4}", userID, channelID, System.Enum.GetName(GetType(EnumVoiceCmd), cmd), tid, BitConverter.ToString(recBytes)))
                End If

                ' Stays as the default failure unless a branch assigns it. Most branches send
                ' their own result values directly.
                Dim result As EnumVoiceCmdResult = EnumVoiceCmdResult.失败
                Select Case cmd
                    Case EnumVoiceCmd.登陆请求
                        ' Login creates the session when the user ID is new. Otherwise the
                        ' terminal is registered on the channel within the existing session.
                        result = ChannelUpdate(userID, channelID, tid, itcp, writeFile)
                        ModuleFunction.SendAckCmd(EnumVoiceCmd.登陆确认, result, emptyData, itcp, writeFile, tid)
                    Case EnumVoiceCmd.注销请求
                        result = ChannelDelete(userID, channelID, tid)
                        ModuleFunction.SendAckCmd(EnumVoiceCmd.注销, result, emptyData, itcp, writeFile, tid)
                    Case EnumVoiceCmd.频道切换通知
                        ' data(0) is the channel being left. The terminal is removed from it first
                        ' and joins the new channel only if that removal returns 成功; otherwise the
                        ' removal result is sent back and the terminal stays off both channels.
                        Dim oldChanelID As Byte = data(0)
                        Dim deleteResult As EnumVoiceCmdResult = ChannelDelete(userID, oldChanelID, tid)
                        If deleteResult = EnumVoiceCmdResult.成功 Then
                            result = ChannelUpdate(userID, channelID, tid, itcp, writeFile)
                            ModuleFunction.SendAckCmd(EnumVoiceCmd.频道切换通知确认, result, emptyData, itcp, writeFile, tid)
                        Else
                            ModuleFunction.SendAckCmd(EnumVoiceCmd.频道切换通知确认, deleteResult, emptyData, itcp, writeFile, tid)
                        End If
                    Case EnumVoiceCmd.强插通话请求
                        Dim atu As ClassTaxiVoiceUserID = voiceHash(userID)
                        If Not atu Is Nothing Then
                            ' Only a terminal on channel 0 may force-speak. The same channel-0
                            ' rule guards 监听, 结束监听 and 结束强插 below.
                            If channelID <> 0 Then
                                ModuleFunction.SendAckCmd(EnumVoiceCmd.强插通话确认, EnumVoiceCmdResult.失败_您没有强插权限, emptyData, itcp, writeFile, tid)
                                If (writeFile) Then
                                    My.Application.Log.WriteEntry(String.Format("强插通话,失败_您没有强插权限tid:{0}, channelID:{1}", tid, channelID))
                                End If
                            Else
                                ' data(0) names the channel to break into. The ack carries
                                ' ReqForceSpeak's result, and the broadcast below runs whatever
                                ' that result was.
                                Dim targetChannel As Byte = data(0)
                                ModuleFunction.SendAckCmd(EnumVoiceCmd.强插通话确认, atu.ReqForceSpeak(targetChannel, tid, itcp, writeFile, emptyData), emptyData, itcp, writeFile, tid)
                                If (writeFile) Then
                                    My.Application.Log.WriteEntry(String.Format("强插通话,强插通话确认tid:{0}, channelID:{1},targetChannel:{2}", tid, channelID, targetChannel))
                                End If

                                If data.Length > 1 Then
                                    ' Holds everything after the target byte. For example, 5
                                    ' payload bytes give New Byte(3), which is 4 bytes copied from
                                    ' index 1.
                                    Dim sendData As Byte() = New Byte(data.Length - 1 - 1) {}
                                    Array.Copy(data, 1, sendData, 0, sendData.Length)
                                    atu.SendVoiceMsgToAll(tid, itcp, isSingleTest, writeFile, sendData, EnumVoiceCmd.强插通话通知, EnumVoiceCmdResult.成功)
                                End If

                            End If
                        Else
                            ModuleFunction.SendAckCmd(EnumVoiceCmd.强插通话确认, EnumVoiceCmdResult.失败_用户不存在, emptyData, itcp, writeFile, tid)
                            If (writeFile) Then
                                My.Application.Log.WriteEntry(String.Format("强插通话确认,失败_失败_用户不存在tid:{0}, channelID:{1}", tid, channelID))
                            End If
                        End If
                    Case EnumVoiceCmd.申请通话请求
                        Dim atu As ClassTaxiVoiceUserID = voiceHash(userID)
                        If Not atu Is Nothing Then
                            ' When the request succeeds, the whole payload is broadcast with the
                            ' 强插通话通知 command, the same command the force-speak path uses.
                            result = atu.ReqSpeak(tid, channelID, itcp)
                            ModuleFunction.SendAckCmd(EnumVoiceCmd.申请通话确认, result, emptyData, itcp, writeFile, tid)
                            If result = EnumVoiceCmdResult.成功 Then
                                atu.SendVoiceMsgToAll(tid, itcp, isSingleTest, writeFile, data, EnumVoiceCmd.强插通话通知, EnumVoiceCmdResult.成功)
                            End If
                        Else
                            ModuleFunction.SendAckCmd(EnumVoiceCmd.申请通话确认, EnumVoiceCmdResult.失败_用户不存在, emptyData, itcp, writeFile, tid)
                        End If

                    Case EnumVoiceCmd.结束通话请求
                        Dim atu As ClassTaxiVoiceUserID = voiceHash(userID)
                        If Not atu Is Nothing Then
                            result = atu.EndSpeak(tid, channelID, itcp, writeFile)
                            ModuleFunction.SendAckCmd(EnumVoiceCmd.结束通话确认, result, emptyData, itcp, writeFile, tid)
                        Else
                            ModuleFunction.SendAckCmd(EnumVoiceCmd.申请通话确认, EnumVoiceCmdResult.失败_用户不存在, emptyData, itcp, writeFile, tid)
                        End If

                    Case EnumVoiceCmd.通话确认
                        Dim atu As ClassTaxiVoiceUserID = voiceHash(userID)
                        If Not atu Is Nothing Then
                            ' The payload is wrapped in a full outgoing frame by GetAckCmd, and
                            ' the session receives both the framed bytes and the raw payload.
                            ' ackData is Nothing only when GetAckCmd caught an exception.
                            Dim ackData As Byte() = GetAckCmd(EnumVoiceCmd.通话确认, EnumVoiceCmdResult.成功, data)
                            If Not ackData Is Nothing Then
                                atu.SendVoice(tid, channelID, ackData, isSingleTest, writeFile, data)
                            Else
                                ModuleFunction.SendAckCmd(EnumVoiceCmd.通话确认, EnumVoiceCmdResult.失败_通话内容为空, emptyData, itcp, writeFile, tid)
                            End If

                        Else
                            ModuleFunction.SendAckCmd(EnumVoiceCmd.通话确认, EnumVoiceCmdResult.失败_用户不存在, emptyData, itcp, writeFile, tid)
                        End If
                    Case EnumVoiceCmd.心跳包
                        ' These defaults are reported when the heartbeat carries 10 bytes or
                        ' fewer: zero coordinates, 无效 GPS, 熄火 and 反转.
                        Dim lng As Double = 0
                        Dim lat As Double = 0
                        Dim isValide As EnumIsValideGps = EnumIsValideGps.无效
                        Dim accState As EnumIsPowerOn = EnumIsPowerOn.熄火
                        Dim loadOnState As EnumLoadOnState = EnumLoadOnState.反转
                        ' A full payload is 4 bytes longitude, 4 bytes latitude, then three status
                        ' bytes. Coordinates are scaled by 1/100000, so a raw 10812345 becomes
                        ' 108.12345.
                        If data.Length > 10 Then
                            Dim index As Integer = 0
                            lng = GetDWordFromByte(data, index) / 100000
                            index += 4

                            lat = GetDWordFromByte(data, index) / 100000
                            index += 4

                            isValide = data(index)
                            index += 1

                            accState = data(index)
                            index += 1

                            loadOnState = data(index)
                            index += 1
                        End If
                        ' A heartbeat also creates the session when the user ID is unknown, just
                        ' as a login does.
                        result = ChannelUpdate(userID, channelID, tid, itcp, writeFile, lng, lat, isValide, accState, loadOnState)
                        ModuleFunction.SendAckCmd(EnumVoiceCmd.心跳包确认, result, emptyData, itcp, writeFile, tid)
                    Case EnumVoiceCmd.监听请求
                        Dim atu As ClassTaxiVoiceUserID = voiceHash(userID)
                        If Not atu Is Nothing Then
                            ' The target channel is read before the permission check, so an empty
                            ' payload throws even for a terminal that would have been refused.
                            Dim targetChannel As Byte = data(0)
                            If channelID <> 0 Then
                                ModuleFunction.SendAckCmd(EnumVoiceCmd.监听确认, EnumVoiceCmdResult.失败_您没有监听权限, emptyData, itcp, writeFile, tid)
                            Else
                                ModuleFunction.SendAckCmd(EnumVoiceCmd.监听确认, atu.ReqListen(targetChannel, tid, itcp, writeFile, emptyData), emptyData, itcp, writeFile, tid)
                            End If
                        Else
                            ModuleFunction.SendAckCmd(EnumVoiceCmd.监听确认, EnumVoiceCmdResult.失败_用户不存在, emptyData, itcp, writeFile, tid)
                        End If
                    Case EnumVoiceCmd.结束监听请求
                        Dim atu As ClassTaxiVoiceUserID = voiceHash(userID)
                        If Not atu Is Nothing Then
                            If channelID <> 0 Then
                                ModuleFunction.SendAckCmd(EnumVoiceCmd.结束监听确认, EnumVoiceCmdResult.失败_您没有监听权限, emptyData, itcp, writeFile, tid)
                            Else
                                ' The caller's own channel, always 0 in this branch, is passed to
                                ' ReqEndListen; no target is read from the payload.
                                ModuleFunction.SendAckCmd(EnumVoiceCmd.结束监听确认, atu.ReqEndListen(tid, writeFile, channelID), emptyData, itcp, writeFile, tid)
                            End If
                        Else
                            ModuleFunction.SendAckCmd(EnumVoiceCmd.结束监听确认, EnumVoiceCmdResult.失败_用户不存在, emptyData, itcp, writeFile, tid)
                        End If
                    Case EnumVoiceCmd.结束强插请求
                        Dim atu As ClassTaxiVoiceUserID = voiceHash(userID)
                        If Not atu Is Nothing Then
                            If channelID <> 0 Then
                                ModuleFunction.SendAckCmd(EnumVoiceCmd.结束强插确认, EnumVoiceCmdResult.失败_您没有强插权限, emptyData, itcp, writeFile, tid)
                            Else
                                ModuleFunction.SendAckCmd(EnumVoiceCmd.结束强插确认, atu.ReqEndForceSpeak(tid, writeFile, channelID), emptyData, itcp, writeFile, tid)
                            End If
                        Else
                            ModuleFunction.SendAckCmd(EnumVoiceCmd.结束强插确认, EnumVoiceCmdResult.失败_用户不存在, emptyData, itcp, writeFile, tid)
                        End If
                    Case EnumVoiceCmd.申请上传接车语音
                        Dim atu As ClassTaxiVoiceUserID = voiceHash(userID)
                        If Not atu Is Nothing Then
                            ' The requesting terminal's last position supplies the coordinates for
                            ' the TaxiCall event. Without a stored position, a new ClassSendMsg
                            ' supplies its default values.
                            Dim tmpClassSendMsg As ClassSendMsg = atu.GetPosition(tid)
                            If tmpClassSendMsg Is Nothing Then
                                tmpClassSendMsg = New ClassSendMsg()
                            End If

                            ' Call voice is accepted only from channel &HFF. Every other channel
                            ' is answered with 失败_通道不存在 and a TaxiCall event with callId 0.
                            If channelID = &HFF Then
                                Dim index As Integer = 0

                                ' Payload layout is callSrc (1), callChannel (1), source index
                                ' (2), phone length (1), then the phone bytes. The same layout
                                ' starts the two upload commands below.
                                Dim callSrc As EnumAccessDeviceType = data(index)
                                index += 1

                                Dim callChennel As Byte = data(index)
                                index += 1

                                Dim srcIndex As UInt16 = GetShortFromByteArray(data, index)
                                index += 2

                                Dim phoneLen As Byte = data(index)
                                index += 1

                                Dim phoneNum As String = GetStringFromByteArray(data, phoneLen, index)
                                ' An empty phone number is refused. The event reports it, and
                                ' Return ends the handler before any call ID is assigned.
                                If phoneNum.Length = 0 Then
                                    ModuleFunction.SendAckCmd(EnumVoiceCmd.申请上传叫车语音确认, EnumVoiceCmdResult.失败_电话号码不能为空, emptyData, itcp, writeFile, tid)
                                    RaiseEvent TaxiCall(data, phoneNum, callSrc, callChennel, EnumVoiceCmdResult.失败_电话号码不能为空, 0, userID, emptyData, tmpClassSendMsg.MyRecLongtitude, tmpClassSendMsg.MyRecLatitude)
                                    Return
                                End If

                                ' The session assigns the call ID. It is sent back as the 2-byte
                                ' ack payload, and the terminal must quote it as the source index
                                ' in later 上传叫车语音 and 结束上传接车语音请求 packets.
                                Dim callId As UInt16 = atu.AddCallVoice(phoneNum, callSrc, channelID, userID)
                                Dim callIdBytes As Byte() = ModulePacket.ConvertShortToArray(callId)

                                ModuleFunction.SendAckCmd(EnumVoiceCmd.申请上传叫车语音确认, EnumVoiceCmdResult.成功, callIdBytes, itcp, writeFile, tid)
                                RaiseEvent TaxiCall(data, phoneNum, callSrc, callChennel, EnumVoiceCmdResult.成功, callId, userID, emptyData, tmpClassSendMsg.MyRecLongtitude, tmpClassSendMsg.MyRecLatitude)
                            Else
                                ModuleFunction.SendAckCmd(EnumVoiceCmd.申请上传叫车语音确认, EnumVoiceCmdResult.失败_通道不存在, emptyData, itcp, writeFile, tid)
                                RaiseEvent TaxiCall(data, "", EnumAccessDeviceType.转接器自动发送_语音, 0, EnumVoiceCmdResult.失败_通道不存在, 0, userID, emptyData, tmpClassSendMsg.MyRecLongtitude, tmpClassSendMsg.MyRecLatitude)
                            End If
                        Else
                            ModuleFunction.SendAckCmd(EnumVoiceCmd.申请上传叫车语音确认, EnumVoiceCmdResult.失败_用户不存在, emptyData, itcp, writeFile, tid)
                            RaiseEvent TaxiCall(data, "", EnumAccessDeviceType.转接器自动发送_语音, 0, EnumVoiceCmdResult.失败_用户不存在, 0, userID, emptyData, Decimal.Zero, Decimal.Zero)
                        End If
                    Case EnumVoiceCmd.上传叫车语音
                        Dim atu As ClassTaxiVoiceUserID = voiceHash(userID)
                        If Not atu Is Nothing Then
                            ' Each 上传叫车语音 packet repeats the header fields and then carries one
                            ' chunk of audio after the phone bytes. The chunk is added under the
                            ' source index the terminal quotes.
                            If channelID = &HFF Then
                                Dim index As Integer = 0

                                Dim callSrc As EnumAccessDeviceType = data(index)
                                index += 1

                                Dim callChennel As Byte = data(index)
                                index += 1

                                Dim srcIndex As UInt16 = GetShortFromByteArray(data, index)
                                index += 2

                                Dim phoneLen As Byte = data(index)
                                index += 1

                                Dim phoneNum As String = GetStringFromByteArray(data, phoneLen, index)
                                If phoneNum.Length = 0 Then
                                    ModuleFunction.SendAckCmd(EnumVoiceCmd.上传叫车语音确认, EnumVoiceCmdResult.失败_电话号码不能为空, emptyData, itcp, writeFile, tid)
                                Else
                                    ' Skips the phone bytes. For example, phoneLen 11 moves index
                                    ' from 5 to 16, so a 200-byte payload yields a 184-byte chunk.
                                    index += phoneLen

                                    ' New Byte(n - 1) has n elements, so a packet with nothing
                                    ' after the phone produces an empty chunk.
                                    Dim tmpData As Byte() = New Byte(data.Length - index - 1) {}
                                    Array.Copy(data, index, tmpData, 0, tmpData.Length)

                                    Dim addResult As Boolean = atu.AddCallVoice(srcIndex, tmpData)

                                    If addResult Then
                                        ModuleFunction.SendAckCmd(EnumVoiceCmd.上传叫车语音确认, EnumVoiceCmdResult.成功, emptyData, itcp, writeFile, tid)
                                    Else
                                        ModuleFunction.SendAckCmd(EnumVoiceCmd.上传叫车语音确认, EnumVoiceCmdResult.失败, emptyData, itcp, writeFile, tid)
                                    End If
                                End If
                            Else
                                ModuleFunction.SendAckCmd(EnumVoiceCmd.上传叫车语音确认, EnumVoiceCmdResult.失败_通道不存在, emptyData, itcp, writeFile, tid)
                            End If
                        Else
                            ModuleFunction.SendAckCmd(EnumVoiceCmd.上传叫车语音确认, EnumVoiceCmdResult.失败_用户不存在, emptyData, itcp, writeFile, tid)
                        End If
                    Case EnumVoiceCmd.结束上传接车语音请求
                        Dim atu As ClassTaxiVoiceUserID = voiceHash(userID)
                        If Not atu Is Nothing Then
                            If channelID = &HFF Then
                                Dim index As Integer = 0

                                Dim callSrc As EnumAccessDeviceType = data(index)
                                index += 1

                                Dim callChennel As Byte = data(index)
                                index += 1

                                Dim srcIndex As UInt16 = GetShortFromByteArray(data, index)
                                index += 2

                                Dim phoneLen As Byte = data(index)
                                index += 1

                                Dim phoneNum As String = GetStringFromByteArray(data, phoneLen, index)
                                If phoneNum.Length = 0 Then
                                    ModuleFunction.SendAckCmd(EnumVoiceCmd.结束上传接车语音确认, EnumVoiceCmdResult.失败_电话号码不能为空, emptyData, itcp, writeFile, tid)
                                Else
                                    index += phoneLen


                                    ' The blacklist check uses the exact phone string from the
                                    ' packet. A listed number gets 失败_叫车电话已禁止, and its voice is
                                    ' not forwarded.
                                    Dim ctcb As ClassTaxiCallPhoneBlack = blackPhoneHash(phoneNum)
                                    My.Application.Log.WriteEntry(String.Format("判断{0}是不是禁用叫车电话，禁用列表数量:{1}", phoneNum, blackPhoneHash.Count))
                                    If ctcb Is Nothing Then
                                        My.Application.Log.WriteEntry(String.Format("判断{0}不是禁用叫车电话", phoneNum))
                                        ' The terminal gets its ack before forwarding starts, so
                                        ' the ack does not depend on the forwarding outcome.
                                        ModuleFunction.SendAckCmd(EnumVoiceCmd.结束上传接车语音确认, EnumVoiceCmdResult.成功_正在转发语音中, emptyData, itcp, writeFile, tid)

                                        ' The terminal path has no order row, so -1 is passed as
                                        ' the database serial and zero as coordinates. A False
                                        ' return means nothing more is sent for this call.
                                        Dim rtime As Boolean = atu.BatchEndUpLoadVoice(writeFile, srcIndex, tid, channelID, data, isSingleTest, emptyData, itcp, voiceSendCache, phoneNum, callSrc, callChennel, -1, 0.0, 0.0, taxiCompanyInfoManager)
                                        My.Application.Log.WriteEntry(String.Format("收到结束上传叫车语音,userID:{0}, channelID:{1}, callSrc:{2}, callChannel:{3}, srcIndex:{4}, phonenum:{5}", userID, channelID, callSrc, callChennel, srcIndex, phoneNum))
                                        If rtime Then

                                            ' Removing the handler before adding it keeps one
                                            ' subscription per session, however many calls go
                                            ' through it. Removing a handler that was never added
                                            ' does nothing.
                                            RemoveHandler atu.TaxiCallVoiceRcvEnd, AddressOf TaxiCallVoiceRcvEndSubEvent
                                            AddHandler atu.TaxiCallVoiceRcvEnd, AddressOf TaxiCallVoiceRcvEndSubEvent
                                            atu.BatchFirstVoice(writeFile, srcIndex, tid, channelID, data, isSingleTest, emptyData, itcp, voiceSendCache, phoneNum, callSrc, callChennel, -1, 0.0, 0.0, taxiCompanyInfoManager)
                                        End If
                                    Else
                                        ModuleFunction.SendAckCmd(EnumVoiceCmd.结束上传接车语音确认, EnumVoiceCmdResult.失败_叫车电话已禁止, emptyData, itcp, writeFile, tid)
                                        My.Application.Log.WriteEntry(String.Format("判断{0}是禁用叫车电话", phoneNum))
                                    End If

                                End If
                            Else
                                ModuleFunction.SendAckCmd(EnumVoiceCmd.结束上传接车语音确认, EnumVoiceCmdResult.失败_通道不存在, emptyData, itcp, writeFile, tid)
                            End If
                        Else
                            ModuleFunction.SendAckCmd(EnumVoiceCmd.结束上传接车语音确认, EnumVoiceCmdResult.失败_用户不存在, emptyData, itcp, writeFile, tid)
                        End If

                    Case EnumVoiceCmd.叫车语音下发
                        ' The cache entry for this terminal is cleared before the session lookup,
                        ' so it is dropped even when the user ID is unknown.
                        voiceSendCache.Remove(EnumVoiceCmd.叫车语音下发, tid)

                        Dim atu As ClassTaxiVoiceUserID = voiceHash(userID)
                        If Not atu Is Nothing Then
                            Dim index As Integer = 0

                            ' Payload layout is channel (1), serial (2), call source (1).
                            ' BatchSendNextVoice uses these to send the following piece of the
                            ' call to the terminal.
                            Dim channel As Byte = data(index)
                            index += 1

                            Dim sn As UInt16 = GetShortFromByteArray(data, index)
                            index += 2

                            Dim callsrc As Byte = data(index)
                            index += 1

                            atu.BatchSendNextVoice(writeFile, sn, tid, channelID, data, isSingleTest, emptyData, itcp, callsrc, channel)
                        Else
                            ModuleFunction.SendAckCmd(EnumVoiceCmd.叫车语音下发, EnumVoiceCmdResult.失败_用户不存在, emptyData, itcp, writeFile, tid)
                        End If

                    Case EnumVoiceCmd.非语音叫车下发
                        ' A terminal confirming a non-voice call only clears its cache entry. No
                        ' reply is sent.
                        My.Application.Log.WriteEntry(String.Format("非语音叫车下发确认,tid:{0}, channelID:{1}, userID:{2}", tid, channelID, userID))
                        voiceSendCache.Remove(EnumVoiceCmd.非语音叫车下发, tid)
                    ' Accepted with no action and no reply.
                    Case EnumVoiceCmd.人工处理语音下发确认
                    Case EnumVoiceCmd.司机抢单
                        Dim atu As ClassTaxiVoiceUserID = voiceHash(userID)
                        If Not atu Is Nothing Then
                            Dim index As Integer = 0

                            ' Payload layout is source index (2), longitude (4), latitude (4),
                            ' navigation flag (1), then optionally a plate length and plate, then
                            ' optionally a device-type byte. Only the first 11 bytes are required;
                            ' longitude and latitude are scaled like the heartbeat.
                            Dim srcIndex As UInt16 = GetShortFromByteArray(data, index)
                            index += 2

                            Dim lng As Double = GetDWordFromByte(data, index)
                            lng = lng / 100000
                            index += 4

                            Dim lat As Double = GetDWordFromByte(data, index)
                            lat = lat / 100000
                            index += 4

                            ' Any non-zero byte turns on the reverse-geocode lookup in the success
                            ' callbacks.
                            Dim isNav As Boolean = (data(index) <> 0)
                            index += 1
                            ' When the device-type byte is absent, this default sends the grab
                            ' down the voice path.
                            Dim callDeviceSrc As EnumAccessDeviceType = EnumAccessDeviceType.转接器自动发送_语音

                            ' The optional tail has its own Try, so a malformed plate field keeps
                            ' the default device type and the grab is still processed.
                            Try
                                If data.Length > index Then

                                    Dim vnoLen As Integer = data(index)
                                    index += 1

                                    Dim vno As String = ModulePacket.GetStringFromByteArray(data, vnoLen, index)
                                    index += vnoLen

                                    If data.Length > index Then
                                        callDeviceSrc = data(index)
                                    End If
                                End If
                            Catch ex As Exception
                                My.Application.Log.WriteException(ex, TraceEventType.Critical, "classVoiceManager_司机抢单 ")
                            End Try

                            ' Voice sources go to BatchDriverAckVoice and the four listed
                            ' non-voice sources to BatchDriverAckNoneVoice. Any other device type
                            ' gets no reply and no event.
                            Select Case callDeviceSrc
                                Case EnumAccessDeviceType.转接器自动发送_语音, EnumAccessDeviceType.移动苹果手机4S_语音下单
                                    BatchDriverAckVoice(srcIndex, writeFile, atu, tid, userID, data, dbStr, callDeviceSrc, emptyData, lng, lat, itcp, smsPwd, smsCustomerID, smsUserName, isSingleTest, isNav, gaoDeKey)
                                Case EnumAccessDeviceType.大蓝点移动git1, EnumAccessDeviceType.大蓝点平板, EnumAccessDeviceType.转接器自动发送_GPS, EnumAccessDeviceType.其他手动上传2
                                    BatchDriverAckNoneVoice(srcIndex, writeFile, atu, tid, userID, data, dbStr, callDeviceSrc, emptyData, lng, lat, itcp, smsPwd, smsCustomerID, smsUserName, isSingleTest, isNav, gaoDeKey)
                            End Select

                        Else
                            ModuleFunction.SendAckCmd(EnumVoiceCmd.司机抢单确认, EnumVoiceCmdResult.失败_用户不存在, emptyData, itcp, writeFile, tid)
                            ' An unknown user gets a failure ack and an event with empty strings,
                            ' call index 0 and device type 未知.
                            RaiseEvent SendTaxiCallSms(data, "", tid, "", "", "", "", EnumVoiceCmdResult.失败_用户不存在, 0, userID, "", EnumAccessDeviceType.未知, Decimal.Zero, Decimal.Zero)
                        End If

                    Case EnumVoiceCmd.人工派单消息转发
                        Dim atu As ClassTaxiVoiceUserID = voiceHash(userID)
                        If Not atu Is Nothing Then
                            Dim index As Integer = 0
                            ' Payload layout is phone length (1) followed by that many ASCII
                            ' bytes.
                            Dim pLen As Byte = data(index)
                            index += 1

                            Dim pNum As String = Encoding.ASCII.GetString(data, index, pLen)
                            RaiseEvent NeedSendCallPhoneToMobile(data, pNum, tid)

                        End If

                        ' The success ack is sent whether or not the session exists.
                        ModuleFunction.SendAckCmd(EnumVoiceCmd.人工派单消息转发确认, EnumVoiceCmdResult.成功, emptyData, itcp, writeFile, tid)

                End Select
            Catch ex As Exception
                ' Logs the payload and the whole frame as hex together with the stack trace, so a
                ' bad packet can be traced from the log alone.
                My.Application.Log.WriteException(ex, TraceEventType.Critical, String.Format("BatchRecEntirePacket接收错误,ex.Message:{0}, userID:{1}, channelID:{2}, tid:{3}, data:{4}, cmd:{5}, ex.StackTrace:{6},recBytes:{7}", ex.Message, userID, channelID, tid, BitConverter.ToString(data), cmd, ex.StackTrace, BitConverter.ToString(recBytes)))
            End Try
        End Sub

        ''' <summary>
        ''' 用户取消叫车
        ''' </summary>
        ''' <param name="dbStr"></param>
        ''' <param name="callID"></param>
        ''' <param name="companyID"></param>
        ''' <param name="callPhone"></param>
        ''' <param name="callSrc"></param>
        ''' <param name="tcmSn"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function EndTaxiDriverHttp(ByVal dbStr As String, ByVal callID As UShort, ByVal companyID As String, ByVal callPhone As String, ByVal callSrc As EnumAccessDeviceType, ByVal tcmSn As Integer, ByVal voiceUserId As ClassTaxiVoiceUserID, ByVal bSrc As String) As Boolean
            Try
                Using dbConn As New SqlConnection(dbStr)
                    dbConn.Open()

                    ' Looks up the order row by call ID and phone. Only an isAcked value of 用户取消订单
                    ' returns True. A missing row throws on tcm.isAcked, and the Catch turns that
                    ' into False like any other error.
                    Dim tcm As ClassTaxiCallMsg = taxiCallMsgManager.GetClassByCallIDCallPhone(dbConn, callID, callPhone)
                    If tcm.isAcked = EnumTaxiCallAckResult.用户取消订单 Then
                        Dim daf As New ClassTaxiDriverAckInfo

                        With daf
                            .ackDriverPhone = ""
                            .ackTid = ""
                            .ackVno = ""
                            .callId = callID
                            .companyID = companyID
                            .createDate = Now
                            .callPhoneNum = callPhone
                            .callSrc = callSrc
                            .ackLat = 0
                            .ackLng = 0
                        End With
                        ' The cancellation is recorded as a driver-ack row with empty driver
                        ' fields and zero coordinates, on the same open connection. The call voice
                        ' is then dropped from the session, so later grabs for this call find
                        ' nothing.
                        Me.taxiDriverAckInfoManager.Insert(dbConn, daf)
                        voiceUserId.RemoveCallVoice(callID)
                        My.Application.Log.WriteEntry(String.Format("收到用户取消叫车，srcIndex:{0}, callID:{1}, companyID:{2}, callPhone:{3}, callSrc:{4}, sn:{5},bsrc:{6}", callID, callID, companyID, callPhone, callSrc, tcmSn, bSrc))
                        Return True
                    End If
                End Using
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "EndTaxiDriverHttp")
            End Try
            Return False
        End Function

        ''' <summary>
        ''' 处理从接口中过来的list,生成语音，并且下发语音
        ''' </summary>
        ''' <param name="tcmList"></param>
        ''' <remarks></remarks>
        Public Sub BatchTaxiCallMsgTmpAdd(ByVal tcmList As List(Of ClassTaxiCallMsg), ByVal writeFile As Boolean, ByVal isSingleTest As Boolean)
            Try
                For Each tcm As ClassTaxiCallMsg In tcmList
                    ' Only rows marked 添加 are dispatched; all others are skipped without logging.
                    If tcm.oprState <> EnumDatabaseOprState.添加 Then
                        Continue For
                    End If

                    Dim phoneNum As String = tcm.callPhone


                    ' A blacklisted phone is only logged. The row is left unchanged and gets no
                    ' call ID.
                    Dim ctcb As ClassTaxiCallPhoneBlack = blackPhoneHash(phoneNum)
                    My.Application.Log.WriteEntry(String.Format("判断{0}是不是禁用叫车电话，禁用列表数量:{1},tcm:{2}", phoneNum, blackPhoneHash.Count, tcm.ToString()))
                    If ctcb Is Nothing Then
                        My.Application.Log.WriteEntry(String.Format("判断{0}不是禁用叫车电话", phoneNum))

                        Dim tci As ClassTaxiCompanyInfo = Nothing
                        ' A departure address with no zip-code match is logged and skipped,
                        ' without a database update.
                        Dim zipCodeInfo As ClassZipCode = zipCodeManager.GetServerZipCode(tcm.depAddr)

                        If Not zipCodeInfo Is Nothing Then
                            Dim depAddr As String = tcm.depAddr
                            Dim destAddr As String = tcm.destAddr

                            '在街道中根据出发地+街道 找对应的企业信息
                            Dim tciList As List(Of ClassTaxiCompanyInfo) = taxiCompanyInfoManager.GetCompanyInfoList()
                            Dim isFound As Boolean = False

                            ' Every company is scanned, and the loop does not stop on a match, so
                            ' when several company addresses contain the region name the last one
                            ' in the list wins.
                            For Each tmci As ClassTaxiCompanyInfo In tciList
                                If tmci.addr.Contains(zipCodeInfo.regionName) Then
                                    tci = tmci
                                    depAddr = GetCompactAddr(depAddr, zipCodeInfo.regionName)
                                    destAddr = GetCompactAddr(destAddr, zipCodeInfo.regionName)
                                    isFound = True
                                End If
                            Next

                            If Not isFound Then
                                ' Tried only when no company matched by region, using the city
                                ' name instead. The addresses are still shortened by the region
                                ' name.
                                For Each tmci As ClassTaxiCompanyInfo In tciList
                                    If tmci.addr.Contains(zipCodeInfo.cityName) Then
                                        tci = tmci
                                        depAddr = GetCompactAddr(depAddr, zipCodeInfo.regionName)
                                        destAddr = GetCompactAddr(destAddr, zipCodeInfo.regionName)
                                        isFound = True
                                    End If
                                Next

                            End If

                            If Not isFound Then
                                ' With no matching company, the row is updated with -2 in the call
                                ' ID argument after a 3-second pause, and the next row is taken.
                                My.Application.Log.WriteEntry(String.Format("{0}在系统中没有找到对应的邮编2,depLng:{1}, depLat:{2}, phoneNum:{3}", tcm.depAddr, tcm.depLng, tcm.depLat, phoneNum))

                                ' Blocks the calling thread. For example, five unmatched rows add
                                ' about 15 seconds to one call.
                                System.Threading.Thread.Sleep(3000)
                                Dim cc As Integer = taxiCallMsgManager.Update(Me.databaseStr, -2, tcm.sn, depAddr)
                                Continue For

                            Else


                                ' Sessions are keyed by the user ID they log in with, so a company
                                ' is reached only when its terminal logged in with the company ID
                                ' as its user ID.
                                Dim tvInfo As ClassTaxiVoiceUserID = voiceHash(tci.companyID)


                                If Not tvInfo Is Nothing Then
                                    ' The call ID comes from the company's own session, and the
                                    ' call is registered under channel 0.
                                    Dim callId As UInt16 = tvInfo.AddCallVoice(phoneNum, tcm.callSrc, 0, tvInfo.UserId)

                                    ' The phone number is passed as the terminal-ID argument of
                                    ' BatchEndUpLoadVoice and BatchFirstVoice below.
                                    Dim userID As String = phoneNum

                                    Dim channelID As Byte = &HFF

                                    Dim data As Byte() = New Byte(0) {}


                                    Array.Resize(data, 0)

                                    Dim callChannel As Byte = 0

                                    Dim sendCallMsg As String = ""
                                    Dim tmpTaxiCallMsgModel As ClassTaxiCallMsg = tcm

                                    ' Field order in the text is call type, reservation text,
                                    ' from, departure, to, destination, content. For example, a
                                    ' non-reservation order with empty content gives
                                    ' "<callType>,,从<dep>,到,<dest>,".
                                    sendCallMsg = String.Format("{0},{3},从{1},到,{2},{4}", tmpTaxiCallMsgModel.callType, depAddr, destAddr, IIf(tmpTaxiCallMsgModel.callType = EnumTaxiCallType.预约叫车, "预约日期:" + tmpTaxiCallMsgModel.callDate.ToString("MM月dd日 HH时mm分"), ""), IIf(tmpTaxiCallMsgModel.callContent.Length > 0, "叫车内容:" + tmpTaxiCallMsgModel.callContent, ""))

                                    tmpTaxiCallMsgModel = Nothing

                                    My.Application.Log.WriteEntry(String.Format("生成叫车信息{0}", sendCallMsg))

                                    System.Threading.Thread.Sleep(3000)
                                    ' The row gets its call ID and shortened departure address
                                    ' before the message goes out, after a fixed 3-second pause.
                                    Dim cc As Integer = taxiCallMsgManager.Update(Me.databaseStr, callId, tcm.sn, depAddr)
                                    My.Application.Log.WriteEntry(String.Format("taxiCallMsgManager update,影响个数:{0},callId:{1}, phoneNum:{2}, callChannel:{3}, result:{4}, companyID:{5},dbsn:{6}", cc, callId, phoneNum, &HFF, 0, tci.companyID, tcm.sn))

                                    Dim msgBytes As Byte() = ModulePacket.ConvertStringToArray(sendCallMsg)

                                    ' Packet layout is call source (1), call ID (2), message
                                    ' length (2), message bytes. For example, a 30-byte message
                                    ' gives a 35-byte packet.
                                    Dim callMsgPacket As Byte() = New Byte(5 + msgBytes.Length - 1) {}
                                    '填入callSrc，1字节
                                    Dim index As Integer = 0
                                    callMsgPacket(index) = tcm.callSrc
                                    index += 1

                                    '填入sn，2字节
                                    Dim tmpBytes As Byte() = ModulePacket.ConvertShortToArray(callId)
                                    Array.Copy(tmpBytes, 0, callMsgPacket, index, tmpBytes.Length)
                                    index += 2

                                    '填入callMsg Len，2字节
                                    tmpBytes = ModulePacket.ConvertShortToArray(CType(msgBytes.Length, UShort))
                                    Array.Copy(tmpBytes, 0, callMsgPacket, index, tmpBytes.Length)
                                    index += 2

                                    Array.Copy(msgBytes, 0, callMsgPacket, index, msgBytes.Length)

                                    ' Checked after the row update and before the broadcast. An
                                    ' order the passenger has already cancelled stops here, and
                                    ' EndTaxiDriverHttp has by then removed the call voice from
                                    ' the session.
                                    Dim blackPhone As Boolean = EndTaxiDriverHttp(Me.databaseStr, callId, tci.companyID, tcm.callPhone, tcm.callSrc, tcm.sn, tvInfo, "batchTaxiCallMsgTmpAdd")
                                    If blackPhone Then
                                        Continue For
                                    End If

                                    ' No TCP object is passed on this path. The row's serial and
                                    ' departure coordinates are passed in place of the -1 and
                                    ' zeros used by the terminal path.
                                    Dim allowSendVoiceData As Boolean = tvInfo.BatchEndUpLoadVoice(writeFile, callId, userID, channelID, callMsgPacket, isSingleTest, data, Nothing, voiceSendCache, phoneNum, tcm.callSrc, callChannel, tcm.sn, tcm.depLng, tcm.depLat, taxiCompanyInfoManager)

                                    My.Application.Log.WriteEntry(String.Format("收到下发文本叫车,userID:{0}, channelID:{1}, callSrc:{2}, callChannel:{3}, srcIndex:{4}, phonenum:{5},isAllowSendVoiceData:{6}", tvInfo.UserId, channelID, tcm.callSrc, callChannel, callId, phoneNum, allowSendVoiceData))

                                    If allowSendVoiceData Then
                                        My.Application.Log.WriteEntry(String.Format("允许下发文本叫车"))
                                        ' Same handler pattern as the terminal path: one
                                        ' subscription per session before the first piece of the
                                        ' call is sent.
                                        RemoveHandler tvInfo.TaxiCallVoiceRcvEnd, AddressOf TaxiCallVoiceRcvEndSubEvent
                                        AddHandler tvInfo.TaxiCallVoiceRcvEnd, AddressOf TaxiCallVoiceRcvEndSubEvent
                                        tvInfo.BatchFirstVoice(writeFile, callId, userID, channelID, callMsgPacket, isSingleTest, data, Nothing, voiceSendCache, phoneNum, tcm.callSrc, callChannel, tcm.sn, tcm.depLng, tcm.depLat, taxiCompanyInfoManager)
                                    Else
                                        My.Application.Log.WriteEntry(String.Format("不准下发文本叫车，可能在缓存"))
                                    End If

                                Else
                                    My.Application.Log.WriteEntry(String.Format("但是，在语音表中没有企业对应的登陆信息"))
                                End If


                            End If

                        Else
                            My.Application.Log.WriteEntry(String.Format("{0}在系统中没有找到对应的邮编1,depLng:{1}, depLat:{2}, phoneNum:{3}", tcm.depAddr, tcm.depLng, tcm.depLat, phoneNum))
                            Continue For
                        End If

                    Else
                        My.Application.Log.WriteEntry(String.Format("判断{0}是禁用叫车电话", phoneNum))
                    End If
                Next


            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "BatchTaxiCallMsgTmpAdd" + ex.StackTrace)
            End Try
        End Sub


        ''' <summary>
        ''' 所有在线用户的状态
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetDetailsInfo() As String
            Try
                Dim st As New StringBuilder

                ' Each session adds three lines: its user ID, its channel details and its position
                ' count.
                For Each tvI As ClassTaxiVoiceUserID In voiceHash.Values
                    st.AppendLine(String.Format("用户:{0}", tvI.UserId))
                    st.AppendLine(tvI.GetChannelHashDetails())
                    st.AppendLine("positionCount:" & tvI.GetPositionHashCount())
                Next

                Return st.ToString()
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "GetDetailsInfo")
            End Try
            Return ""
        End Function

        ''' <summary>
        ''' Settles a grab on a non-voice order. A missing call gets 失败_叫车语音不存在. A call the
        ''' passenger cancelled gets 乘客取消订单. An already-taken call gets 失败_订单已被抢 with the winner's
        ''' plate. Otherwise the grab is handed to SetCallVoiceAcked, whose success or failure
        ''' callback sends the driver's ack.
        ''' </summary>
        Public Sub BatchDriverAckNoneVoice(ByVal srcIndex As UInt16, ByVal writeFile As Boolean, ByVal voiceUserId As ClassTaxiVoiceUserID, ByVal tid As String, ByVal userID As String, ByVal data As Byte(), ByVal dbStr As String, ByVal callSrc As EnumAccessDeviceType, ByVal emptyData As Byte(), ByVal lng As Double, ByVal lat As Double, ByVal itcp As TITCP, ByVal smsPwd As String, ByVal smsCustomerID As Integer, ByVal smsUserName As String, ByVal isSingleTest As Boolean, ByVal isNav As Boolean, ByVal gaoDeKey As String)
            Try
                Dim callVoice As ClassTaxiCallVoiceChannel = voiceUserId.GetCallVoice(srcIndex)
                If Not callVoice Is Nothing Then
                    Dim index As Integer = 0
                    If Not callVoice.IsAcked Then

                        ' The user ID is passed in the company ID argument. databaseStr is used
                        ' here rather than the dbStr argument.
                        Dim BlackPhone As Boolean = EndTaxiDriverHttp(Me.databaseStr, srcIndex, userID, callVoice.callPhoneNum, callSrc, -1, voiceUserId, "batchTaxiCallMsgTmpAdd")
                        If BlackPhone Then
                            Dim msgTexr As String = "乘客取消订单"
                            Dim PassBytes As Byte() = ModulePacket.ConvertStringToArray(msgTexr)
                            ' Length is text length + 3: the call index in two bytes, a length
                            ' byte, then the text.
                            Dim passBytePacket As Byte() = New Byte(2 + PassBytes.Length - 1 + 1) {}
                            Dim tmpBytes As Byte() = ModulePacket.ConvertShortToArray(srcIndex)

                            Array.Copy(tmpBytes, 0, passBytePacket, index, tmpBytes.Length)
                            index += tmpBytes.Length
                            passBytePacket(index) = PassBytes.Length
                            index += 1
                            Array.Copy(PassBytes, 0, passBytePacket, index, PassBytes.Length)
                            My.Application.Log.WriteEntry("开始处理司机确认")
                            ModuleFunction.SendAckCmd(EnumVoiceCmd.乘客取消订单, EnumVoiceCmdResult.成功, passBytePacket, itcp, writeFile, tid)

                            My.Application.Log.WriteEntry(String.Format("{0}叫车111，乘客取消订单,但已被车牌号{1}终端号{2}抢走3,sendbytes:{3}", tid, callVoice.AckVno, callVoice.AckTid, BitConverter.ToString(passBytePacket)))

                            RaiseEvent SendTaxiCallSms(data, callVoice.callPhoneNum, tid, "", "", "", "", EnumVoiceCmdResult.失败_乘客取消订单, callVoice.CallIndex, userID, "", callSrc, lng, lat)
                            Exit Sub
                        Else

                            Dim phoneBytes As Byte() = New Byte(2 + callVoice.callPhoneNum.Length - 1 + 1) {}
                            Dim tmpBytes As Byte() = ModulePacket.ConvertShortToArray(srcIndex)
                            Array.Copy(tmpBytes, 0, phoneBytes, index, tmpBytes.Length)
                            index += tmpBytes.Length

                            phoneBytes(index) = callVoice.callPhoneNum.Length
                            index += 1

                            tmpBytes = ModulePacket.ConvertStringToArray(callVoice.callPhoneNum)
                            Array.Copy(tmpBytes, 0, phoneBytes, index, tmpBytes.Length)

                            ' The vehicle is looked up by the last 12 characters of the terminal
                            ' ID. With no vehicle found, the plate and owner phone stay empty and
                            ' the grab still goes ahead.
                            Dim vehicleInfo As ClassVehicleInfo = vehicleInfoManager.GetVehicleInfoByTid(Right(tid, 12), dbStr, True, False, -1)
                            Dim callAckVno As String = ""
                            Dim vehiclePhoneNum As String = ""
                            If Not vehicleInfo Is Nothing Then
                                callAckVno = vehicleInfo.VehicleNO
                                vehiclePhoneNum = vehicleInfo.OwnerMobileTelephone
                            End If

                            ' One subscription per session for each callback. The Object array
                            ' must keep this element order, because both callbacks unpack it by
                            ' position: user ID, call channel, session, SMS user, SMS password,
                            ' SMS customer ID, single-test flag, navigation flag, call source, map
                            ' key, connection string.
                            RemoveHandler voiceUserId.SendQiangDanSuccessAckToDriverNoneVoice, AddressOf SendQiangDanSuccessAckToDriverNonVoice
                            AddHandler voiceUserId.SendQiangDanSuccessAckToDriverNoneVoice, AddressOf SendQiangDanSuccessAckToDriverNonVoice
                            RemoveHandler voiceUserId.SendQiangDanFailAckToDriverNoneVoice, AddressOf SendQiangDanFailAckToDriverNonVoice
                            AddHandler voiceUserId.SendQiangDanFailAckToDriverNoneVoice, AddressOf SendQiangDanFailAckToDriverNonVoice
                            voiceUserId.SetCallVoiceAcked(srcIndex, tid, callAckVno, New Object() {userID, callVoice, voiceUserId, smsUserName, smsPwd, smsCustomerID, isSingleTest, isNav, callSrc, gaoDeKey, dbStr}, 2, lng, lat, itcp, data, callVoice.callPhoneNum, vehiclePhoneNum, userID)

                        End If
                    Else
                        ' The reply carries the call index in two bytes, a length byte, and the
                        ' plate of the driver who already holds the order.
                        Dim AckVnoBytes As Byte() = ModulePacket.ConvertStringToArray(callVoice.AckVno)
                        Dim voiceBytes As Byte() = New Byte(2 + AckVnoBytes.Length - 1 + 1) {}
                        Dim tmpBytes As Byte() = ModulePacket.ConvertShortToArray(srcIndex)
                        Array.Copy(tmpBytes, 0, voiceBytes, index, tmpBytes.Length)
                        index += tmpBytes.Length

                        voiceBytes(index) = AckVnoBytes.Length
                        index += 1
                        Array.Copy(AckVnoBytes, 0, voiceBytes, index, AckVnoBytes.Length)

                        index += tmpBytes.Length

                        ModuleFunction.SendAckCmd(EnumVoiceCmd.司机抢单确认, EnumVoiceCmdResult.失败_订单已被抢, voiceBytes, itcp, writeFile, tid)
                        My.Application.Log.WriteEntry(String.Format("{0}叫车，但已被车牌号{1}终端号{2}抢走3,sendbytes:{3}", tid, callVoice.AckVno, callVoice.AckTid, BitConverter.ToString(voiceBytes)))
                        RaiseEvent SendTaxiCallSms(data, callVoice.callPhoneNum, tid, "", "", "", "", EnumVoiceCmdResult.失败_订单已被抢, callVoice.CallIndex, userID, "", callSrc, lng, lat)
                    End If
                Else
                    ModuleFunction.SendAckCmd(EnumVoiceCmd.司机抢单确认, EnumVoiceCmdResult.失败_叫车语音不存在, emptyData, itcp, writeFile, tid)

                    RaiseEvent SendTaxiCallSms(data, "", tid, "", "", "", "", EnumVoiceCmdResult.失败_叫车语音不存在, srcIndex, userID, "", callSrc, lng, lat)
                End If

            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "BatchDriverAckNoneVoice:" + ex.StackTrace)
            End Try

        End Sub


        ''' <summary>
        ''' Settles a grab on a voice order. It differs from the non-voice path in two ways: there
        ''' is no cancellation check, and the call's recorded voice must be present and non-empty.
        ''' Without voice data the driver gets 失败_叫车语音不存在.
        ''' </summary>
        Public Sub BatchDriverAckVoice(ByVal srcIndex As UInt16, ByVal writeFile As Boolean, ByVal voiceUserId As ClassTaxiVoiceUserID, ByVal tid As String, ByVal userID As String, ByVal oridata As Byte(), ByVal dbStr As String, ByVal callSrc As EnumAccessDeviceType, ByVal emptyData As Byte(), ByVal lng As Double, ByVal lat As Double, ByVal itcp As TITCP, ByVal smsPwd As String, ByVal smsCustomerID As Integer, ByVal smsUserName As String, ByVal isSingleTest As Boolean, ByVal isNav As Boolean, ByVal gaoDeKey As String)
            Try
                Dim callVoice As ClassTaxiCallVoiceChannel = voiceUserId.GetCallVoice(srcIndex)

                If Not callVoice Is Nothing Then
                    Dim index As Integer = 0

                    ' Nothing and empty voice data are handled apart. An empty list still replies
                    ' with the current plate payload, while Nothing replies with an empty payload.
                    If Not callVoice.CallVoiceData Is Nothing Then

                        If callVoice.CallVoiceData.Count > 0 Then
                            If Not callVoice.IsAcked Then
                                Dim vehicleInfo As ClassVehicleInfo = vehicleInfoManager.GetVehicleInfoByTid(Right(tid, 12), dbStr, True, False, -1)
                                Dim callAckVno As String = ""
                                Dim vehiclePhoneNum As String = ""
                                If Not vehicleInfo Is Nothing Then
                                    callAckVno = vehicleInfo.VehicleNO
                                    vehiclePhoneNum = vehicleInfo.OwnerMobileTelephone
                                End If

                                RemoveHandler voiceUserId.SendQiangDanSuccessAckToDriverVoice, AddressOf SendQiangDanSucessAckToDriver
                                RemoveHandler voiceUserId.SendQiangDanFailAckToDriverVoice, AddressOf SendQiangDanFailAckToDriver
                                AddHandler voiceUserId.SendQiangDanSuccessAckToDriverVoice, AddressOf SendQiangDanSucessAckToDriver
                                AddHandler voiceUserId.SendQiangDanFailAckToDriverVoice, AddressOf SendQiangDanFailAckToDriver
                                ' Passes 1 where the non-voice path passes 2, with the Object
                                ' array in the same order, so the shared unpacking in the
                                ' callbacks stays valid.
                                voiceUserId.SetCallVoiceAcked(srcIndex, tid, callAckVno, New Object() {userID, callVoice, voiceUserId, smsUserName, smsPwd, smsCustomerID, isSingleTest, isNav, callSrc, gaoDeKey, dbStr}, 1, lng, lat, itcp, oridata, callVoice.callPhoneNum, vehiclePhoneNum, userID)
                            Else
                                Dim voiceBytes As Byte() = ModulePacket.ConvertStringToArray(callVoice.AckVno)
                                Dim sendBytes As Byte() = New Byte(2 + voiceBytes.Length - 1 + 1) {}
                                Dim tmpBytes As Byte() = ModulePacket.ConvertShortToArray(srcIndex)
                                Array.Copy(tmpBytes, 0, sendBytes, index, tmpBytes.Length)
                                index += tmpBytes.Length

                                sendBytes(index) = voiceBytes.Length
                                index += 1
                                Array.Copy(voiceBytes, 0, sendBytes, index, voiceBytes.Length)

                                index += tmpBytes.Length
                                ModuleFunction.SendAckCmd(EnumVoiceCmd.司机抢单确认, EnumVoiceCmdResult.失败_订单已被抢, sendBytes, itcp, writeFile, tid)
                                My.Application.Log.WriteEntry(String.Format("{0}语音叫车，但已被车牌号{1}终端号{2}抢走5,sendbytes:{3}", tid, callVoice.AckVno, callVoice.AckTid, BitConverter.ToString(sendBytes)))
                                RaiseEvent SendTaxiCallSms(oridata, callVoice.callPhoneNum, tid, "", "", "", "", EnumVoiceCmdResult.失败_订单已被抢, callVoice.CallIndex, userID, "", callSrc, lng, lat)
                            End If

                        Else
                            '回复抢单
                            Dim voiceBytes As Byte() = ModulePacket.ConvertStringToArray(callVoice.AckVno)
                            Dim sendBytes As Byte() = New Byte(2 + voiceBytes.Length - 1 + 1) {}
                            Dim tmpBytes As Byte() = ModulePacket.ConvertShortToArray(srcIndex)
                            Array.Copy(tmpBytes, 0, sendBytes, index, tmpBytes.Length)
                            index += tmpBytes.Length

                            sendBytes(index) = voiceBytes.Length
                            index += 1
                            Array.Copy(voiceBytes, 0, sendBytes, index, voiceBytes.Length)

                            index += tmpBytes.Length
                            My.Application.Log.WriteEntry(String.Format("{0}语音叫车，但已被车牌号{1}终端号{2}抢走2,sendbytes:{3}", tid, callVoice.AckVno, callVoice.AckTid, BitConverter.ToString(sendBytes)))
                            ModuleFunction.SendAckCmd(EnumVoiceCmd.司机抢单确认, EnumVoiceCmdResult.失败_叫车语音不存在, sendBytes, itcp, writeFile, tid)
                            RaiseEvent SendTaxiCallSms(oridata, callVoice.callPhoneNum, tid, "", "", "", "", EnumVoiceCmdResult.失败_叫车语音不存在, callVoice.CallIndex, userID, "", callSrc, lng, lat)
                        End If
                    Else
                        My.Application.Log.WriteEntry("失败_叫车语音不存在1")
                        ModuleFunction.SendAckCmd(EnumVoiceCmd.司机抢单确认, EnumVoiceCmdResult.失败_叫车语音不存在, emptyData, itcp, writeFile, tid)
                        RaiseEvent SendTaxiCallSms(oridata, callVoice.callPhoneNum, tid, "", "", "", "", EnumVoiceCmdResult.失败_叫车语音不存在, callVoice.CallIndex, userID, "", callSrc, lng, lat)
                    End If
                Else
                    My.Application.Log.WriteEntry("失败_叫车语音不存在2")

                    ModuleFunction.SendAckCmd(EnumVoiceCmd.司机抢单确认, EnumVoiceCmdResult.失败_叫车语音不存在, emptyData, itcp, writeFile, tid)
                    RaiseEvent SendTaxiCallSms(oridata, "", tid, "", "", "", "", EnumVoiceCmdResult.失败_叫车语音不存在, srcIndex, userID, "", callSrc, lng, lat)
                End If


            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, String.Format("BatchDriverAckVoice:StackTrace:{0}", ex.StackTrace))
            End Try
        End Sub

        ''' <summary>
        ''' Raised by a session when a non-voice grab loses. It sends the losing terminal 失败_订单已被抢
        ''' with the winner's plate. The ack payload's call index comes from cav, and the event's
        ''' call index from the unpacked call channel.
        ''' </summary>
        Public Sub SendQiangDanFailAckToDriverNonVoice(ByVal o As Object, ByVal cav As ClassCallAckVehicle, ByVal ackVno As String, ByVal ackTid As String)
            Try
                Dim index As Integer = 0

                Dim voiceBytes As Byte() = ModulePacket.ConvertStringToArray(ackVno)
                Dim sendBytes As Byte() = New Byte(2 + voiceBytes.Length - 1 + 1) {}
                Dim callIndex As UInt16 = cav.callIndex
                Dim itcp As TITCP = cav.itcp
                Dim tid As String = cav.tid
                Dim oridata As Byte() = cav.oriData
                Dim callPhoneNum As String = cav.callPhoneNum
                Dim tmpIndex As Integer = 0
                ' o is indexed late-bound, so it must be the Object array passed to
                ' SetCallVoiceAcked, in that element order; anything else throws into the Catch
                ' below.
                Dim userID As String = o(tmpIndex)
                tmpIndex += 1
                Dim callChannel As ClassTaxiCallVoiceChannel = o(tmpIndex)
                tmpIndex += 1
                Dim userVoice As ClassTaxiVoiceUserID = o(tmpIndex)
                tmpIndex += 1
                Dim smsUserName As String = o(tmpIndex)
                tmpIndex += 1
                Dim smsPwd As String = o(tmpIndex)
                tmpIndex += 1
                Dim smsCustomerId As Integer = o(tmpIndex)
                tmpIndex += 1
                Dim isSingle As Boolean = o(tmpIndex)
                tmpIndex += 1
                Dim isNav As Boolean = o(tmpIndex)
                tmpIndex += 1
                Dim callSrc As EnumAccessDeviceType = o(tmpIndex)
                tmpIndex += 1
                Dim gaodeKey As String = o(tmpIndex)
                tmpIndex += 1
                Dim dbStr As String = o(tmpIndex)
                tmpIndex += 1

                Dim tmpBytes As Byte() = ModulePacket.ConvertShortToArray(callIndex)
                Array.Copy(tmpBytes, 0, sendBytes, index, tmpBytes.Length)
                index += tmpBytes.Length

                sendBytes(index) = voiceBytes.Length
                index += 1
                Array.Copy(voiceBytes, 0, sendBytes, index, voiceBytes.Length)

                index += tmpBytes.Length


                ' The stored log flag is used here because the session's event carries no
                ' writeFile value.
                ModuleFunction.SendAckCmd(EnumVoiceCmd.司机抢单确认, EnumVoiceCmdResult.失败_订单已被抢, sendBytes, itcp, _isWriteFileLog, tid)
                My.Application.Log.WriteEntry(String.Format("{0}叫车，但已被车牌号{1}终端号{2}抢走3,sendbytes:{3}", tid, ackVno, ackTid, BitConverter.ToString(sendBytes)))
                RaiseEvent SendTaxiCallSms(oridata, callPhoneNum, tid, "", "", "", "", EnumVoiceCmdResult.失败_订单已被抢, callChannel.CallIndex, userID, "", callSrc, cav.lng, cav.lat)

            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "SendQiangDanFailAckToDriverNonVoice")
            End Try

        End Sub


        ''' <summary>
        ''' Raised by a session when a non-voice grab wins. The winner is acked with the call index
        ''' and passenger phone, and the order addresses go to NeedSendCallUserinfoToDriver. The
        ''' driver's position is optionally reverse-geocoded, and plate and address are broadcast to
        ''' the session. The event is then raised, the session's queue is released, and an SMS is
        ''' sent when the company allows it.
        ''' </summary>
        Public Sub SendQiangDanSuccessAckToDriverNonVoice(ByVal o As Object, ByVal cav As ClassCallAckVehicle)
            Try
                Dim itcp As TITCP = cav.itcp
                Dim oridata As Byte() = cav.oriData
                Dim ackVno As String = cav.vno
                Dim ackTid As String = cav.tid
                Dim lng As Decimal = cav.lng
                Dim lat As Decimal = cav.lat

                Dim driverPhone As String = cav.driverPhoneNum
                Dim callIndex As UInt16 = cav.callIndex

                Dim tmpIndex As Integer = 0
                ' Layout is call index (2), phone length (1), phone bytes. The array is built and
                ' sent first, then reused for the broadcast below.
                Dim sendData As Byte() = New Byte(2 + cav.callPhoneNum.Length - 1 + 1) {}
                Dim tmpBytes As Byte() = ModulePacket.ConvertShortToArray(callIndex)
                Array.Copy(tmpBytes, 0, sendData, tmpIndex, tmpBytes.Length)
                tmpIndex += tmpBytes.Length

                sendData(tmpIndex) = cav.callPhoneNum.Length
                tmpIndex += 1
                tmpBytes = ModulePacket.ConvertStringToArray(cav.callPhoneNum)
                Array.Copy(tmpBytes, 0, sendData, tmpIndex, tmpBytes.Length)


                Dim writeFile As Boolean = _isWriteFileLog
                My.Application.Log.WriteEntry("开始处理司机确认")
                ModuleFunction.SendAckCmd(EnumVoiceCmd.司机抢单确认, EnumVoiceCmdResult.成功, sendData, itcp, writeFile, ackTid)

                Dim index As Integer = 0
                ' The first array element is the user ID from BatchRecEntirePacket, which is used
                ' as the company ID from here on.
                Dim companyID As String = o(index)
                index += 1
                Dim callChannel As ClassTaxiCallVoiceChannel = o(index)
                index += 1
                Dim userVoice As ClassTaxiVoiceUserID = o(index)
                index += 1
                Dim smsUserName As String = o(index)
                index += 1
                Dim smsPwd As String = o(index)
                index += 1
                Dim smsCustomerId As Integer = o(index)
                index += 1
                Dim isSingle As Boolean = o(index)
                index += 1
                Dim isNav As Boolean = o(index)
                index += 1
                Dim callSrc As EnumAccessDeviceType = o(index)
                index += 1
                Dim gaoDeKey As String = o(index)
                index += 1
                Dim dbStr As String = o(index)
                index += 1

                ' Departure and destination come from the order row. Without a row both stay
                ' empty.
                Dim tcm As ClassTaxiCallMsg = taxiCallMsgManager.GetClassByCallIDCallPhone(Me.databaseStr, callIndex, callChannel.callPhoneNum)
                Dim depAddr As String = ""
                Dim destAddr As String = ""
                If Not tcm Is Nothing Then
                    depAddr = tcm.depAddr
                    destAddr = tcm.destAddr
                End If

                RaiseEvent NeedSendCallUserinfoToDriver(sendData, callChannel.callPhoneNum, depAddr, destAddr, ackTid, ackVno)

                Dim ackAddr As String = ""

                ' The lookup runs only for grabs with the navigation flag. The address stays empty
                ' unless the service's info field equals "ok", ignoring case, and the first road
                ' name is appended when there is one.
                If isNav Then
                    '查地址
                    Dim c As New WindowsControlLibrary.GaoDe.ClassGetGaoDeAddrSync()
                    Dim gdResult As WindowsControlLibrary.GaoDe.GaoDeAddrResult = c.GetAddr(gaoDeKey, lng, lat, 0)
                    If writeFile Then
                        My.Application.Log.WriteEntry(String.Format("去查地址准备发送短信到{0},lng:{1},lat:{2}", callChannel.callPhoneNum, lng, lat))
                    End If
                    If gdResult.info.ToLower = "ok" Then
                        With gdResult.regeocode
                            ackAddr = .formatted_address
                            If .roads.Length > 0 Then
                                ackAddr += " " + .roads(0).ToString()
                            End If
                            If writeFile Then
                                My.Application.Log.WriteEntry(String.Format("地址{1}查询到，准备发送短信到{0},lng:{2},lat:{3}", callChannel.callPhoneNum, ackAddr, lng, lat))
                            End If
                        End With
                    End If
                End If

                ' ASCII commas and semicolons become their full-width forms before the address is
                ' shortened and placed in the broadcast, the event and the SMS.
                ackAddr = ackAddr.Replace(",", "，").Replace(";", "；")
                ackAddr = zipCodeManager.CompactAddrXian(ackAddr)

                ' Broadcast layout is call source (1), call index (2), plate length (1), plate,
                ' address length (1), address. For example, a 7-byte plate and a 20-byte address
                ' give 11 bytes first, then 32 after the second resize.
                Dim smsData As Byte() = ModulePacket.ConvertStringToArray(callChannel.AckVno)
                Array.Resize(sendData, 4 + smsData.Length)
                tmpIndex = 0
                sendData(tmpIndex) = callChannel.CallSrc
                tmpIndex += 1
                tmpBytes = ModulePacket.ConvertShortToArray(callChannel.CallIndex)
                Array.Copy(tmpBytes, 0, sendData, tmpIndex, tmpBytes.Length)
                tmpIndex += tmpBytes.Length

                sendData(tmpIndex) = smsData.Length
                tmpIndex += 1
                Array.Copy(smsData, 0, sendData, tmpIndex, smsData.Length)
                tmpIndex += smsData.Length

                smsData = ModulePacket.ConvertStringToArray(ackAddr)
                Array.Resize(sendData, sendData.Length + 1 + smsData.Length)
                sendData(tmpIndex) = smsData.Length
                tmpIndex += 1
                Array.Copy(smsData, 0, sendData, tmpIndex, smsData.Length)

                ' The broadcast goes out under the winning terminal's ID.
                userVoice.SendVoiceMsgToAll(callChannel.AckTid, itcp, isSingle, writeFile, sendData, EnumVoiceCmd.双向抢单和东软中北天达通知, EnumVoiceCmdResult.成功)
                My.Application.Log.WriteEntry("结束处理司机确认")

                RaiseEvent RecDriverAck(oridata, ackTid, ackVno, driverPhone, callChannel.CallIndex, companyID, callChannel.callPhoneNum, ackAddr, callSrc, lng, lat)

                ' Runs after the broadcast and the event, so queued work in the session follows
                ' the announcement of the winner.
                userVoice.BatchSendQueueOnAck()

                Dim servicePhone As String = ""
                Dim companyName As String = ""

                ' The company ID picks the SMS switch, name and service phone. A missing company
                ' still raises the event, with the 企业信息不全 suffix and empty name and phone.
                Dim tci As ClassTaxiCompanyInfo = taxiCompanyInfoManager.GetCompanyInfoByCompanyID(companyID)
                If Not tci Is Nothing Then
                    companyName = tci.companyName
                    servicePhone = tci.servicePhone
                    If tci.isSendSms Then
                        ' Placeholders: {0} line break, {1} driver phone, {2} address, {3} plate,
                        ' {4} company name in brackets, {5} service phone.
                        Dim sendSmsStr As String = String.Format("您好:{3}接单{0}司机:{1}{0}位置:{2}{0}{5}【{4}】", vbCrLf, driverPhone, ackAddr, ackVno, companyName, servicePhone)
                        Dim smsManager As New ClassLcqxtSmsManager()
                        Dim smsResult As ClassLcqxtReturnsms = smsManager.SendSms(smsCustomerId, smsUserName, smsPwd, callChannel.callPhoneNum, sendSmsStr, callChannel)
                        If Not smsResult Is Nothing Then
                            With smsResult
                                If Not callChannel Is Nothing Then
                                    My.Application.Log.WriteEntry(String.Format("{0}短信发送结果{1}", callChannel.callPhoneNum, smsResult.ToString))
                                Else
                                    My.Application.Log.WriteEntry(String.Format("cvc is nothing,{0}", smsResult.ToString))
                                End If
                            End With
                        End If
                        ' Raised whether or not the SMS result is Nothing, so subscribers see the
                        ' composed text even when sending failed.
                        RaiseEvent SendTaxiCallSms(oridata, callChannel.callPhoneNum, ackTid, ackVno, driverPhone, ackAddr, companyName, EnumVoiceCmdResult.成功, callChannel.CallIndex, companyID, sendSmsStr, callSrc, lng, lat)
                        If (writeFile) Then
                            My.Application.Log.WriteEntry(String.Format("sendSms1:{0}, lng:{1}, lat:{2}", sendSmsStr, lng, lat))
                        End If

                    Else
                        ' The SMS switch is off: nothing is sent, and the event carries the text
                        ' with the 短信禁发 suffix.
                        Dim sendSmsStr As String = String.Format("您好:{3}接单{0}司机:{1}{0}位置:{2}{0}{5}【{4}】--短信禁发", vbCrLf, driverPhone, ackAddr, ackVno, companyName, servicePhone)
                        RaiseEvent SendTaxiCallSms(oridata, callChannel.callPhoneNum, ackTid, ackVno, driverPhone, ackAddr, companyName, EnumVoiceCmdResult.成功, callChannel.CallIndex, companyID, sendSmsStr, callSrc, lng, lat)
                    End If
                Else
                    Dim sendSmsStr As String = String.Format("您好:{3}接单{0}司机:{1}{0}位置:{2}{0}{5}【{4}】--企业信息不全", vbCrLf, driverPhone, ackAddr, ackVno, companyName, servicePhone)
                    RaiseEvent SendTaxiCallSms(oridata, callChannel.callPhoneNum, ackTid, ackVno, driverPhone, ackAddr, companyName, EnumVoiceCmdResult.成功, callChannel.CallIndex, companyID, sendSmsStr, callSrc, lng, lat)
                    If (writeFile) Then
                        My.Application.Log.WriteEntry(String.Format("sendSms3:{0}, lng:{1}, lat:{2}", sendSmsStr, lng, lat))
                    End If
                End If


            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "SendQiangDanSuccessAckToDriverNonVoice" + ex.StackTrace)
            End Try
        End Sub


        ''' <summary>
        ''' Voice-path counterpart of SendQiangDanFailAckToDriverNonVoice. It builds the same plate
        ''' reply but takes the event's call index from cav.
        ''' </summary>
        Public Sub SendQiangDanFailAckToDriver(ByVal o As Object, ByVal cav As ClassCallAckVehicle, ByVal ackVno As String, ByVal ackTid As String)
            Try

                Dim callIndex As UInt16 = cav.callIndex
                Dim itcp As TITCP = cav.itcp
                Dim tid As String = cav.tid
                Dim oridata As Byte() = cav.oriData


                Dim index As Integer = 0
                Dim voiceBytes As Byte() = ModulePacket.ConvertStringToArray(ackVno)
                Dim sendBytes As Byte() = New Byte(2 + voiceBytes.Length - 1 + 1) {}
                Dim tmpBytes As Byte() = ModulePacket.ConvertShortToArray(callIndex)
                Array.Copy(tmpBytes, 0, sendBytes, index, tmpBytes.Length)
                index += tmpBytes.Length

                sendBytes(index) = voiceBytes.Length
                index += 1
                Array.Copy(voiceBytes, 0, sendBytes, index, voiceBytes.Length)

                index += tmpBytes.Length

                Dim tmpIndex As Integer = 0
                Dim userID As String = o(tmpIndex)
                tmpIndex += 1
                Dim callChannel As ClassTaxiCallVoiceChannel = o(tmpIndex)
                tmpIndex += 1
                Dim userVoice As ClassTaxiVoiceUserID = o(tmpIndex)
                tmpIndex += 1
                Dim smsUserName As String = o(tmpIndex)
                tmpIndex += 1
                Dim smsPwd As String = o(tmpIndex)
                tmpIndex += 1
                Dim smsCustomerId As Integer = o(tmpIndex)
                tmpIndex += 1
                Dim isSingle As Boolean = o(tmpIndex)
                tmpIndex += 1
                Dim isNav As Boolean = o(tmpIndex)
                tmpIndex += 1
                Dim callSrc As EnumAccessDeviceType = o(tmpIndex)
                tmpIndex += 1
                Dim gaodeKey As String = o(tmpIndex)
                tmpIndex += 1
                Dim dbStr As String = o(tmpIndex)
                tmpIndex += 1

                ModuleFunction.SendAckCmd(EnumVoiceCmd.司机抢单确认, EnumVoiceCmdResult.失败_订单已被抢, sendBytes, itcp, _isWriteFileLog, tid)
                My.Application.Log.WriteEntry(String.Format("{0}语音叫车，但已被车牌号{1}终端号{2}抢走5,sendbytes:{3}", tid, ackVno, ackTid, BitConverter.ToString(sendBytes)))
                RaiseEvent SendTaxiCallSms(oridata, cav.callPhoneNum, tid, "", "", "", "", EnumVoiceCmdResult.失败_订单已被抢, cav.callIndex, userID, "", callSrc, cav.lng, cav.lat)

            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "SendQiangDanFailAckToDriver" + ex.StackTrace)
            End Try
        End Sub


        ''' <summary>
        ''' Voice-path counterpart of SendQiangDanSuccessAckToDriverNonVoice. It differs in three
        ''' ways: the order addresses are not read (empty strings go to
        ''' NeedSendCallUserinfoToDriver), the broadcast and queue release have their own Try, and
        ''' the RecDriverAck event comes after them.
        ''' </summary>
        Public Sub SendQiangDanSucessAckToDriver(ByVal o As Object, ByVal cav As ClassCallAckVehicle)

            Try
                ' A Nothing payload is only logged, so the driver gets no ack.
                If cav Is Nothing Then
                    My.Application.Log.WriteEntry("SendQiangDanSucessAckToDriver cav is nothing")
                    Exit Sub
                End If

                Dim itcp As TITCP = cav.itcp
                Dim oridata As Byte() = cav.oriData
                Dim ackVno As String = cav.vno
                Dim ackTid As String = cav.tid
                Dim lng As Decimal = cav.lng
                Dim lat As Decimal = cav.lat

                Dim driverPhone As String = cav.driverPhoneNum
                Dim callIndex As UInt16 = cav.callIndex

                Dim index As Integer = 0
                Dim data As Byte() = New Byte(2 + cav.callPhoneNum.Length - 1 + 1) {}
                Dim tmpBytes As Byte() = ModulePacket.ConvertShortToArray(callIndex)
                Array.Copy(tmpBytes, 0, data, index, tmpBytes.Length)
                index += tmpBytes.Length

                data(index) = cav.callPhoneNum.Length
                index += 1
                tmpBytes = ModulePacket.ConvertStringToArray(cav.callPhoneNum)
                Array.Copy(tmpBytes, 0, data, index, tmpBytes.Length)


                Dim writeFile As Boolean = _isWriteFileLog


                Dim tmpIndex As Integer = 0
                Dim companyID As String = o(tmpIndex)
                tmpIndex += 1
                Dim callChannel As ClassTaxiCallVoiceChannel = o(tmpIndex)
                tmpIndex += 1
                Dim userVoice As ClassTaxiVoiceUserID = o(tmpIndex)
                tmpIndex += 1
                Dim smsUserName As String = o(tmpIndex)
                tmpIndex += 1
                Dim smsPwd As String = o(tmpIndex)
                tmpIndex += 1
                Dim smsCustomerId As Integer = o(tmpIndex)
                tmpIndex += 1
                Dim isSingle As Boolean = o(tmpIndex)
                tmpIndex += 1
                Dim isNav As Boolean = o(tmpIndex)
                tmpIndex += 1
                Dim callSrc As EnumAccessDeviceType = o(tmpIndex)
                tmpIndex += 1
                Dim gaodeKey As String = o(tmpIndex)
                tmpIndex += 1
                Dim dbStr As String = o(tmpIndex)
                tmpIndex += 1

                ModuleFunction.SendAckCmd(EnumVoiceCmd.司机抢单确认, EnumVoiceCmdResult.成功, data, itcp, writeFile, ackTid)

                RaiseEvent NeedSendCallUserinfoToDriver(data, callChannel.callPhoneNum, "", "", ackTid, ackVno)

                Dim ackAddr As String = ""


                If isNav Then
                    '查地址
                    Dim c As New WindowsControlLibrary.GaoDe.ClassGetGaoDeAddrSync()
                    Dim gdResult As WindowsControlLibrary.GaoDe.GaoDeAddrResult = c.GetAddr(gaodeKey, lng, lat, 0)
                    If writeFile Then
                        My.Application.Log.WriteEntry(String.Format("去查地址准备发送短信到{0},lng:{1},lat:{2}", callChannel.callPhoneNum, lng, lat))
                    End If
                    If gdResult.info.ToLower = "ok" Then
                        With gdResult.regeocode
                            ackAddr = .formatted_address
                            If .roads.Length > 0 Then
                                ackAddr += " " + .roads(0).ToString()
                            End If
                            If writeFile Then
                                My.Application.Log.WriteEntry(String.Format("地址{1}查询到，准备发送短信到{0},lng:{2},lat:{3}", callChannel.callPhoneNum, ackAddr, lng, lat))

                            End If
                        End With
                    End If
                End If

                ackAddr = ackAddr.Replace(",", "，").Replace(";", "；")
                ackAddr = zipCodeManager.CompactAddrXian(ackAddr)

                ' A failure while building or sending the broadcast is logged here, so
                ' RecDriverAck and the SMS step below still run.
                Try

                    Dim smsData As Byte() = ModulePacket.ConvertStringToArray(callChannel.AckVno)
                    Array.Resize(data, 4 + smsData.Length)
                    index = 0
                    data(index) = callChannel.CallSrc
                    index += 1
                    tmpBytes = ModulePacket.ConvertShortToArray(callChannel.CallIndex)
                    Array.Copy(tmpBytes, 0, data, index, tmpBytes.Length)
                    index += tmpBytes.Length

                    data(index) = smsData.Length
                    index += 1
                    Array.Copy(smsData, 0, data, index, smsData.Length)
                    index += smsData.Length

                    smsData = ModulePacket.ConvertStringToArray(ackAddr)
                    Array.Resize(data, data.Length + 1 + smsData.Length)
                    data(index) = smsData.Length
                    index += 1
                    Array.Copy(smsData, 0, data, index, smsData.Length)

                    userVoice.SendVoiceMsgToAll(callChannel.AckTid, itcp, isSingle, writeFile, data, EnumVoiceCmd.双向抢单和东软中北天达通知, EnumVoiceCmdResult.成功)
                    userVoice.BatchSendQueueOnAck()
                Catch ex As Exception
                    My.Application.Log.WriteException(ex, TraceEventType.Critical, "SendQiangDanSucessAckToDriver1111:" + ex.StackTrace)
                End Try

                RaiseEvent RecDriverAck(oridata, ackTid, ackVno, driverPhone, callChannel.CallIndex, companyID, callChannel.callPhoneNum, ackAddr, callSrc, lng, lat)

                Dim companyName As String = ""
                Dim servicePhone As String = ""

                Dim tci As ClassTaxiCompanyInfo = taxiCompanyInfoManager.GetCompanyInfoByCompanyID(companyID)
                ' An SMS failure is caught apart from the rest, after the ack, broadcast and
                ' RecDriverAck have already gone out.
                Try
                    If Not tci Is Nothing Then
                        companyName = tci.companyName
                        servicePhone = tci.servicePhone
                        If tci.isSendSms Then
                            Dim sendSmsStr As String = String.Format("您好:{3}接单{0}司机:{1}{0}位置:{2}{0}{5}【{4}】", vbCrLf, driverPhone, ackAddr, ackVno, companyName, servicePhone)
                            Dim smsManager As New ClassLcqxtSmsManager()
                            Dim smsResult As ClassLcqxtReturnsms = smsManager.SendSms(smsCustomerId, smsUserName, smsPwd, callChannel.callPhoneNum, sendSmsStr, callChannel)
                            If Not smsResult Is Nothing Then
                                With smsResult
                                    If Not callChannel Is Nothing Then
                                        My.Application.Log.WriteEntry(String.Format("{0}短信发送结果{1}", callChannel.callPhoneNum, smsResult.ToString))
                                    Else
                                        My.Application.Log.WriteEntry(String.Format("cvc is nothing,{0}", smsResult.ToString))
                                    End If
                                End With
                            End If
                            RaiseEvent SendTaxiCallSms(oridata, callChannel.callPhoneNum, ackTid, ackVno, driverPhone, ackAddr, companyName, EnumVoiceCmdResult.成功, callChannel.CallIndex, companyID, sendSmsStr, callSrc, lng, lat)
                            If (writeFile) Then
                                My.Application.Log.WriteEntry(String.Format("sendSms1:{0}, lng:{1}, lat:{2}", sendSmsStr, lng, lat))
                            End If

                        Else
                            Dim sendSmsStr As String = String.Format("您好:{3}接单{0}司机:{1}{0}位置:{2}{0}{5}【{4}】--短信禁发", vbCrLf, driverPhone, ackAddr, ackVno, companyName, servicePhone)
                            RaiseEvent SendTaxiCallSms(oridata, callChannel.callPhoneNum, ackTid, ackVno, driverPhone, ackAddr, companyName, EnumVoiceCmdResult.成功, callChannel.CallIndex, companyID, sendSmsStr, callSrc, lng, lat)
                            If (writeFile) Then
                                My.Application.Log.WriteEntry(String.Format("sendSms2:{0}, lng:{1}, lat:{2}", sendSmsStr, lng, lat))
                            End If
                        End If
                    Else
                        Dim sendSmsStr As String = String.Format("您好:{3}接单{0}司机:{1}{0}位置:{2}{0}{5}【{4}】--企业信息不全", vbCrLf, driverPhone, ackAddr, ackVno, companyName, servicePhone)
                        RaiseEvent SendTaxiCallSms(oridata, callChannel.callPhoneNum, ackTid, ackVno, driverPhone, ackAddr, companyName, EnumVoiceCmdResult.成功, callChannel.CallIndex, companyID, sendSmsStr, callSrc, lng, lat)
                        If (writeFile) Then
                            My.Application.Log.WriteEntry(String.Format("sendSms3:{0}, lng:{1}, lat:{2}", sendSmsStr, lng, lat))
                        End If
                    End If
                Catch ex As Exception
                    My.Application.Log.WriteException(ex, TraceEventType.Critical, "SendQiangDanSucessAckToDriver2222:" + ex.StackTrace)
                End Try

            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "SendQiangDanSucessAckToDriver:" + ex.StackTrace)
            End Try

        End Sub

        ''' <summary>
        ''' Subscribed to each session that forwards call voice, and passes every argument through
        ''' unchanged.
        ''' </summary>
        Public Sub TaxiCallVoiceRcvEndSubEvent(ByVal o As Object, ByVal phoneNum As String, ByVal callSrc As EnumAccessDeviceType, ByVal callChannel As Byte, ByVal result As EnumVoiceCmdResult, ByVal callId As UInt16, ByVal companyID As String, ByVal callData As Byte(), ByVal dbSn As Integer)
            RaiseEvent TaxiCallVoiceRcvEnd(o, phoneNum, callSrc, callChannel, result, callId, companyID, callData, dbSn)
        End Sub


        ''' <summary>
        ''' Builds an outgoing frame: 0x7E, cmd, result, length high byte, length low byte, data,
        ''' 0x7F. This differs from the incoming layout, which has no result byte and carries tid
        ''' and user ID. New Byte(5 + n) has n + 6 elements, so 3 data bytes give a 9-byte frame
        ''' with length bytes 00 03.
        ''' </summary>
        Public Function GetAckCmd(ByVal cmd As EnumVoiceCmd, ByVal result As EnumVoiceCmdResult, ByVal data As Byte()) As Byte()
            Try
                Dim sendBytes As Byte() = New Byte(5 + data.Length) {}
                Dim index As Integer = 0
                sendBytes(index) = headFlag
                index += 1

                sendBytes(index) = cmd
                index += 1

                sendBytes(index) = result
                index += 1

                ' A payload longer than 65535 bytes fails this conversion. The Catch then makes
                ' the function return Nothing, as it does for a Nothing payload.
                Dim dataLength As UInt16 = data.Length
                sendBytes(index) = ((dataLength >> 8) And &HFF)
                index += 1
                sendBytes(index) = (dataLength And &HFF)
                index += 1

                Array.Copy(data, 0, sendBytes, index, data.Length)
                index += data.Length

                sendBytes(index) = endFlag
                Return sendBytes
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassVoiceManager_GetAckCmd")
            End Try
            Return Nothing
        End Function

        ''' <summary>
        ''' An existing session handles the update itself. A new user gets a session that is
        ''' subscribed, added to voiceHash, and then has its saved call index restored. The Add must
        ''' come before InitCallIDByUserID, which looks the session up in voiceHash.
        ''' </summary>
        Public Function ChannelUpdate(ByVal userID As String, ByVal channelId As Byte, ByVal tid As String, ByVal itcp As TITCP, ByVal isWriteLog As Boolean) As EnumVoiceCmdResult
            Try
                If Not voiceHash Is Nothing Then
                    Dim tvI As ClassTaxiVoiceUserID = voiceHash(userID)
                    If Not tvI Is Nothing Then

                        Return tvI.ChannelUpdate(tid, channelId, itcp, isWriteLog)
                    Else
                        tvI = New ClassTaxiVoiceUserID(userID, tid, channelId, itcp, isWriteLog)

                        RemoveHandler tvI.userCallAckEvent, AddressOf userCallAck
                        AddHandler tvI.userCallAckEvent, AddressOf userCallAck
                        ' If another thread adds the same user ID between the lookup and this Add,
                        ' the Add throws and the caller gets 失败_服务端出错.
                        voiceHash.Add(userID, tvI)

                        InitCallIDByUserID(userID)
                        RemoveHandler tvI.speakOverEvent, AddressOf SubSpeakOverEvent
                        AddHandler tvI.speakOverEvent, AddressOf SubSpeakOverEvent

                        Return EnumVoiceCmdResult.成功
                    End If
                Else
                    Return EnumVoiceCmdResult.失败_内存表未初始化
                End If
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassVoiceManager_ChannelUpdate")
            End Try
            Return EnumVoiceCmdResult.失败_服务端出错
        End Function

        ''' <summary>
        ''' Heartbeat overload. The GPS and status values go either to the existing session or to
        ''' the new session's constructor; otherwise it works like the overload above.
        ''' </summary>
        Public Function ChannelUpdate(ByVal userID As String, ByVal channelId As Byte, ByVal tid As String, ByVal itcp As TITCP, ByVal isWriteLog As Boolean, ByVal lng As Double, ByVal lat As Double, ByVal isValide As EnumIsValideGps, ByVal accState As EnumIsPowerOn, ByVal loadOnState As EnumLoadOnState) As EnumVoiceCmdResult
            Try
                If Not voiceHash Is Nothing Then
                    Dim tvI As ClassTaxiVoiceUserID = voiceHash(userID)
                    If Not tvI Is Nothing Then
                        Return tvI.ChannelUpdate(tid, channelId, itcp, isWriteLog, lng, lat, isValide, accState, loadOnState)
                    Else
                        tvI = New ClassTaxiVoiceUserID(userID, tid, channelId, itcp, isWriteLog, lng, lat, isValide, accState, loadOnState)

                        RemoveHandler tvI.userCallAckEvent, AddressOf userCallAck
                        AddHandler tvI.userCallAckEvent, AddressOf userCallAck
                        voiceHash.Add(userID, tvI)

                        InitCallIDByUserID(userID)
                        RemoveHandler tvI.speakOverEvent, AddressOf SubSpeakOverEvent
                        AddHandler tvI.speakOverEvent, AddressOf SubSpeakOverEvent

                        Return EnumVoiceCmdResult.成功
                    End If
                Else
                    Return EnumVoiceCmdResult.失败_内存表未初始化
                End If
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassVoiceManager_ChannelUpdate")
            End Try
            Return EnumVoiceCmdResult.失败_服务端出错
        End Function

        ''' <summary>
        ''' Subscribed on each new session and re-raises the event with the same arguments.
        ''' </summary>
        Public Sub userCallAck(ByVal o As Object, ByVal callDate As DateTime, ByVal callIndex As UShort, ByVal callPhoneNum As String, ByVal callSrc As EnumAccessDeviceType, ByVal userID As String, ByVal acked As EnumTaxiCallAckResult)
            RaiseEvent userCallAckEvent(o, callDate, callIndex, callPhoneNum, callSrc, userID, acked)
        End Sub

        ''' <summary>
        ''' Subscribed on each new session and re-raises the speech-over event with the same
        ''' arguments.
        ''' </summary>
        Public Sub SubSpeakOverEvent(ByVal o As Object, ByVal tid As String, ByVal channelId As Byte, ByVal startTime As DateTime, ByVal endTime As DateTime, ByVal data As Byte(), ByVal userID As String)
            RaiseEvent SpeakOverEvent(o, tid, channelId, startTime, endTime, data, userID)
        End Sub

        ''' <summary>
        ''' Delegates to the session. The session itself stays in voiceHash after the terminal
        ''' leaves the channel.
        ''' </summary>
        Public Function ChannelDelete(ByVal userID As String, ByVal channelId As Byte, ByVal tid As String) As EnumVoiceCmdResult
            Try
                If Not voiceHash Is Nothing Then
                    Dim tvI As ClassTaxiVoiceUserID = voiceHash(userID)

                    If Not tvI Is Nothing Then

                        Return tvI.ChannelDelete(tid, channelId)
                    Else
                        Return EnumVoiceCmdResult.失败_用户不存在
                    End If
                Else
                    Return EnumVoiceCmdResult.失败_内存表未初始化
                End If
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassVoiceManager_ChannelDelete")
            End Try
            Return EnumVoiceCmdResult.失败_服务端出错
        End Function

        ''' <summary>
        ''' Logs an SMS result, expecting the send object to be the call's
        ''' ClassTaxiCallVoiceChannel. A missing channel logs the result alone.
        ''' </summary>
        Private Sub smsManager_sendOver(ByVal sender As Object, ByVal sendResult As ClassLcqxtReturnsms, ByVal sendObj As Object)
            Try
                Dim cvc As ClassTaxiCallVoiceChannel = sendObj

                If Not sendResult Is Nothing Then
                    With sendResult
                        If Not cvc Is Nothing Then
                            My.Application.Log.WriteEntry(String.Format("{0}短信发送结果{1}", cvc.callPhoneNum, sendResult.ToString))
                        Else
                            My.Application.Log.WriteEntry(String.Format("cvc is nothing,{0}", sendResult.ToString))
                        End If
                    End With
                End If
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "smsManager_sendOver")
            End Try
        End Sub

    End Class

End Namespace

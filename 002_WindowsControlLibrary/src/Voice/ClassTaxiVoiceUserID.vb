' Keeps the live state for one user ID (the value passed as the company ID in events) of a taxi
' voice service. It holds talk channels keyed by channel byte, the last reported position of each
' terminal, call-voice records keyed by a 16-bit call index, a FIFO of pending call dispatches,
' and the tables of force-speakers and listeners. A call runs in this order: AddCallVoice creates
' the record and its chunks are appended; BatchEndUpLoadVoice queues the dispatch; BatchFirstVoice
' broadcasts it; BatchSendNextVoice feeds further chunks as terminals confirm. Driver acks go
' through SetCallVoiceAcked and are settled by DoCallDelay after a 3 s timer. sendQueue is guarded
' by SyncLock on itself, the ack tables by the SyncRoot of callAckVehicleTmpHash, and the
' hashtables are synchronized wrappers.
Imports WindowsControlLibrary.Mapx
Imports WindowsControlLibrary.Mapx.ModuleMapx

Namespace Voice
    ''' <summary>
    ''' Instances are built only through the two constructors near the end of the class, which set
    ''' UserId and register the first terminal's channel. The timers declared below belong to each
    ''' instance, and their Elapsed handlers run on thread-pool threads at the same time as the
    ''' public methods. That is why every shared collection here is either a synchronized Hashtable
    ''' or touched only inside a SyncLock.
    ''' </summary>
    <Serializable()> _
    Public Class ClassTaxiVoiceUserID

        ''' <summary>
        ''' Maps terminal ID to a ClassSendMsg carrying longitude, latitude, GPS validity, load and
        ''' power state. Only the nine-argument ChannelUpdate writes it; it replaces the whole
        ''' object on each report. The distance search reads it, and it is handed to each channel
        ''' during broadcasts. The synchronized wrapper protects single reads and writes but not
        ''' enumeration, which is why the distance search iterates a clone.
        ''' </summary>
        Private positionHash As Hashtable = Hashtable.Synchronized(New Hashtable) '经纬度表
        ''' <summary>
        ''' Builds a new list from the current values. Later position updates replace entries in the
        ''' table, not the objects already in the list, so the caller gets a point-in-time view.
        ''' Only ClassSendMsg instances are ever stored, so the Cast cannot meet another type.
        ''' </summary>
        Public Function GetPositionList() As List(Of ClassSendMsg)
            Return positionHash.Values.Cast(Of ClassSendMsg)().ToList()
        End Function

        ''' <summary>
        ''' Joins each terminal's short form with no separator between entries. An empty table
        ''' yields an empty string, and the order follows the hashtable's bucket order, not
        ''' insertion order.
        ''' </summary>
        Public Function GetPositionListStr() As String
            Dim sb As New Text.StringBuilder
            For Each sm As ClassSendMsg In positionHash.Values
                sb.Append(sm.ToShortStr)
            Next
            Return sb.ToString
        End Function

        ''' <summary>
        ''' The Hashtable indexer returns Nothing for an unknown terminal ID, so callers must check
        ''' for Nothing.
        ''' </summary>
        Public Function GetPosition(ByVal tid As String) As ClassSendMsg
            Return positionHash(tid)
        End Function

        ''' <summary>
        ''' Runs after a terminal confirms chunk voiceMsgIndex of call srcIndex. It sends the next
        ''' chunk or, after the last one, the end command. A chunk packet is [callSrc][call
        ''' index][chunk index][chunk bytes]. With a 100-byte chunk, the packet is 1 + 2 + 1 + 100 =
        ''' 104 bytes. All failures answer the terminal with EnumVoiceCmdResult.失败_叫车语音不存在 and the
        ''' emptyData the caller supplied.
        ''' </summary>
        Public Sub BatchSendNextVoice(ByVal writeFile As Boolean, ByVal srcIndex As UInt16, ByVal tid As String, ByVal channelID As Byte, ByVal data() As Byte, ByVal isSingleTest As Boolean, ByVal emptyData() As Byte, ByVal itcp As TITCP, ByVal voiceMsgIndex As UInt16, ByVal callSrc As Byte)
            Try
                Dim cvc As ClassTaxiCallVoiceChannel = GetCallVoice(srcIndex)
                If cvc IsNot Nothing Then
                    ' cursor is the write position inside the packet being built. It is reused by
                    ' the end-command branch, where it is still 0.
                    Dim cursor As Integer = 0 'data 验证+
                    If cvc.CallVoiceData IsNot Nothing Then
                        If cvc.CallVoiceData.Count > 0 Then
                            ' Decides between "more chunks" and "finished". With 3 stored chunks,
                            ' a confirmation of index 1 sends chunk 2. A confirmation of index 2
                            ' gives 3 < 3, which is false, so the end command is sent instead.
                            If voiceMsgIndex + 1 < cvc.CallVoiceData.Count Then
                                Dim bs() As Byte = cvc.CallVoiceData(voiceMsgIndex + 1)
                                ' VB declares arrays by upper bound, so the upper bound 4 +
                                ' bs.Length - 1 gives exactly 4 header bytes plus the chunk.
                                Dim resultData(4 + bs.Length - 1) As Byte
                                '第三版：1对通、2强插、3监听、
                                resultData(cursor) = callSrc
                                cursor += 1
                                ' The call index comes from the record, not from the parameter.
                                ' Both are equal, because AddCallVoice stores each record under
                                ' its own CallIndex. The 4-byte header leaves room for a 2-byte
                                ' index between the source byte and the chunk-index byte.
                                Dim callIndex() As Byte = ModulePacket.ConvertShortToArray(cvc.CallIndex)
                                Array.Copy(callIndex, 0, resultData, cursor, callIndex.Length)
                                cursor += callIndex.Length
                                ' The chunk index is stored in a single byte, so a call can only
                                ' address chunks whose index fits in 0 to 255.
                                resultData(cursor) = voiceMsgIndex + 1
                                cursor += 1
                                Array.Copy(bs, 0, resultData, cursor, bs.Length)
                                ' The chunk goes only to the confirming terminal: tid is both
                                ' source and destination, and channelID selects the channel that
                                ' does the sending. SendVoiceMsgToSingle refuses if tid is
                                ' currently in the force-speak table.
                                SendVoiceMsgToSingle(tid, channelID, resultData, isSingleTest, writeFile, data, EnumVoiceCmd.叫车语音下发, EnumVoiceCmdResult.成功, itcp, tid)
                                If writeFile Then
                                    ' The log line shows both the index just sent and the index
                                    ' that was confirmed, e.g. 2 and 1.
                                    My.Application.Log.WriteEntry(String.Format("叫车语音下发,tid:{0}, channelID:{1}, voiceMsgIndex:{2},收到确认:{3}", tid, channelID, voiceMsgIndex + 1, voiceMsgIndex))
                                End If
                            Else 'voiceMsgIndex = cvc.CallVoiceData.Count - 1,发完了，发送结束命令
                                ' The end-command body has three bytes: the call-source byte
                                ' followed by the 2-byte call index, with no chunk index or audio.
                                Dim emptyData2(2) As Byte
                                emptyData2(cursor) = callSrc
                                cursor += 1
                                Dim scIndex() As Byte = ModulePacket.ConvertShortToArray(srcIndex)
                                Array.Copy(scIndex, 0, emptyData2, cursor, scIndex.Length)
                                ' The end command goes out as an ack, not through a channel, so it
                                ' is sent even while the terminal is force-speaking.
                                SendAckCmd(EnumVoiceCmd.叫车语音下发结束, EnumVoiceCmdResult.成功, emptyData2, itcp, writeFile, tid)
                                ' Marks the call as fully delivered. Confirmations that arrive
                                ' after the last chunk take this branch again and resend the end
                                ' command, but the flag only changes once.
                                If Not cvc.IsSendOver Then
                                    cvc.IsSendOver = True
                                End If
                                If writeFile Then
                                    My.Application.Log.WriteEntry(String.Format("叫车语音下发结束,tid:{0}, channelID:{1},收到确认:{2}", tid, channelID, voiceMsgIndex))
                                End If
                            End If
                        Else
                            ' The record exists but has no chunks, for example after DoCallDelay
                            ' cleared them when a driver won the order.
                            SendAckCmd(EnumVoiceCmd.叫车语音下发, EnumVoiceCmdResult.失败_叫车语音不存在, emptyData, itcp, writeFile, tid)
                        End If
                    Else
                        ' The record exists but its chunk list was never created.
                        SendAckCmd(EnumVoiceCmd.叫车语音下发, EnumVoiceCmdResult.失败_叫车语音不存在, emptyData, itcp, writeFile, tid)
                    End If
                Else
                    ' No record under srcIndex, for example after RemoveCallVoice.
                    SendAckCmd(EnumVoiceCmd.叫车语音下发, EnumVoiceCmdResult.失败_叫车语音不存在, emptyData, itcp, writeFile, tid)
                End If
            Catch ex As Exception
                ' Exceptions are only logged. The Sub returns normally, and the terminal gets no
                ' reply for the confirmation that failed.
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "BatchSendNextVoice")
            End Try
        End Sub

        ''' <summary>
        ''' Raised by BatchFirstVoice once a dispatch has been sent or found to have no voice. It
        ''' carries the original packet, the caller's phone number, the call index, this instance's
        ''' UserId as company ID, and the full voice bytes (or emptyData on failure).
        ''' </summary>
        Public Event TaxiCallVoiceRcvEnd(ByVal o As Object, ByVal phoneNum As String, ByVal callSrc As EnumAccessDeviceType, ByVal callChannel As Byte, ByVal result As EnumVoiceCmdResult, ByVal callId As UInt16, ByVal companyID As String, ByVal callData() As Byte, ByVal dbSn As Int32)
        ''' <summary>
        ''' Polls the head of sendQueue every 3 s so a queued dispatch can be started once the one
        ''' ahead of it has had its time. It is started whenever an entry waits behind another, and
        ''' it stops itself when the queue is empty.
        ''' </summary>
        Private WithEvents delaySendTimer As New Timers.Timer(3 * 1000)
        ''' <summary>
        ''' FIFO of dispatch requests. The head is the call currently on air, and each later entry
        ''' waits its turn. Every access is inside SyncLock sendQueue. Monitor locks are re-entrant,
        ''' so BatchFirstVoice can lock it again while a timer handler on the same thread already
        ''' holds it.
        ''' </summary>
        Private sendQueue As New Queue(Of ClassDelaySendPara)
        ''' <summary>
        ''' Snapshot of every argument of BatchEndUpLoadVoice, so that a delayed dispatch can later
        ''' replay BatchFirstVoice with exactly the same inputs.
        ''' </summary>
        Private Class ClassDelaySendPara
            ''' <summary>
            ''' Used only for log lines. It leaves out the byte arrays and coordinates to keep
            ''' entries short.
            ''' </summary>
            Public Overrides Function ToString() As String
                Dim param As ClassDelaySendPara = Me
                Return String.Format("callChannel:{0}, callSrc:{1},channelID:{2}, phoneNum:{3}, srcIndex:{4}, tid:{5}", param.callChannel, param.callSrc, param.channelID, param.phoneNum, param.srcIndex, param.tid)
            End Function
            Public Property depLat As Double
            Public Property depLng As Double
            ''' <summary>
            ''' The default instance is always overwritten by BatchEndUpLoadVoice with the caller's
            ''' manager.
            ''' </summary>
            Public Property companyInfoManager As New ClassTaxiCompanyInfoManager
            Public Property dbsn As Int32
            ''' <summary>
            ''' Starts as the construction time. For an entry queued behind others, it is moved to
            ''' the estimated time its turn begins, and the 3 s poll measures the entry's waiting
            ''' time from this value.
            ''' </summary>
            Public Property sendDate As DateTime = Now
            Public Property writeFile As Boolean
            ''' <summary>
            ''' Call index of the dispatched call. It is the key into callVoiceHash and the value by
            ''' which queue entries are matched and purged.
            ''' </summary>
            Public Property srcIndex As UInt16
            Public Property tid As String
            Public Property channelID As Byte
            Public Property data As Byte()
            Public Property isSingleTest As Boolean
            Public Property emptyData As Byte()
            Public Property itcp As TITCP
            Public Property gbSendCache As ClassTaxiVoiceSendCache
            Public Property phoneNum As String
            Public Property callSrc As EnumAccessDeviceType
            Public Property callChannel As Byte

        End Class
        ''' <summary>
        ''' Registers a finished call upload for dispatch but sends nothing itself. It returns True
        ''' only when the queue was empty and the new entry became its head, so the caller can start
        ''' it now. It returns False when the entry waits behind others, when it is dropped because
        ''' the same phone number is already queued, or when an exception occurred.
        ''' </summary>
        Public Function BatchEndUpLoadVoice(ByVal writeFile As Boolean, ByVal srcIndex As UInt16, ByVal tid As String, ByVal channelID As Byte, ByVal voiceData() As Byte, ByVal isSingleTest As Boolean, ByVal emptyData() As Byte, ByVal itcp As TITCP, ByVal gbSendCache As ClassTaxiVoiceSendCache, ByVal phoneNum As String, ByVal callSrc As EnumAccessDeviceType, ByVal callChannel As Byte, ByVal dbSn As Int32, ByVal depLng As Double, ByVal depLat As Double, ByVal companyInfoManager As ClassTaxiCompanyInfoManager) As Boolean
            Try
                ' The request is captured before taking the lock so the locked section stays
                ' short.
                Dim sp As New ClassDelaySendPara
                With sp
                    .callChannel = callChannel
                    .callSrc = callSrc
                    .channelID = channelID
                    .data = voiceData
                    .emptyData = emptyData
                    .gbSendCache = gbSendCache
                    .isSingleTest = isSingleTest
                    .itcp = itcp
                    .phoneNum = phoneNum
                    .srcIndex = srcIndex
                    .tid = tid
                    .writeFile = writeFile
                    .dbsn = dbSn
                    .depLat = depLat
                    .depLng = depLng
                    .companyInfoManager = companyInfoManager
                End With
                ' The Return inside the SyncLock still releases the lock, since VB ends the
                ' Monitor block on any exit.
                SyncLock sendQueue
                ' No dispatch is in flight, so this one becomes the head at once and keeps its
                ' sendDate of Now.
                If sendQueue.Count = 0 Then
                    sendQueue.Enqueue(sp)
                    Return True
                End If
                Dim cpsp As ClassDelaySendPara
                ' The scan includes the head, so a caller whose previous order is still on air is
                ' also dropped.
                cpsp = IsContainsPhoneNum(phoneNum)
                If cpsp IsNot Nothing Then
                    My.Application.Log.WriteEntry(String.Format("收到同号冲突叫车，不处理,callChannel:{0}, callSrc:{1}, channelID:{2}, phoneNum:{3}, srcIndex:{4}, tid:{5},发送时间:{6},sendQueue Count:{7}", _
                                                                  callChannel, callSrc, channelID, phoneNum, srcIndex, tid, cpsp.sendDate, sendQueue.Count))
                    ' The duplicate is not enqueued. The timer is restarted anyway so the entries
                    ' already queued keep draining.
                    delaySendTimer.Start()
                Else
                    My.Application.Log.WriteEntry(String.Format("收到冲突叫车，缓存中,callChannel:{0}, callSrc:{1}, channelID:{2}, phoneNum:{3}, srcIndex:{4}, tid:{5},发送时间:{6},sendQueue Count:{7}", _
                                                         callChannel, callSrc, channelID, phoneNum, srcIndex, tid, 0, sendQueue.Count))
                    ' The new entry is timed against the last queued entry, not the head, so
                    ' entries are staggered one behind another.
                    Dim tmpArr As ClassDelaySendPara() = sendQueue.ToArray
                    If tmpArr.Length > 0 Then
                        Dim tmpVoice As ClassDelaySendPara = tmpArr(tmpArr.Length - 1)
                        Dim cvc As ClassTaxiCallVoiceChannel = GetCallVoice(tmpVoice.srcIndex)
                        ' Text-style sources (交班表, 单呼, 地面端, 离线数据) and voice sources use different
                        ' estimates of how long the entry ahead occupies the air.
                        Select Case cvc.CallSrc
                            Case EnumAccessDeviceType.交班表, EnumAccessDeviceType.单呼, EnumAccessDeviceType.地面端, EnumAccessDeviceType.离线数据
                                If cvc IsNot Nothing Then
                                    ' Text calls get a short estimate: chunk count divided by 8
                                    ' (integer division) plus 5 s. With 20 chunks that is 20 \ 8 +
                                    ' 5 = 7 s after the tail's sendDate. With no chunks it is 5 s.
                                    sp.sendDate = DateAdd(DateInterval.Second, cvc.CallVoiceData.Count \ 8 + 5, tmpVoice.sendDate)
                                Else
                                    My.Application.Log.WriteEntry(String.Format("文本叫车cvc is nothing "))
                                End If
                            Case Else
                                If cvc IsNot Nothing Then
                                    If cvc.CallVoiceData IsNot Nothing Then
                                        ' Voice calls are estimated at 3 s per chunk plus 5 s.
                                        ' With 4 chunks, the new entry is dated 17 s after the
                                        ' tail's sendDate.
                                        sp.sendDate = DateAdd(DateInterval.Second, cvc.CallVoiceData.Count * 3 + 5, tmpVoice.sendDate)
                                    Else
                                        My.Application.Log.WriteEntry(String.Format("cvc.CallVoiceData is nothing"))
                                    End If
                                Else
                                    My.Application.Log.WriteEntry(String.Format("cvc is nothing "))
                                End If
                        End Select
                    Else
                        My.Application.Log.WriteEntry(String.Format("tmpArr.len=0 "))
                    End If
                    ' The entry is queued even when no estimate could be made, in which case its
                    ' sendDate stays at the time it was created.
                    sendQueue.Enqueue(sp)
                    delaySendTimer.Start()
                End If
                End SyncLock
                ' Reached after queuing behind others or after dropping a duplicate. Both mean the
                ' caller must not dispatch now.
                Return False
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, String.Format("BatchEndUpLoadVoice,srcIndex:{0}, tid:{1}, channelID:{2}, voiceData:{3}, phoneNum:{4}, callSrc:{5}, callChannel:{6},stackTrace:{7}", _
                                                                                             srcIndex, tid, channelID, BitConverter.ToString(voiceData), phoneNum, callSrc, callChannel, ex.StackTrace))
            End Try
            Return False
        End Function

        ''' <summary>
        ''' Linear scan of a snapshot of the queue. The caller must already hold the sendQueue lock.
        ''' It returns the first entry with an equal phone number, or Nothing if none matches.
        ''' </summary>
        Private Function IsContainsPhoneNum(ByVal callPhone As String) As ClassDelaySendPara
            Dim tmpArr As ClassDelaySendPara() = sendQueue.ToArray
            For Each sp As ClassDelaySendPara In tmpArr
                If sp.phoneNum = callPhone Then
                    Return sp
                End If
            Next
            Return Nothing
        End Function

        ''' <summary>
        ''' Every 3 s, checks whether the head's wait has run out. If so, it drops the head and
        ''' starts the next entry with BatchFirstVoice; that entry then stays at the head while it
        ''' is on air. Voice sources (司机手机, 未定义) wait 3 s per chunk plus 5 s; the text sources wait
        ''' 60 s. For a 4-chunk voice head dated 10:00:00, the head is dropped on the first tick
        ''' more than 17 whole seconds later. A head with any other source value is left in place.
        ''' </summary>
        Private Sub delaySendTimer_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs) Handles delaySendTimer.Elapsed
            Try
                SyncLock sendQueue
                If sendQueue.Count > 0 Then
                    Dim sp As ClassDelaySendPara
                    ' Peek leaves the head in the queue. It is only removed once its time has run
                    ' out.
                    sp = sendQueue.Peek
                    Select Case sp.callSrc
                        Case EnumAccessDeviceType.司机手机, EnumAccessDeviceType.未定义
                            Dim cvc As ClassTaxiCallVoiceChannel = GetCallVoice(sp.srcIndex)
                            If cvc IsNot Nothing Then
                                ' The wait uses the chunk count at this moment. DoCallDelay clears
                                ' the chunks once a driver wins, which shortens the wait to 5 s.
                                If DateDiff(DateInterval.Second, sp.sendDate, Now) > (cvc.CallVoiceData.Count * 3 + 5) Then
                                    sendQueue.Dequeue()
                                    If sendQueue.Count > 0 Then
                                        sp = sendQueue.Peek
                                        If sp IsNot Nothing Then
                                            ' The new head's BatchFirstVoice runs inside this
                                            ' lock. It may lock sendQueue again on the same
                                            ' thread, which Monitor allows.
                                            BatchFirstVoice(sp.writeFile, sp.srcIndex, sp.tid, sp.channelID, sp.data, sp.isSingleTest, sp.emptyData, sp.itcp, sp.gbSendCache, sp.phoneNum, sp.callSrc, sp.callChannel, sp.dbsn, sp.depLng, sp.depLat, sp.companyInfoManager)
                                        Else
                                            sendQueue.Dequeue()
                                        End If
                                    Else
                                    End If
                                Else
                                End If
                            End If
                        Case EnumAccessDeviceType.交班表, EnumAccessDeviceType.单呼, EnumAccessDeviceType.地面端, EnumAccessDeviceType.离线数据
                            ' Text dispatches occupy the head for more than 60 whole seconds
                            ' before the next entry starts, whatever their chunk count.
                            If DateDiff(DateInterval.Second, sp.sendDate, Now) > 60 Then
                                sendQueue.Dequeue()
                                If sendQueue.Count > 0 Then
                                    sp = sendQueue.Peek
                                    If sp IsNot Nothing Then
                                        BatchFirstVoice(sp.writeFile, sp.srcIndex, sp.tid, sp.channelID, sp.data, sp.isSingleTest, sp.emptyData, sp.itcp, sp.gbSendCache, sp.phoneNum, sp.callSrc, sp.callChannel, sp.dbsn, sp.depLng, sp.depLat, sp.companyInfoManager)
                                    Else
                                        sendQueue.Dequeue()
                                    End If
                                Else
                                End If
                            Else
                            End If
                    End Select
                Else
                    ' Stopping on an empty queue ends the polling. BatchEndUpLoadVoice restarts it
                    ' when something is queued behind a head again.
                    delaySendTimer.Stop()
                End If
                End SyncLock
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "delaySendTimer_Elapsed " + ex.StackTrace)
            End Try
        End Sub

        ''' <summary>
        ''' Delays queue advancement by 5 s after an ack. The handler stops it before doing its
        ''' work, so each Start produces one run.
        ''' </summary>
        Private WithEvents ackQueueTimer As New Timers.Timer(5 * 1000)

        ''' <summary>
        ''' Schedules BatchSendQueueOnAckTimer to run 5 s from now instead of running it at once.
        ''' </summary>
        Public Sub BatchSendQueueOnAck()
            ackQueueTimer.Start()
        End Sub

        ''' <summary>
        ''' Runs on a thread-pool thread, concurrently with any delaySendTimer tick. The sendQueue
        ''' lock inside the called method serialises them.
        ''' </summary>
        Private Sub ackQueueTimer_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs) Handles ackQueueTimer.Elapsed
            BatchSendQueueOnAckTimer()
        End Sub

        ''' <summary>
        ''' Advances the queue right away: drops the head and starts the next entry. It can be
        ''' called directly, or through the 5 s ack timer. The head is dropped only if its call
        ''' record still exists; otherwise the queue is left unchanged. On an empty queue, it stops
        ''' the 3 s poll timer.
        ''' </summary>
        Public Sub BatchSendQueueOnAckTimer()
            Try
                ' Stopping first keeps the 5 s timer from firing again while this run is in
                ' progress.
                ackQueueTimer.Stop()
                SyncLock sendQueue
                If sendQueue.Count > 0 Then
                    Dim sp As ClassDelaySendPara
                    sp = sendQueue.Peek
                    ' The record lookup only gates the removal; the record's contents are not
                    ' used.
                    Dim cvc As ClassTaxiCallVoiceChannel = GetCallVoice(sp.srcIndex)
                    If cvc IsNot Nothing Then
                        '删除上一个冲突叫车，在处理现在的
                        My.Application.Log.WriteEntry("删除上一个冲突叫车1：" + sp.ToString)
                        sendQueue.Dequeue()
                        If sendQueue.Count > 0 Then
                            sp = sendQueue.Peek
                            If sp IsNot Nothing Then
                                My.Application.Log.WriteEntry("重发冲突叫车1：" + sp.ToString)
                                BatchFirstVoice(sp.writeFile, sp.srcIndex, sp.tid, sp.channelID, sp.data, sp.isSingleTest, sp.emptyData, sp.itcp, sp.gbSendCache, sp.phoneNum, sp.callSrc, sp.callChannel, sp.dbsn, sp.depLng, sp.depLat, sp.companyInfoManager)
                            Else
                                ' A Nothing entry at the head is discarded so that it does not
                                ' block the queue.
                                sendQueue.Dequeue()
                                My.Application.Log.WriteEntry("删除空的冲突叫车1：" + sp.ToString)
                            End If
                        Else
                            My.Application.Log.WriteEntry("sendQueue 为空：")
                        End If
                    End If
                Else
                    delaySendTimer.Stop()
                End If
                End SyncLock
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "BatchSendQueueOnAck " + ex.StackTrace)
            End Try
        End Sub

        ''' <summary>
        ''' Puts a call on air. The branch is chosen by the callSrc argument. Voice sources (司机手机,
        ''' 未定义) send chunk 0 through every channel except the source channel; later chunks follow
        ''' through BatchSendNextVoice as terminals confirm. Text sources (交班表, 单呼, 地面端, 离线数据)
        ''' broadcast the original packet to vehicles near the departure point, mark the call
        ''' delivered, and drop it from the queue head. Any other source value sends nothing. Every
        ''' outcome except that last one raises TaxiCallVoiceRcvEnd.
        ''' </summary>
        Public Sub BatchFirstVoice(ByVal writeFile As Boolean, ByVal srcIndex As UInt16, ByVal tid As String, ByVal channelID As Byte, ByVal srcData() As Byte, ByVal isSingleTest As Boolean, ByVal emptyData() As Byte, ByVal itcp As TITCP, ByVal gbSendCache As ClassTaxiVoiceSendCache, ByVal phoneNum As String, ByVal callSrc As EnumAccessDeviceType, ByVal callChannel As Byte, ByVal dbSn As Int32, ByVal depLng As Double, ByVal depLat As Double, ByVal companyInfoManager As ClassTaxiCompanyInfoManager)
            Try
                Dim cvc As ClassTaxiCallVoiceChannel = GetCallVoice(srcIndex)
                If cvc IsNot Nothing Then
                    Dim cursor As Integer = 0 'data 验证+
                    Select Case callSrc
                        Case EnumAccessDeviceType.司机手机, EnumAccessDeviceType.未定义
                            If cvc.CallVoiceData IsNot Nothing Then
                                If cvc.CallVoiceData.Count > 0 Then
                                    Dim bs() As Byte = cvc.CallVoiceData(0)
                                    ' Marked as started before the broadcast, so the flag is set
                                    ' even if sending fails later.
                                    cvc.isBeginSend = True
                                    Dim resultData(4 + bs.Length - 1) As Byte

                                    '第三版：1对通、2强插、3监听、
                                    resultData(cursor) = cvc.CallSrc
                                    cursor += 1
                                    Dim callIndex() As Byte = ModulePacket.ConvertShortToArray(cvc.CallIndex)
                                    Array.Copy(callIndex, 0, resultData, cursor, callIndex.Length)
                                    cursor += callIndex.Length
                                    ' Chunk index 0. A terminal confirming 0 makes
                                    ' BatchSendNextVoice send chunk 1.
                                    resultData(cursor) = 0
                                    cursor += 1
                                    Array.Copy(bs, 0, resultData, cursor, bs.Length)
                                    ' Command 143 and result 1 are passed as raw values cast to
                                    ' the enums. An empty tid list is passed here, while the text
                                    ' branch passes the nearby vehicles. The broadcast is skipped
                                    ' if tid is force-speaking, and that result is not checked.
                                    SendVoiceMsgToAll(tid, channelID, resultData, isSingleTest, writeFile, srcData, CType(143, EnumVoiceCmd), CType(1, EnumVoiceCmdResult), gbSendCache, New List(Of String), companyInfoManager)
                                    ' The event reports success with the concatenated audio of the
                                    ' whole call, taken after the first chunk was sent.
                                    RaiseEvent TaxiCallVoiceRcvEnd(srcData, phoneNum, callSrc, callChannel, EnumVoiceCmdResult.成功, srcIndex, UserId, cvc.GetVoiceEntireData, dbSn)
                                    If writeFile Then
                                        My.Application.Log.WriteEntry("叫车语音下发,成功:0")
                                    End If
                                Else
                                    ' The record exists with an empty chunk list. The terminal
                                    ' gets a 叫车语音下发 failure, and listeners get the event with
                                    ' emptyData.
                                    SendAckCmd(EnumVoiceCmd.叫车语音下发, EnumVoiceCmdResult.失败_叫车语音不存在, emptyData, itcp, writeFile, tid)
                                    RaiseEvent TaxiCallVoiceRcvEnd(srcData, phoneNum, callSrc, callChannel, EnumVoiceCmdResult.失败_叫车语音不存在, srcIndex, UserId, emptyData, dbSn)
                                    If writeFile Then
                                        My.Application.Log.WriteEntry("结束上传接车语音确认,失败_叫车语音不存在3")
                                    End If
                                End If
                            Else
                                ' Same outcome when the chunk list is Nothing, but the terminal is
                                ' answered with 结束上传接车语音确认 instead.
                                SendAckCmd(EnumVoiceCmd.结束上传接车语音确认, EnumVoiceCmdResult.失败_叫车语音不存在, emptyData, itcp, writeFile, tid)
                                RaiseEvent TaxiCallVoiceRcvEnd(srcData, phoneNum, callSrc, callChannel, EnumVoiceCmdResult.失败_叫车语音不存在, srcIndex, UserId, emptyData, dbSn)
                                If writeFile Then
                                    My.Application.Log.WriteEntry("结束上传接车语音确认,失败_叫车语音不存在2")
                                End If
                            End If
                        Case EnumAccessDeviceType.交班表, EnumAccessDeviceType.单呼, EnumAccessDeviceType.地面端, EnumAccessDeviceType.离线数据
                            '交班表推送数据是不存在的，没有音频，优惠券也需要下发给司机，司机发起抢单，优惠卷要下发给司机
                            '抢答下发
                            My.Application.Log.WriteEntry(callSrc & "叫车下发,开始:0")
                            '广播文本
                            Dim recList As List(Of String) = GetVehicleListNearby(depLng, depLat)
                            ' The original packet serves as both payload and source data, with
                            ' command 147 and result 1 as raw values. Channels receive the nearby
                            ' list as their tid filter.
                            SendVoiceMsgToAll(tid, channelID, srcData, isSingleTest, writeFile, srcData, CType(147, EnumVoiceCmd), CType(1, EnumVoiceCmdResult), gbSendCache, recList, companyInfoManager)
                            ' Text dispatches have no chunks to feed, so the call counts as
                            ' delivered as soon as it is broadcast.
                            If Not cvc.IsSendOver Then
                                cvc.IsSendOver = True
                            End If
                            RaiseEvent TaxiCallVoiceRcvEnd(srcData, phoneNum, callSrc, callChannel, EnumVoiceCmdResult.成功, srcIndex, UserId, cvc.GetVoiceEntireData, dbSn)
                            My.Application.Log.WriteEntry(callSrc & "叫车下发,成功:0")
                            ' Only the head is examined. If it is this call, it is dequeued at
                            ' once, so the next queued text or voice entry becomes the head
                            ' without waiting out a 60 s slot. The queue must not be empty here,
                            ' because Peek throws on an empty queue; that exception would be
                            ' logged only after the broadcast and event had already happened.
                            SyncLock sendQueue
                                Dim cq As ClassDelaySendPara = sendQueue.Peek
                                If cq IsNot Nothing Then
                                    If cq.srcIndex = srcIndex Then
                                        sendQueue.Dequeue()
                                        My.Application.Log.WriteEntry(String.Format("从缓存中移去srcIndex:{0},成功:0", srcIndex))
                                    End If
                                End If
                            End SyncLock
                    End Select
                Else
                    ' Unknown call index. The terminal is answered with failure, and the event
                    ' still fires so listeners learn the call will not run.
                    SendAckCmd(EnumVoiceCmd.结束上传接车语音确认, EnumVoiceCmdResult.失败_叫车语音不存在, emptyData, itcp, writeFile, tid)
                    RaiseEvent TaxiCallVoiceRcvEnd(srcData, phoneNum, callSrc, callChannel, EnumVoiceCmdResult.失败_叫车语音不存在, srcIndex, UserId, emptyData, dbSn)
                    My.Application.Log.WriteEntry(String.Format("BatchFirstVoice，语音列表中不存在这个终端号, tid:{0}, srcIndex:{1},UserId:{2} ,dbSn:{3} ", tid, srcIndex, UserId, dbSn))
                End If
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "BatchFirstVoice")
            End Try
        End Sub

        ''' <summary>
        ''' Finds terminals near a departure point with widening radii of 1, 2, 3 and then 6 units
        ''' of GetDistance. It stops at the first radius with at least ten hits. With 4 vehicles
        ''' inside 1 and 12 inside 2, the 12 are returned. At radius 6, whatever was found is
        ''' returned, even if fewer than ten. The coordinates are first passed through
        ''' DeCorrectLngLat with notGoogleSate.
        ''' </summary>
        Public Function GetVehicleListNearby(ByVal depLng As Double, ByVal depLat As Double) As List(Of String)
            Try
                Dim myRecList As New List(Of String)
                DeCorrectLngLat(EnumIsGoogleMap.notGoogleSate, depLng, depLat)
                myRecList = GetVehicleListInDistance(depLng, depLat, 1)
                ' Each wider search repeats the whole scan over all positions instead of extending
                ' the previous result.
                If myRecList.Count >= 10 Then Return myRecList
                myRecList = GetVehicleListInDistance(depLng, depLat, 2)
                If myRecList.Count >= 10 Then Return myRecList
                myRecList = GetVehicleListInDistance(depLng, depLat, 3)
                If myRecList.Count >= 10 Then Return myRecList
                myRecList = GetVehicleListInDistance(depLng, depLat, 6)
                Return myRecList
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "GetVehicleListNearby")
            End Try
            ' Reached only after an exception, so a failed search gives an empty recipient list
            ' and the text broadcast reaches no listed vehicles.
            Return New List(Of String)
        End Function

        ''' <summary>
        ''' Returns the IDs of terminals whose last position is within distance of the point,
        ''' boundary included. Only fixes marked 高精度 are counted; others are logged and skipped.
        ''' Because exceptions are caught inside, a failure midway returns the IDs gathered so far.
        ''' </summary>
        Public Function GetVehicleListInDistance(ByVal depLng As Double, ByVal depLat As Double, ByVal distance As Double) As List(Of String)
            Dim retList As New List(Of String)
            Try
                ' A shallow clone lets the loop run while ChannelUpdate keeps replacing entries in
                ' the live table. Enumerating a Hashtable that changes during enumeration throws.
                Dim pl As Hashtable = positionHash.Clone
                For Each sm As ClassSendMsg In pl.Values
                    If sm.IsValideGpsInfo = EnumIsValideGps.高精度 Then
                        Dim curDis As Double = GetDistance(depLng, depLat, sm.MyRecLongtitude, sm.MyRecLatitude)
                        If curDis <= distance Then retList.Add(sm.MyTerminalID)
                    Else
                        My.Application.Log.WriteEntry(String.Format("处理距离，定位无效，起经:{0},起纬:{1},sm.lng:{2},sm.lat:{3},dis:{4},tid:{5}", depLng, depLat, sm.MyRecLongtitude, sm.MyRecLatitude, 0, sm.MyTerminalID))
                    End If
                Next
                My.Application.Log.WriteEntry(String.Format("处理距离，定位缓存数量：{0},起点经：{1},起点纬:{2}，计算距离:{3}，结果数量：{4}", pl.Count, depLng, depLat, distance, retList.Count))
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "GetVehicleListInDistance")
            End Try
            Return retList
        End Function

        ''' <summary>
        ''' Counter for the last call index handed out. init and SetCallIndex seed it, for example
        ''' when restoring state, and GetNextCallIndex advances it.
        ''' </summary>
        Private callIndex As UInt16 = 0
        Public Function GetCallIndex() As UInt16
            Return callIndex
        End Function

        ''' <summary>
        ''' Sets the counter without validation. The next index issued is ci + 1, or 1 if ci is
        ''' above 65530.
        ''' </summary>
        Public Sub SetCallIndex(ByVal ci As UInt16)
            callIndex = ci
        End Sub

        ''' <summary>
        ''' Does the same as SetCallIndex.
        ''' </summary>
        Public Sub init(ByVal cIndex As UInt16)
            callIndex = cIndex
        End Sub

        ''' <summary>
        ''' Issues indexes in the range 1 to 65531 and never issues 0. From 65531 the counter resets
        ''' to 0 and then returns 1; from 65530 it returns 65531. Two callers on different threads
        ''' can receive the same index, because the read and the increment are separate steps.
        ''' </summary>
        Private Function GetNextCallIndex() As UInt16
            If callIndex > 65530 Then callIndex = 0
            callIndex += 1
            Return callIndex
        End Function
        ''' <summary>
        ''' Maps the boxed UInt16 call index to its ClassTaxiCallVoiceChannel. Hashtable keys
        ''' compare by boxed type, so every lookup must use a UInt16. GetCallVoice's UInt16
        ''' parameter guarantees that; an Integer key with the same number would not match.
        ''' </summary>
        Private callVoiceHash As Hashtable = Hashtable.Synchronized(New Hashtable)
        Public Function GetCallVoiceHashCount() As Integer
            Return callVoiceHash.Count
        End Function
        ''' <summary>
        ''' Returns Nothing for an unknown index. Every batch method treats that as "call voice does
        ''' not exist".
        ''' </summary>
        Public Function GetCallVoice(ByVal callIndex As UInt16) As ClassTaxiCallVoiceChannel
            Return callVoiceHash.Item(callIndex)
        End Function
        ''' <summary>
        ''' Starts a new call: takes the next index, creates the record for the given user, and
        ''' subscribes this object to its ack event so the event is re-raised from here. If a record
        ''' still sits under the same index, for example after the counter wraps, Hashtable.Add
        ''' throws, and the exception reaches the caller because nothing here catches it.
        ''' </summary>
        Public Function AddCallVoice(ByVal phoneNum As String, ByVal callSrc As EnumAccessDeviceType, ByVal srcChannel As Byte, ByVal userID As String) As UInt16
            Dim callIndex As UInt16 = GetNextCallIndex()
            Dim cvc As New ClassTaxiCallVoiceChannel(userID)
            ' Removing before adding keeps at most one subscription. On a brand-new record the
            ' removal does nothing.
            RemoveHandler cvc.userCallAckEvent, AddressOf userCallAck
            AddHandler cvc.userCallAckEvent, AddressOf userCallAck
            With cvc
                .CallIndex = callIndex
                .callPhoneNum = phoneNum
                .CallSrc = callSrc
                .Channel = srcChannel
            End With
            callVoiceHash.Add(callIndex, cvc)
            Return callIndex
        End Function
        ''' <summary>
        ''' Unsubscribes before removing so the dropped record no longer raises events through this
        ''' object. Removing an unknown index is a no-op; only a failed lookup would reach the
        ''' Catch.
        ''' </summary>
        Public Sub RemoveCallVoice(ByVal callID As UInt16)
            Try
                Dim cvc As ClassTaxiCallVoiceChannel = callVoiceHash.Item(callID)
                If cvc IsNot Nothing Then
                    RemoveHandler cvc.userCallAckEvent, AddressOf userCallAck
                End If
                callVoiceHash.Remove(callID)
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "RemoveCallVoice")
            End Try
        End Sub

        ''' <summary>
        ''' Relays a record's ack event unchanged to this object's subscribers, so outside code only
        ''' has to listen here and not on each call record.
        ''' </summary>
        Public Sub userCallAck(ByVal o As Object, ByVal callDate As Date, ByVal callIndex As UInt16, ByVal callPhoneNum As String, ByVal callSrc As EnumAccessDeviceType, ByVal userID As String, ByVal acked As EnumTaxiCallAckResult)
            RaiseEvent userCallAckEvent(o, callDate, callIndex, callPhoneNum, callSrc, userID, acked)
        End Sub
        Public Event userCallAckEvent(ByVal o As Object, ByVal callDate As Date, ByVal callIndex As UInt16, ByVal callPhoneNum As String, ByVal callSrc As EnumAccessDeviceType, ByVal userID As String, ByVal acked As EnumTaxiCallAckResult)
        ''' <summary>
        ''' Appends one uploaded chunk to an existing call, in arrival order. Chunk order is the
        ''' order BatchFirstVoice and BatchSendNextVoice send in. It returns False when the call is
        ''' unknown or the chunk is Nothing. VB's And evaluates both tests, which is harmless here.
        ''' </summary>
        Public Function AddCallVoice(ByVal callIndex As UInt16, ByVal callData() As Byte) As Boolean
            Dim cvc As ClassTaxiCallVoiceChannel = GetCallVoice(callIndex)
            If cvc IsNot Nothing And callData IsNot Nothing Then
                cvc.CallVoiceData.Add(callData)
                Return True
            End If
            Return False
        End Function
        ''' <summary>
        ''' Returns the live dictionary, not a copy, so changes made by the caller affect the driver
        ''' selection in DoCallDelay.
        ''' </summary>
        Public Function GetdriverAckRecordHash() As SortedDictionary(Of String, DateTime)
            Return driverAckRecordHash
        End Function

        ''' <summary>
        ''' Replaces the win history, for example from saved state. Nothing resets it to an empty
        ''' history.
        ''' </summary>
        Public Sub SetdriverAckRecordHash(ByVal dah As SortedDictionary(Of String, DateTime))
            If dah IsNot Nothing Then
                driverAckRecordHash = dah
            Else
                driverAckRecordHash = New SortedDictionary(Of String, DateTime)
            End If
        End Sub

        ''' <summary>
        ''' Entries are written as "tid--time" with no separator between them, ordered by tid as
        ''' SortedDictionary keeps them.
        ''' </summary>
        Public Function GetDriverAckList() As String
            Dim sb As New Text.StringBuilder
            For Each skv As KeyValuePair(Of String, DateTime) In driverAckRecordHash
                sb.AppendFormat("{0}--{1}", skv.Key, skv.Value)
            Next
            Return sb.ToString
        End Function

        ''' <summary>
        ''' Maps driver terminal ID to the time that driver last won an order. DoCallDelay prefers
        ''' drivers missing from it, then those whose last win is oldest. It is updated under the
        ''' SyncRoot of callAckVehicleTmpHash.
        ''' </summary>
        Private driverAckRecordHash As New SortedDictionary(Of String, DateTime)
        ''' <summary>
        ''' Maps boxed UInt16 call index to a SortedList of tid to ack record. An entry exists from
        ''' the first driver ack until DoCallDelay settles the order, and its presence is what tells
        ''' SetCallVoiceAcked whether a settling timer is already running.
        ''' </summary>
        Private callAckVehicleTmpHash As Hashtable = Hashtable.Synchronized(New Hashtable)

        ''' <summary>
        ''' Settles one order 3 s after its first driver ack. The timer carries the call index as
        ''' its name, the reply style as flag and the sender object as tag. The winner is chosen in
        ''' three ways: the earliest responder among drivers with no recorded win; otherwise the
        ''' driver whose last win is oldest; otherwise the first tid in sort order. Example: A
        ''' answered at :01 and has won before, B answered at :02 and never has, so B wins. If both
        ''' have won before, last at 09:00 and 09:30, the 09:00 driver wins.
        ''' </summary>
        Public Sub DoCallDelay(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs)
            Try
                '找到抢单的司机
                '某个司机没抢单,找到抢单时间最短的，抢单
                '都已抢单，抢单时间最短的，抢单
                Dim t As ClassMyTimer = CType(sender, ClassMyTimer)
                ' The name was set from the UInt16 call index and is converted back here, so the
                ' lookups below use the same UInt16 key type the tables were filled with.
                Dim callID As UInt16 = CType(t.name, String)
                Dim flag As Integer = t.flag
                Dim sendObj As Object = t.tag
                Try
                    ' The timer is stopped and disposed first so each order is settled once. A
                    ' failure here is logged and settling continues.
                    t.Stop()
                    t.Dispose()
                Catch ex As Exception
                    My.Application.Log.WriteException(ex, TraceEventType.Critical, "DoCallDelay_timer" + ex.StackTrace)
                End Try
                My.Application.Log.WriteEntry(String.Format("定时到，判断{0},flag:{1}", callID, flag))
                ' A missing entry means the order was already settled or never registered, and
                ' only a log line results.
                Dim cvds As SortedList(Of String, ClassCallAckVehicle) = callAckVehicleTmpHash(callID)
                If cvds IsNot Nothing Then
                    '存在这个单
                    My.Application.Log.WriteEntry(String.Format("存在这个单{0},抢单车辆数量:{1}", callID, cvds.Count))
                    Dim dahcvds As New List(Of ClassCallAckVehicle)
                    ' Collects responders who have never won, giving them priority over drivers
                    ' with a win history.
                    For Each k As String In cvds.Keys
                        If Not driverAckRecordHash.ContainsKey(k) Then
                            dahcvds.Add(cvds.Item(k))
                        End If
                    Next
                    If dahcvds.Count > 0 Then
                        My.Application.Log.WriteEntry(String.Format("有没有抢过单的司机抢单:{0}", dahcvds.Count))
                        '有没有抢过单的司机抢单
                        dahcvds.Sort(Function(a As ClassCallAckVehicle, b As ClassCallAckVehicle) DateTime.Compare(a.ackDate, b.ackDate))
                        Try
                            Dim ackTid As String = dahcvds(0).tid
                            My.Application.Log.WriteEntry(String.Format("单号{0}没有找到司机的应答记录111，先给{1}发", callID, ackTid))
                            Dim cvc As ClassTaxiCallVoiceChannel = GetCallVoice(callID)
                            If cvc IsNot Nothing Then
                                ' Records the winner on the call.
                                cvc.IsAcked = True
                                cvc.AckTid = ackTid
                                cvc.AckDate = Now
                                cvc.AckVno = dahcvds(0).vno
                                ' Clearing the chunks ends voice delivery for this call. Later
                                ' confirmations reach BatchSendNextVoice with no chunks and get a
                                ' failure ack.
                                cvc.CallVoiceData.Clear()
                                ' Stores the same object back under its key. The record was
                                ' already changed in place.
                                callVoiceHash(callID) = cvc

                                ' Every responder except the winner gets a fail notice naming the
                                ' winner's vehicle and terminal. Flag 1 uses the Voice events,
                                ' flag 2 the NoneVoice events, and any other flag raises nothing.
                                For Each ttid As String In cvds.Keys
                                    If ttid <> ackTid Then
                                        Dim cv As ClassCallAckVehicle = cvds(ttid)
                                        Select Case flag
                                            Case 1
                                                RaiseEvent SendQiangDanFailAckToDriverVoice(sendObj, cv, cvc.AckVno, cvc.AckTid)
                                            Case 2
                                                RaiseEvent SendQiangDanFailAckToDriverNoneVoice(sendObj, cv, cvc.AckVno, cvc.AckTid)
                                        End Select
                                    End If
                                Next
                                Select Case flag
                                    Case 1
                                        ' The winner's notice is raised after all losers have been
                                        ' told.
                                        RaiseEvent SendQiangDanSuccessAckToDriverVoice(sendObj, cvds(ackTid))
                                    Case 2
                                        RaiseEvent SendQiangDanSuccessAckToDriverNoneVoice(sendObj, cvds(ackTid))
                                End Select
                                ' Dropping the entry closes this round. An ack that arrives later
                                ' for the same index finds no entry and opens a fresh round with
                                ' its own timer.
                                callAckVehicleTmpHash.Remove(callID)
                                SyncLock sendQueue
                                    ' Rebuilds the queue without any entry for this call, keeping
                                    ' the order of the others. The rebuild only happens when such
                                    ' an entry exists.
                                    Dim cp As ClassDelaySendPara = GetSendQueueByCallIndex(callID)
                                    If cp IsNot Nothing Then
                                        Dim tsendQueue As New Queue(Of ClassDelaySendPara)
                                        For Each sp As ClassDelaySendPara In sendQueue.ToArray
                                            If sp.srcIndex <> callID Then
                                                tsendQueue.Enqueue(sp)
                                            End If
                                        Next
                                        sendQueue.Clear()
                                        For Each sp As ClassDelaySendPara In tsendQueue
                                            sendQueue.Enqueue(sp)
                                        Next
                                    End If
                                End SyncLock

                                ' The win history is updated under the same lock SetCallVoiceAcked
                                ' uses, and the winner's time becomes Now, which moves them to the
                                ' back of future tie-breaks.
                                SyncLock callAckVehicleTmpHash.SyncRoot
                                    If driverAckRecordHash.ContainsKey(ackTid) Then
                                        driverAckRecordHash(ackTid) = Now
                                    Else
                                        driverAckRecordHash.Add(ackTid, Now)
                                    End If
                                End SyncLock
                            Else
                                My.Application.Log.WriteEntry(String.Format("单号{0}的叫车语音不存在", callID))
                            End If
                        Catch ex As Exception
                            My.Application.Log.WriteException(ex, TraceEventType.Critical, "DoCallDelay444444")
                        End Try
                    Else
                        ' Every responder has won before, so the oldest win decides.
                        My.Application.Log.WriteEntry(String.Format("司机都已抢过单"))
                        ' Pairs each responder with their last win time. Responders without a
                        ' record cannot occur here, because the first branch would have caught
                        ' them.
                        Dim tmpDrivers As New List(Of KeyValuePair(Of String, DateTime))
                        For Each ttid As String In cvds.Keys
                            If driverAckRecordHash.ContainsKey(ttid) Then
                                Dim ackTime As DateTime = driverAckRecordHash(ttid)
                                Dim skv As New KeyValuePair(Of String, DateTime)(ttid, ackTime)
                                tmpDrivers.Add(skv)
                            End If
                        Next

                        If tmpDrivers.Count > 0 Then
                            Try
                                ' Ascending by last win, so index 0 has waited longest since
                                ' winning. The loop below only logs the ranking.
                                tmpDrivers.Sort(Function(a As KeyValuePair(Of String, DateTime), b As KeyValuePair(Of String, DateTime)) DateTime.Compare(a.Value, b.Value))
                                For i As Integer = 0 To tmpDrivers.Count - 1
                                    Dim skv As KeyValuePair(Of String, DateTime) = tmpDrivers(i)
                                    My.Application.Log.WriteEntry(String.Format("tid:{0},抢单时间:{1}", skv.Key, skv.Value))
                                Next

                                Dim ackTid As String = tmpDrivers(0).Key
                                My.Application.Log.WriteEntry(String.Format("单号{0}找到司机的应答记录,给{1}发", callID, ackTid))
                                Dim cvc As ClassTaxiCallVoiceChannel = GetCallVoice(callID)
                                If cvc IsNot Nothing Then
                                    cvc.IsAcked = True
                                    cvc.AckTid = ackTid
                                    cvc.AckDate = Now
                                    ' The vehicle number is taken from this round's ack record of
                                    ' the winner.
                                    cvc.AckVno = cvds(ackTid).vno
                                    cvc.CallVoiceData.Clear()
                                    callVoiceHash(callID) = cvc
                                    For Each ttid As String In cvds.Keys
                                        If ttid <> ackTid Then
                                            Dim cv As ClassCallAckVehicle = cvds(ttid)
                                            Select Case flag
                                                Case 1
                                                    RaiseEvent SendQiangDanFailAckToDriverVoice(sendObj, cv, cvc.AckVno, cvc.AckTid)
                                                Case 2
                                                    RaiseEvent SendQiangDanFailAckToDriverNoneVoice(sendObj, cv, cvc.AckVno, cvc.AckTid)
                                            End Select
                                        End If
                                    Next
                                    Select Case flag
                                        Case 1
                                            RaiseEvent SendQiangDanSuccessAckToDriverVoice(sendObj, cvds(ackTid))
                                        Case 2
                                            RaiseEvent SendQiangDanSuccessAckToDriverNoneVoice(sendObj, cvds(ackTid))
                                    End Select
                                    callAckVehicleTmpHash.Remove(callID)
                                    SyncLock sendQueue
                                        Dim cp As ClassDelaySendPara = GetSendQueueByCallIndex(callID)
                                        If cp IsNot Nothing Then
                                            Dim tsendQueue As New Queue(Of ClassDelaySendPara)
                                            For Each sp As ClassDelaySendPara In sendQueue.ToArray
                                                If sp.srcIndex <> callID Then
                                                    tsendQueue.Enqueue(sp)
                                                End If
                                            Next
                                            sendQueue.Clear()
                                            For Each sp As ClassDelaySendPara In tsendQueue
                                                sendQueue.Enqueue(sp)
                                            Next
                                        End If
                                    End SyncLock

                                    SyncLock callAckVehicleTmpHash.SyncRoot
                                        If driverAckRecordHash.ContainsKey(ackTid) Then
                                            driverAckRecordHash(ackTid) = Now
                                        Else
                                            driverAckRecordHash.Add(ackTid, Now)
                                        End If
                                    End SyncLock
                                Else
                                    My.Application.Log.WriteEntry(String.Format("没有找到单号对应的GetCallVoice:{0}", callID))
                                End If
                            Catch ex As Exception
                                My.Application.Log.WriteException(ex, TraceEventType.Critical, "DoCallDelay22222" + ex.StackTrace)
                            End Try
                        Else
                            Try
                                ' Fallback that takes the first tid in the SortedList's key order.
                                ' It is reached only when neither ranking produced a candidate.
                                Dim ackTid As String = cvds.Keys(0)
                                My.Application.Log.WriteEntry(String.Format("单号{0}没有找到司机的应答记录,给{1}发", callID, ackTid))
                                Dim cvc As ClassTaxiCallVoiceChannel = GetCallVoice(callID)
                                If cvc IsNot Nothing Then
                                    cvc.IsAcked = True
                                    cvc.AckTid = ackTid
                                    cvc.AckDate = Now
                                    cvc.AckVno = cvds(ackTid).vno
                                    cvc.CallVoiceData.Clear()
                                    callVoiceHash(callID) = cvc
                                    For Each ttid As String In cvds.Keys
                                        If ttid <> ackTid Then
                                            Dim cv As ClassCallAckVehicle = cvds(ttid)
                                            Select Case flag
                                                Case 1
                                                    RaiseEvent SendQiangDanFailAckToDriverVoice(sendObj, cv, cvc.AckVno, cvc.AckTid)
                                                Case 2
                                                    RaiseEvent SendQiangDanFailAckToDriverNoneVoice(sendObj, cv, cvc.AckVno, cvc.AckTid)
                                            End Select
                                        End If
                                    Next
                                    Select Case flag
                                        Case 1
                                            RaiseEvent SendQiangDanSuccessAckToDriverVoice(sendObj, cvds(ackTid))
                                        Case 2
                                            RaiseEvent SendQiangDanSuccessAckToDriverNoneVoice(sendObj, cvds(ackTid))
                                    End Select
                                    callAckVehicleTmpHash.Remove(callID)
                                    SyncLock sendQueue
                                        Dim cp As ClassDelaySendPara = GetSendQueueByCallIndex(callID)
                                        If cp IsNot Nothing Then
                                            Dim tsendQueue As New Queue(Of ClassDelaySendPara)
                                            For Each sp As ClassDelaySendPara In sendQueue.ToArray
                                                If sp.srcIndex <> callID Then
                                                    tsendQueue.Enqueue(sp)
                                                End If
                                            Next
                                            sendQueue.Clear()
                                            For Each sp As ClassDelaySendPara In tsendQueue
                                                sendQueue.Enqueue(sp)
                                            Next
                                        End If
                                    End SyncLock

                                    SyncLock callAckVehicleTmpHash.SyncRoot
                                        If driverAckRecordHash.ContainsKey(ackTid) Then
                                            driverAckRecordHash(ackTid) = Now
                                        Else
                                            driverAckRecordHash.Add(ackTid, Now)
                                        End If
                                    End SyncLock
                                End If
                            Catch ex As Exception
                                My.Application.Log.WriteException(ex, TraceEventType.Critical, "DoCallDelay11111" + ex.StackTrace)
                            End Try
                        End If
                    End If
                Else
                    My.Application.Log.WriteEntry(String.Format("没有找到单号:{0}", callID))
                End If
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "DoCallDelay" + ex.StackTrace)
            End Try
        End Sub

        ''' <summary>
        ''' Raised by DoCallDelay for the winning driver when the order was acked with flag 1. The
        ''' handler receives the sender object stored on the timer.
        ''' </summary>
        Public Event SendQiangDanSuccessAckToDriverVoice(ByVal o As Object, ByVal cav As ClassCallAckVehicle)
        ''' <summary>
        ''' Same as the success event above, for flag 2.
        ''' </summary>
        Public Event SendQiangDanSuccessAckToDriverNoneVoice(ByVal o As Object, ByVal cav As ClassCallAckVehicle)
        ''' <summary>
        ''' Raised by DoCallDelay for each losing driver with flag 1, together with the winner's
        ''' vehicle number and terminal ID.
        ''' </summary>
        Public Event SendQiangDanFailAckToDriverVoice(ByVal o As Object, ByVal cav As ClassCallAckVehicle, ByVal ackVno As String, ByVal ackTid As String)
        ''' <summary>
        ''' Same as the fail event above, for flag 2.
        ''' </summary>
        Public Event SendQiangDanFailAckToDriverNoneVoice(ByVal o As Object, ByVal cav As ClassCallAckVehicle, ByVal ackVno As String, ByVal ackTid As String)

        ''' <summary>
        ''' Records one driver's bid for a call. The first bid creates the bid table and a 3000 ms
        ''' timer that runs DoCallDelay, and later bids from new terminals before it fires join the
        ''' table. It returns True when the bid was recorded. A repeated tid, a missing table or an
        ''' exception ends the function without Return, so VB returns False.
        ''' </summary>
        Public Function SetCallVoiceAcked(ByVal callIndex As UInt16, ByVal tid As String, ByVal ackVno As String, ByVal sendObj As Object, ByVal flag As Integer, ByVal lng As Decimal, ByVal lat As Decimal, ByVal itcp As TITCP, ByVal oriData() As Byte, ByVal callPhoneNum As String, ByVal driverPhone As String, ByVal userId As String) As Boolean
            Try
                My.Application.Log.WriteEntry(String.Format("收到叫车语音抢答，callIndex:{0}, tid:{1}, ackVno:{2}, flag:{3},userId:{4}", callIndex, tid, ackVno, flag, userId))
                ' Checking for the table and creating it happen under one lock, so two first bids
                ' cannot both start a timer.
                SyncLock callAckVehicleTmpHash.SyncRoot
                Dim cvds As SortedList(Of String, ClassCallAckVehicle) = callAckVehicleTmpHash(callIndex)
                If cvds Is Nothing Then
                    '第一个抢单的，3秒后发送
                    Dim ttCav As New SortedList(Of String, ClassCallAckVehicle)
                    ' The bid keeps everything DoCallDelay and the success and fail events need:
                    ' vehicle number, time, position, connection, raw packet and both phone
                    ' numbers.
                    Dim cav As New ClassCallAckVehicle With {.vno = ackVno, .ackDate = Now, .tid = tid, .lng = lng, .lat = lat, .itcp = itcp, .oriData = oriData, .callIndex = callIndex, .driverPhoneNum = driverPhone, .callPhoneNum = callPhoneNum}
                    ttCav.Add(tid, cav)
                    callAckVehicleTmpHash.Add(callIndex, ttCav)
                    ' The timer's name, tag and flag are how DoCallDelay recovers the call index,
                    ' sender and reply style, since an Elapsed handler only gets the timer as
                    ' sender.
                    Dim dt As New ClassMyTimer(3000)
                    dt.name = callIndex
                    dt.tag = sendObj
                    dt.flag = flag
                    dt.transObj = New String() {userId}
                    dt.Start()

                    ' Removing before adding keeps exactly one DoCallDelay subscription on this
                    ' timer.
                    RemoveHandler dt.Elapsed, AddressOf DoCallDelay
                    AddHandler dt.Elapsed, AddressOf DoCallDelay
                    Return True
                Else
                    '此单号存在，有一个在规定时间接单成功
                    Dim ttCav As SortedList(Of String, ClassCallAckVehicle) = callAckVehicleTmpHash(callIndex)
                    If ttCav IsNot Nothing Then
                        ' Each terminal counts once per call. A repeated bid keeps the first ack
                        ' time, so a driver cannot move forward by answering again.
                        If Not ttCav.ContainsKey(tid) Then
                            Dim cav As New ClassCallAckVehicle With {.vno = ackVno, .ackDate = Now, .tid = tid, .lng = lng, .lat = lat, .itcp = itcp, .oriData = oriData, .callIndex = callIndex, .driverPhoneNum = driverPhone, .callPhoneNum = callPhoneNum}
                            ttCav.Add(tid, cav)
                            Return True
                        Else
                            My.Application.Log.WriteEntry(String.Format("{0}存在，目前数量:{1},tid已存在:{2}", callIndex, ttCav.Count, tid))
                        End If
                    Else
                        My.Application.Log.WriteEntry(String.Format("{0}不存在，不创建", callIndex))
                    End If
                End If
                End SyncLock
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "SetCallVoiceAcked" + ex.StackTrace)
            End Try
        End Function

        ''' <summary>
        ''' Returns the first queued dispatch for the call index, or Nothing. It compares against a
        ''' snapshot, and the caller must hold the sendQueue lock.
        ''' </summary>
        Private Function GetSendQueueByCallIndex(ByVal callIndex As Integer) As ClassDelaySendPara
            Dim ts As ClassDelaySendPara() = sendQueue.ToArray
            For Each td As ClassDelaySendPara In ts
                If td.srcIndex = callIndex Then
                    Return td
                End If
            Next
            Return Nothing
        End Function
#Region "绑定的用户信息ID号"
        ''' <summary>
        ''' Sets the owning user and registers the first terminal together with its position, so the
        ''' distance search can find it straight away.
        ''' </summary>
        Public Sub New(ByVal userId As String, ByVal tid As String, ByVal channelId As Byte, ByVal itcp As TITCP, ByVal isWriteLog As Boolean, ByVal lng As Double, ByVal lat As Double, ByVal isValide As EnumIsValideGps, ByVal accState As EnumIsPowerOn, ByVal loadOnState As EnumLoadOnState)
            Me.UserId = userId
            ChannelUpdate(tid, channelId, itcp, isWriteLog, lng, lat, isValide, accState, loadOnState)
        End Sub

        ''' <summary>
        ''' Sets the owning user and registers the terminal's channel only. Its position stays
        ''' unknown until a ChannelUpdate with coordinates arrives.
        ''' </summary>
        Public Sub New(ByVal userId As String, ByVal tid As String, ByVal channelId As Byte, ByVal itcp As TITCP, ByVal isWriteLog As Boolean)
            Me.UserId = userId
            ChannelUpdate(tid, channelId, itcp, isWriteLog)
        End Sub

        ''' <summary>
        ''' Passed as the company ID in TaxiCallVoiceRcvEnd and speakOverEvent, and used to look up
        ''' company info for broadcasts.
        ''' </summary>
        Public Property UserId As String '用户名
        ''' <summary>
        ''' Maps the boxed Byte channel ID to its ClassTaxiVoiceChannel. Keys compare by boxed type,
        ''' which is why lookups below use Byte variables or CByte(0): an Integer 0 or 9 would not
        ''' find the Byte key.
        ''' </summary>
        Private channelHashValue As Hashtable = Hashtable.Synchronized(New Hashtable)
        Public ReadOnly Property ChannelHash As Hashtable
            Get
                Return channelHashValue
            End Get
        End Property

        Public Function GetChannelHashCount() As Integer
            Return ChannelHash.Count
        End Function

        ''' <summary>
        ''' One line per channel, in hashtable order. Any failure yields an empty string after
        ''' logging.
        ''' </summary>
        Public Function GetChannelHashDetails() As String
            Try
                Dim sb As New Text.StringBuilder
                For Each vc As ClassTaxiVoiceChannel In ChannelHash.Values
                    sb.AppendLine(vc.ToString)
                Next
                Return sb.ToString
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "GetChannelHashDetails")
            End Try
            Return ""
        End Function
#Region "通道逻辑"
        ''' <summary>
        ''' Removes the terminal from the given channel and passes on the channel's result. The
        ''' channel itself stays in the table even when it becomes empty, and an unknown channel
        ''' gives 失败_通道不存在.
        ''' </summary>
        Public Function ChannelDelete(ByVal tid As String, ByVal channelId As Byte) As EnumVoiceCmdResult
            Try
                If ChannelHash IsNot Nothing Then
                    If ChannelHash.Contains(channelId) Then
                        Dim vc As ClassTaxiVoiceChannel = ChannelHash.Item(channelId)
                        Return vc.RemoveTerminal(tid)
                    Else
                        Return EnumVoiceCmdResult.失败_通道不存在
                    End If
                Else
                    Return EnumVoiceCmdResult.失败_内存表未初始化
                End If
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassVoiceUserID_ChannelDelete")
            End Try
            Return EnumVoiceCmdResult.失败_服务端出错
        End Function

        ''' <summary>
        ''' Adds a terminal to a channel, creating the channel if needed. AddTerminal returning -1
        ''' means the channel is full; any other value is success. A new channel is created already
        ''' containing this terminal and with its events wired, so force-speak timeouts and finished
        ''' speeches reach this object.
        ''' </summary>
        Public Function ChannelUpdate(ByVal tid As String, ByVal channelId As Byte, ByVal itcp As TITCP, ByVal isWriteLog As Boolean) As EnumVoiceCmdResult
            Try
                If ChannelHash IsNot Nothing Then
                    If ChannelHash.Contains(channelId) Then
                        Dim vc As ClassTaxiVoiceChannel = ChannelHash.Item(channelId)
                        Dim addResult As Integer = vc.AddTerminal(tid, itcp)
                        If addResult = -1 Then
                            Return EnumVoiceCmdResult.失败_频道内通话数量已满
                        Else
                            Return EnumVoiceCmdResult.成功
                        End If
                    Else
                        Dim nvc As New ClassTaxiVoiceChannel(channelId, tid, itcp, isWriteLog)
                        ' Removing before adding keeps a single handler. On a new channel the
                        ' removal has no effect.
                        RemoveHandler nvc.RemoveTimeOutForceSpeaker, AddressOf RemoveForceSpeakMan
                        RemoveHandler nvc.SpeakOverEvent, AddressOf SubSpeakOverEvent
                        AddHandler nvc.RemoveTimeOutForceSpeaker, AddressOf RemoveForceSpeakMan
                        AddHandler nvc.SpeakOverEvent, AddressOf SubSpeakOverEvent
                        ChannelHash.Add(channelId, nvc)
                        Return EnumVoiceCmdResult.成功
                    End If
                Else
                    Return EnumVoiceCmdResult.失败_子内存表未初始化
                End If
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassVoiceUserID_ChannelUpdate")
            End Try
            Return EnumVoiceCmdResult.失败_服务端出错
        End Function


#End Region


        ''' <summary>
        ''' Counts terminals that have reported a position, not terminals that are online.
        ''' </summary>
        Public Function GetPositionHashCount() As Integer
            Return positionHash.Count
        End Function


        ''' <summary>
        ''' Same channel registration as the four-argument overload, preceded by a position refresh.
        ''' The position is stored even if joining the channel then fails as full. A fresh
        ''' ClassSendMsg replaces any old one, so no field from an earlier report survives.
        ''' </summary>
        Public Function ChannelUpdate(ByVal tid As String, ByVal channelId As Byte, ByVal itcp As TITCP, ByVal isWriteLog As Boolean, ByVal lng As Double, ByVal lat As Double, ByVal isValide As EnumIsValideGps, ByVal accState As EnumIsPowerOn, ByVal loadOnState As EnumLoadOnState) As EnumVoiceCmdResult
            Try
                Dim tmpSm As New ClassSendMsg() With {.MyTerminalID = tid, .MyRecLongtitude = lng, .MyRecLatitude = lat, .IsValideGpsInfo = isValide, .IsLoadOn = loadOnState, .IsPowerOn = accState}
                Dim psm As ClassSendMsg = positionHash(tid)
                ' The indexer and Add both place tmpSm under tid. Add is only used when no entry
                ' is present, because Add throws on an existing key.
                If psm IsNot Nothing Then
                    positionHash(tid) = tmpSm
                Else
                    positionHash.Add(tid, tmpSm)
                End If

                If ChannelHash IsNot Nothing Then
                    If ChannelHash.Contains(channelId) Then
                        Dim vc As ClassTaxiVoiceChannel = ChannelHash.Item(channelId)
                        Dim addResult As Integer = vc.AddTerminal(tid, itcp)
                        If addResult = -1 Then
                            Return EnumVoiceCmdResult.失败_频道内通话数量已满
                        Else
                            Return EnumVoiceCmdResult.成功
                        End If
                    Else
                        Dim nvc As New ClassTaxiVoiceChannel(channelId, tid, itcp, isWriteLog)
                        RemoveHandler nvc.RemoveTimeOutForceSpeaker, AddressOf RemoveForceSpeakMan
                        RemoveHandler nvc.SpeakOverEvent, AddressOf SubSpeakOverEvent
                        AddHandler nvc.RemoveTimeOutForceSpeaker, AddressOf RemoveForceSpeakMan
                        AddHandler nvc.SpeakOverEvent, AddressOf SubSpeakOverEvent
                        ChannelHash.Add(channelId, nvc)
                        Return EnumVoiceCmdResult.成功
                    End If
                Else
                    Return EnumVoiceCmdResult.失败_子内存表未初始化
                End If
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassVoiceUserID_ChannelUpdate")
            End Try
            Return EnumVoiceCmdResult.失败_服务端出错
        End Function

        ''' <summary>
        ''' Re-raises a channel's finished-speech event with this object's UserId added, so
        ''' subscribers know which user the recording belongs to.
        ''' </summary>
        Public Sub SubSpeakOverEvent(ByVal o As Object, ByVal tid As String, ByVal channelId As Byte, ByVal startTime As DateTime, ByVal endTime As DateTime, ByVal data() As Byte)
            RaiseEvent speakOverEvent(o, tid, channelId, startTime, endTime, data, UserId)
        End Sub


        Public Event speakOverEvent(ByVal o As Object, ByVal tid As String, ByVal channelId As Byte, ByVal startTime As DateTime, ByVal endTime As DateTime, ByVal data() As Byte, ByVal userID As String)
        ''' <summary>
        ''' Drops a force-speaker by terminal ID alone. It is wired to each channel's timeout event
        ''' and also called by ReqForceSpeak before moving a speaker elsewhere. After removal,
        ''' SendVoice routes that terminal's audio through its own channel again.
        ''' </summary>
        Public Sub RemoveForceSpeakMan(ByVal o As Object, ByVal forceMan As String, ByVal channelID As Byte)
            Try
                If chairManSpeakHash.ContainsKey(forceMan) Then
                    chairManSpeakHash.Remove(forceMan)
                End If
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "RemoveForceSpeakMan")
            End Try
        End Sub
        ''' <summary>
        ''' 单呼
        ''' </summary>
        ''' <param name="tid"></param>
        ''' <param name="channelId"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function ReqSpeak(ByVal tid As String, ByVal channelId As Byte, ByVal itcp As TITCP) As EnumVoiceCmdResult
            ' Asks the channel to let the terminal speak and passes on its decision. An unknown
            ' channel gives 失败_通道不存在.
            Try
                If ChannelHash IsNot Nothing Then
                    If ChannelHash.Contains(channelId) Then
                        Dim vc As ClassTaxiVoiceChannel = ChannelHash.Item(channelId)
                        Return vc.ReqSpeaking(tid)
                    Else
                        Return EnumVoiceCmdResult.失败_通道不存在
                    End If
                Else
                    Return EnumVoiceCmdResult.失败_内存表未初始化
                End If
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassVoiceUserID_ReqSpeak")
            End Try
            Return EnumVoiceCmdResult.失败_服务端出错
        End Function

        ''' <summary>
        ''' Ends normal speaking on the channel. It reports 成功 even when the channel is not known,
        ''' so callers cannot tell whether anything was ended.
        ''' </summary>
        Public Function EndSpeak(ByVal tid As String, ByVal channelId As Byte, ByVal itcp As TITCP, ByVal writeFile As Boolean) As EnumVoiceCmdResult
            Try
                If writeFile Then
                    My.Application.Log.WriteEntry(String.Format("收到结束通话,tid:{0},channelID:{1}", tid, channelId))
                End If
                '如果是一般通话
                If ChannelHash IsNot Nothing Then
                    If ChannelHash.Contains(channelId) Then
                        Dim vc As ClassTaxiVoiceChannel = ChannelHash.Item(channelId)
                        If writeFile Then
                            My.Application.Log.WriteEntry(String.Format("收到结束通话存在于一般通话表,tid:{0},channelID:{1}", tid, channelId))
                        End If
                        vc.EndSpeaking(tid)
                    Else
                        '不存在这个通道，有可能是第三版要求群发导致，广播导致，丢弃这个数据
                    End If
                Else
                    '不需要发送，已经发给tmn了，强插表空，内存表
                End If
                Return EnumVoiceCmdResult.成功
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassVoiceUserID_EndSpeak")
            End Try
            Return EnumVoiceCmdResult.失败_服务端出错
        End Function
        ''' <summary>
        ''' Stops a listener by removing it from the listen table. It succeeds whether or not the
        ''' terminal was listening.
        ''' </summary>
        Public Function ReqEndListen(ByVal tid As String, ByVal writeFile As Boolean, ByVal channelID As Byte) As EnumVoiceCmdResult
            Try
                '监听
                If chairManListenHash IsNot Nothing Then
                    If chairManListenHash.Contains(tid) Then
                        If writeFile Then
                            My.Application.Log.WriteEntry(String.Format("收到结束监听存在于监听表,tid:{0},channelID:{1}", tid, channelID))
                        End If
                        chairManListenHash.Remove(tid)
                    End If
                End If
                Return EnumVoiceCmdResult.成功
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ReqEndListen")
            End Try
            Return EnumVoiceCmdResult.失败_服务端出错
        End Function
        ''' <summary>
        ''' Ends a force-speak on its recorded channel, or on every channel when the recorded target
        ''' is 0. The tid stays in chairManSpeakHash here; RemoveForceSpeakMan is what removes it.
        ''' </summary>
        Public Function ReqEndForceSpeak(ByVal tid As String, ByVal writeFile As Boolean, ByVal channelID As Byte) As EnumVoiceCmdResult
            Try
                '强插
                If chairManSpeakHash IsNot Nothing Then
                    If chairManSpeakHash.Contains(tid) Then
                        If writeFile Then
                            My.Application.Log.WriteEntry(String.Format("收到结束通话存在于强插表,tid:{0},channelID:{1}", tid, channelID))
                        End If
                        Dim tc As ClassTaxiChairman = chairManSpeakHash(tid)
                        '单通道强插
                        If tc.TargetChannel <> 0 Then
                            Dim vc As ClassTaxiVoiceChannel = ChannelHash.Item(tc.TargetChannel)
                            vc.EndForceSpeak(tc.tid)
                        Else
                            '全通道强插
                            For Each vcn As DictionaryEntry In ChannelHash
                                Dim vc As ClassTaxiVoiceChannel = CType(vcn.Value, ClassTaxiVoiceChannel)
                                If vc IsNot Nothing Then
                                    vc.EndForceSpeak(tc.tid)
                                End If
                            Next
                        End If
                    End If
                End If
                Return EnumVoiceCmdResult.成功
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ReqEndListen")
            End Try
            Return EnumVoiceCmdResult.失败_服务端出错
        End Function

        ''' <summary>
        ''' 强插
        ''' </summary>
        ''' <param name="targetChannel"></param>
        ''' <param name="forceTerminalID"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function ReqForceSpeak(ByVal targetChannel As Byte, ByVal forceTerminalID As String, ByVal itcp As TITCP, ByVal writeFile As Boolean, ByVal emptyData() As Byte) As EnumVoiceCmdResult
            ' Starts force-speaking for a terminal on one channel, or on all when targetChannel is
            ' 0. A terminal already force-speaking on the same target gets 失败_您已在通话中. One on
            ' another target is first ended there and removed from the table. The all-channel case
            ' skips channel 0, ignores each channel's result and reports 成功.
            Try
                If ChannelHash Is Nothing Then
                    Return EnumVoiceCmdResult.失败_内存表未初始化
                End If
                '单通道强插
                Dim tc As ClassTaxiChairman = chairManSpeakHash.Item(forceTerminalID)
                If tc IsNot Nothing Then
                    If tc.TargetChannel = targetChannel Then
                        Return EnumVoiceCmdResult.失败_您已在通话中
                    Else
                        Dim vc As ClassTaxiVoiceChannel = ChannelHash.Item(tc.TargetChannel)
                        If vc IsNot Nothing Then
                            vc.EndForceSpeak(forceTerminalID)
                            RemoveForceSpeakMan(vc, forceTerminalID, tc.TargetChannel)
                        End If
                    End If
                End If
                If targetChannel = 0 Then
                    For Each vcn As DictionaryEntry In ChannelHash
                        Dim vc As ClassTaxiVoiceChannel = CType(vcn.Value, ClassTaxiVoiceChannel)
                        If vc.ChannelID <> 0 Then
                            ' targetChannel is 0 here, so the recorded chairman has target 0, and
                            ' SendVoice later fans that speaker's audio out to every channel
                            ' except 0.
                            BatchForceSpeak(forceTerminalID, targetChannel, emptyData, writeFile, vc)
                        End If
                    Next
                    Return EnumVoiceCmdResult.成功
                Else
                    Dim vc As ClassTaxiVoiceChannel = ChannelHash.Item(targetChannel)
                    If vc Is Nothing Then
                        Return EnumVoiceCmdResult.失败_通道不存在
                    Else
                        ' For a single channel, the channel's own result, translated by
                        ' BatchForceSpeak, is returned.
                        Return BatchForceSpeak(forceTerminalID, targetChannel, emptyData, writeFile, vc)
                    End If
                End If
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ReqForceSpeak")
            End Try
            Return EnumVoiceCmdResult.失败
        End Function


        ''' <summary>
        ''' Registers a terminal to listen to one channel, or to all when targetChannel is 0, then
        ''' checks that the terminal belongs to channel 0. The listen entry is stored or changed
        ''' before those checks, so it stays registered even when 失败_通道不存在 or 失败_终端不存在 is returned.
        ''' </summary>
        Public Function ReqListen(ByVal targetChannel As Byte, ByVal forceTerminalID As String, ByVal itcp As TITCP, ByVal writeFile As Boolean, ByVal emptyData() As Byte) As EnumVoiceCmdResult
            Try
                If chairManListenHash Is Nothing Then
                    Return EnumVoiceCmdResult.失败_内存表未初始化
                End If
                Dim tc As ClassTaxiChairman = chairManListenHash.Item(forceTerminalID)
                If tc IsNot Nothing Then
                    If tc.TargetChannel = targetChannel Then
                        Return EnumVoiceCmdResult.失败_您已在监听中
                    Else
                        ' Switching channels changes the existing entry instead of adding a second
                        ' one.
                        tc.TargetChannel = targetChannel
                        chairManListenHash.Item(forceTerminalID) = tc
                    End If
                Else
                    tc = New ClassTaxiChairman(forceTerminalID, targetChannel)
                    chairManListenHash.Add(forceTerminalID, tc)
                End If

                If ChannelHash Is Nothing Then
                    Return EnumVoiceCmdResult.失败_内存表未初始化
                End If
                ' Listeners receive their copies through channel 0, so channel 0 must exist and
                ' contain the listener.
                Dim vc As ClassTaxiVoiceChannel = ChannelHash.Item(CByte(0))  '这个级别高的通道是
                If vc Is Nothing Then
                    Return EnumVoiceCmdResult.失败_通道不存在
                End If
                Dim cn As ClassTerminalLoginInfo = vc.IsContainsTerminal(forceTerminalID)
                If cn Is Nothing Then
                    Return EnumVoiceCmdResult.失败_终端不存在
                End If
                Return EnumVoiceCmdResult.成功
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ReqListen")
            End Try
            Return EnumVoiceCmdResult.失败
        End Function

        ''' <summary>
        ''' Runs ForceSpeak on one channel, interrupting its current speaker. On success the
        ''' terminal is added to chairManSpeakHash if not already there, so during an all-channel
        ''' loop the first success creates the entry and later ones leave it alone. Failures pass
        ''' the channel's result through unchanged.
        ''' </summary>
        Private Function BatchForceSpeak(ByVal forceTerminalID As String, ByVal targetChannel As Byte, ByVal emptyData() As Byte, ByVal writeFile As Boolean, ByVal tc As ClassTaxiVoiceChannel) As EnumVoiceCmdResult
            Try
                Dim result As EnumVoiceCmdResult = tc.ForceSpeak(forceTerminalID, emptyData, writeFile, tc.SpeakingTerminal)
                '转换失败原因 
                Select Case result
                    Case EnumVoiceCmdResult.成功
                        Dim ncm As New ClassTaxiChairman(forceTerminalID, targetChannel)
                        If Not chairManSpeakHash.Contains(forceTerminalID) Then
                            chairManSpeakHash.Add(forceTerminalID, ncm)
                        End If
                        Return EnumVoiceCmdResult.成功
                    Case Else
                        Return result
                End Select
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "BatchForceSpeak")
            End Try
            Return EnumVoiceCmdResult.失败
        End Function
#Region "发送语音"
        ''' <summary>
        ''' Terminal ID to ClassTaxiChairman for each active force-speaker. While a terminal is
        ''' present, SendVoice routes its audio by the recorded target, and broadcasts or single
        ''' sends from it are refused.
        ''' </summary>
        Private chairManSpeakHash As Hashtable = Hashtable.Synchronized(New Hashtable)
        ''' <summary>
        ''' Listener terminal ID to ClassTaxiChairman with the channel it listens to, 0 meaning all.
        ''' Each voice packet is copied to matching listeners through channel 0.
        ''' </summary>
        Private chairManListenHash As Hashtable = Hashtable.Synchronized(New Hashtable)

        ''' <summary>
        ''' 通话核心，发送语音
        ''' </summary>
        ''' <param name="voiceData">语音数据，不包括头，34个字节后到末尾</param>
        ''' <param name="srcTid">来源终端手机号</param>
        ''' <param name="isSingleTest">是否客户端模拟器内部发送语音</param>
        ''' <param name="writeFile">是否写log</param>
        ''' <param name="srcData">原始数据包</param>
        ''' <returns></returns>
        ''' <remarks>从ITCP接过语音数据，编码，发送到</remarks>
        Public Function SendVoice(ByVal srcTid As String, ByVal srcChannelID As Byte, ByVal voiceData() As Byte, ByVal isSingleTest As Boolean, ByVal writeFile As Boolean, ByVal srcData() As Byte) As EnumVoiceCmdResult
            ' Routes one voice packet. A force-speaker's audio goes to every channel except 0
            ' (target 0) or to its target channel. Otherwise it depends on the source channel: 0
            ' is forwarded to channel 9 only and returns before listeners are served; 9 is not
            ' resent to channel 9 here, and returns early while another terminal holds channel 9;
            ' any other channel resends within that channel. Listeners then get copies.
            Try
                If ChannelHash IsNot Nothing Then
                    Dim ct As ClassTaxiChairman = chairManSpeakHash(srcTid)
                    If ct IsNot Nothing Then
                        '强插
                        If ct.TargetChannel = 0 Then
                            For Each vcn As DictionaryEntry In ChannelHash
                                Dim vc As ClassTaxiVoiceChannel = CType(vcn.Value, ClassTaxiVoiceChannel)
                                If vc.ChannelID <> 0 Then
                                    vc.SendVoice(voiceData, srcTid, isSingleTest, writeFile, srcData, "对所有的讲话", srcChannelID, vc.ChannelID)
                                End If
                            Next
                        Else
                            Dim vc As ClassTaxiVoiceChannel = ChannelHash.Item(ct.TargetChannel)
                            If vc IsNot Nothing Then
                                vc.SendVoice(voiceData, srcTid, isSingleTest, writeFile, srcData, "对单个频道讲话", srcChannelID, vc.ChannelID)
                            End If
                        End If
                    Else
                        '如果是0通道，那么就要九通道监听
                        If ChannelHash.Contains(srcChannelID) Then
                            Dim vc As ClassTaxiVoiceChannel = ChannelHash.Item(srcChannelID)
                            Select Case srcChannelID
                                ' Audio spoken on channel 0 is relayed to channel 9, and a missing
                                ' channel 9 is silently skipped.
                                Case 0
                                    If writeFile Then
                                        My.Application.Log.WriteEntry(String.Format("来自0频道的数据:{0}，需要给第九频道转发", srcTid))
                                    End If
                                    Dim channel As Byte = 9
                                    Dim vc9 As ClassTaxiVoiceChannel = ChannelHash.Item(channel)
                                    If vc9 IsNot Nothing Then
                                        vc9.SendVoice(voiceData, srcTid, isSingleTest, writeFile, srcData, "给九频道转发", srcChannelID, vc9.ChannelID)
                                        If writeFile Then
                                            My.Application.Log.WriteEntry(String.Format("来自0频道的数据:{0}，给第九频道转发", srcTid))
                                        End If
                                    End If
                                    Return EnumVoiceCmdResult.成功
                                Case 9
                                    Dim channel As Byte = 9
                                    Dim vc9 As ClassTaxiVoiceChannel = ChannelHash.Item(channel)
                                    If vc9 IsNot Nothing Then
                                        ' Returns without serving listeners when channel 9 is busy
                                        ' with a different, non-empty speaker.
                                        If vc9.IsSpeaking And Not srcTid = vc9.SpeakingTerminal And vc9.SpeakingTerminal.Length > 0 Then
                                            Return EnumVoiceCmdResult.成功
                                        End If
                                    End If
                                Case Else
                                    vc.SendVoice(voiceData, srcTid, isSingleTest, writeFile, srcData, "其它", srcChannelID, vc.ChannelID)
                            End Select
                        Else
                            My.Application.Log.WriteEntry(String.Format("{0}通道不存在", srcChannelID))
                        End If
                    End If

                    '监听
                    If chairManListenHash IsNot Nothing Then
                        ' Listeners on 0 get every packet that reaches this point. Others get only
                        ' packets from the channel they chose. All copies go out through channel
                        ' 0.
                        For Each cmn As DictionaryEntry In chairManListenHash
                            Dim tc As ClassTaxiChairman = CType(cmn.Value, ClassTaxiChairman)
                            If writeFile Then
                                My.Application.Log.WriteEntry(String.Format("有{0}个，{1}想监听{2}频道:", chairManListenHash.Count, tc.tid, tc.TargetChannel))
                            End If
                            ' A Byte variable is needed so the lookup matches the Byte key of
                            ' channel 0.
                            Dim channelID As Byte = 0
                            If tc.TargetChannel = 0 Then
                                Dim vc As ClassTaxiVoiceChannel = ChannelHash.Item(channelID)
                                If vc IsNot Nothing Then
                                    vc.SendVoiceForListen(voiceData, tc.tid, isSingleTest, writeFile, srcTid)
                                    If writeFile Then
                                        My.Application.Log.WriteEntry(String.Format("给监听人发送数据:{0}", vc.ToString))
                                    End If
                                Else
                                    If writeFile Then
                                        My.Application.Log.WriteEntry("监听，通道0不存在")
                                    End If
                                End If
                            Else
                                If srcChannelID = tc.TargetChannel Then
                                    Dim vc As ClassTaxiVoiceChannel = ChannelHash.Item(channelID)  '这个级别高的通道是
                                    If vc IsNot Nothing Then
                                        vc.SendVoiceForListen(voiceData, tc.tid, isSingleTest, writeFile, srcTid)
                                        If writeFile Then
                                            My.Application.Log.WriteEntry(String.Format("给监听人：{0}发送数据", vc.ForceMan))
                                        End If
                                    Else
                                        If writeFile Then
                                            My.Application.Log.WriteEntry("监听1，通道0不存在")
                                        End If
                                    End If
                                End If
                            End If
                        Next
                    End If
                Else
                    Return EnumVoiceCmdResult.失败_子内存表未初始化
                End If
                Return EnumVoiceCmdResult.成功
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassVoiceUserID_SendVoice")
            End Try
            Return EnumVoiceCmdResult.失败_服务端出错
        End Function

        '发送广播,需要遍历除了源通道所有的在线课机，
        Public Function SendVoiceMsgToAll(ByVal srcTid As String, ByVal srcChannelID As Byte, ByVal voiceData() As Byte, ByVal isSingleTest As Boolean, ByVal writeFile As Boolean, ByVal srcData() As Byte, ByVal cmd As EnumVoiceCmd, ByVal cmdResult As EnumVoiceCmdResult, ByVal sendCache As ClassTaxiVoiceSendCache,
                                          ByVal sendTidList As List(Of String), ByVal companyInfoManager As ClassTaxiCompanyInfoManager) As EnumVoiceCmdResult
            ' Broadcasts a command packet to every channel except the source channel. Example:
            ' with channels 0, 1 and 2 and source 1, channels 0 and 2 receive it. It refuses with
            ' 失败_当前有人在强插 while srcTid is force-speaking. Each channel gets the optional tid list,
            ' the position table and the company info found for UserId. Listeners then get copies,
            ' following the same rules as SendVoice.
            Try
                If ChannelHash IsNot Nothing Then
                    Dim ct As ClassTaxiChairman = chairManSpeakHash(srcTid)
                    If ct IsNot Nothing Then
                        If writeFile Then
                            My.Application.Log.WriteEntry(String.Format("{0}的广播失败_当前有人在强插,srcTid:{1}, srcChannelID:{2}", System.Enum.GetName(GetType(EnumVoiceCmd), cmd), srcTid, srcChannelID))
                        End If
                        Return EnumVoiceCmdResult.失败_当前有人在强插
                    Else
                        If writeFile Then
                            My.Application.Log.WriteEntry(String.Format("开始发送命令{0}的广播,来自Tid:{1}, srcChannelID:{2}", System.Enum.GetName(GetType(EnumVoiceCmd), cmd), srcTid, srcChannelID))
                        End If
                        For Each vcn As DictionaryEntry In ChannelHash
                            Dim vc As ClassTaxiVoiceChannel = CType(vcn.Value, ClassTaxiVoiceChannel)
                            If vc.ChannelID <> srcChannelID Then
                                ' The company lookup is repeated for every channel, and channel 0
                                ' is included when it is not the source.
                                vc.SendVoiceMsgToAll(voiceData, srcTid, isSingleTest, writeFile, srcData, cmd, cmdResult, sendCache, sendTidList, positionHash, companyInfoManager.GetCompanyInfoByCompanyID(UserId))
                                If writeFile Then
                                    My.Application.Log.WriteEntry(String.Format("给通道{0}群发来自通道{2}TID为{1}的命令：{3}", _
                                                                                  vc.ChannelID, srcTid, srcChannelID, System.Enum.GetName(GetType(EnumVoiceCmd), cmd)))
                                End If
                            Else
                                If writeFile Then
                                    My.Application.Log.WriteEntry(String.Format("源与目的通道相同,不给通道{0}发送来自通道{2}TID为{1}的命令：{3}", _
                                                                                  vc.ChannelID, srcTid, srcChannelID, System.Enum.GetName(GetType(EnumVoiceCmd), cmd)))
                                End If
                            End If
                        Next
                        If writeFile Then
                            My.Application.Log.WriteEntry(String.Format("发送命令{2}的广播结束,发送来自通道{1}TID为{0}", srcTid, srcChannelID, System.Enum.GetName(GetType(EnumVoiceCmd), cmd)))
                        End If
                        '监听
                        If chairManListenHash IsNot Nothing Then
                            For Each cmn As DictionaryEntry In chairManListenHash
                                Dim tc As ClassTaxiChairman = CType(cmn.Value, ClassTaxiChairman)
                                If writeFile Then
                                    My.Application.Log.WriteEntry(String.Format("共有{0}个主控，{1}想监听{2}频道:", chairManListenHash.Count, tc.tid, tc.TargetChannel))
                                    My.Application.Log.WriteEntry(String.Format("给监听人,发送数据,通道0不存在1, srcChannelID:{0} = tc.TargetChannel:{1},srcTid:{2}", _
                                                                srcChannelID, tc.TargetChannel, srcTid))
                                End If
                                Dim channelID As Byte = 0
                                If tc.TargetChannel = 0 Then
                                    '0通道全部监听
                                    Dim vc As ClassTaxiVoiceChannel = ChannelHash.Item(channelID)
                                    If vc IsNot Nothing Then
                                        vc.SendVoiceForListen(voiceData, tc.tid, isSingleTest, writeFile, srcTid)
                                        If writeFile Then
                                            My.Application.Log.WriteEntry(String.Format("给监听人,发送数据1, srcChannelID:{0} = tc.TargetChannel:{1},srcTid:{2},vcn:{3}", _
                                                                      srcChannelID, tc.TargetChannel, srcTid, vc.ToString))
                                        End If
                                    Else
                                        If writeFile Then
                                            My.Application.Log.WriteEntry(String.Format("给监听人,发送数据,通道0不存在1, srcChannelID:{0} = tc.TargetChannel:{1},srcTid:{2},vcn:{3}", _
                                                                                 srcChannelID, tc.TargetChannel, srcTid, channelID))
                                        End If
                                    End If
                                Else
                                    '只允许发送的这个通道
                                    If srcChannelID = tc.TargetChannel Then
                                        Dim vc As ClassTaxiVoiceChannel = ChannelHash.Item(channelID)
                                        If vc IsNot Nothing Then
                                            vc.SendVoiceForListen(voiceData, tc.tid, isSingleTest, writeFile, srcTid)
                                            If writeFile Then
                                                My.Application.Log.WriteEntry(String.Format("给监听人,发送数据, srcChannelID:{0} = tc.TargetChannel:{1},srcTid:{2},vcn:{3}", _
                                                                      srcChannelID, tc.TargetChannel, srcTid, vc.ToString))
                                            End If
                                        Else
                                            If writeFile Then
                                                My.Application.Log.WriteEntry(String.Format("通道0不存在,给监听人,发送数据, srcChannelID:{0} = tc.TargetChannel:{1},srcTid:{2}", _
                                                                                          srcChannelID, tc.TargetChannel, srcTid))
                                            End If
                                        End If
                                    Else
                                        If writeFile Then
                                            My.Application.Log.WriteEntry(String.Format("给监听人,发送数据, srcChannelID:{0} = tc.TargetChannel:{1},srcTid:{2}", _
                                                                          srcChannelID, tc.TargetChannel, srcTid))
                                        End If
                                    End If

                                End If
                            Next
                        End If
                    End If
                Else
                    Return EnumVoiceCmdResult.失败_子内存表未初始化
                End If
                Return EnumVoiceCmdResult.成功
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassVoiceUserID_SendVoiceMsgToAll1" + ex.StackTrace)
            End Try
            Return EnumVoiceCmdResult.失败_服务端出错
        End Function

        ''' <summary>
        ''' Broadcasts srcData to every channel, source included. The TITCP to exclude is left to
        ''' each channel. Unlike the other overload, it does not check for force-speakers or serve
        ''' listeners.
        ''' </summary>
        Public Function SendVoiceMsgToAll(ByVal srcTid As String, ByVal excludeTcp As TITCP, ByVal isSingleTest As Boolean, ByVal writeFile As Boolean, ByVal srcData() As Byte, ByVal cmd As EnumVoiceCmd, ByVal cmdResult As EnumVoiceCmdResult) As EnumVoiceCmdResult
            Try
                If ChannelHash IsNot Nothing Then
                    For Each vcn As DictionaryEntry In ChannelHash
                        Dim vc As ClassTaxiVoiceChannel = CType(vcn.Value, ClassTaxiVoiceChannel)
                        vc.SendVoiceMsgToAll(srcData, excludeTcp, isSingleTest, writeFile, srcData, cmd, cmdResult)
                        If writeFile Then
                            My.Application.Log.WriteEntry(String.Format("给通道{0}，发送来自通道{2}TID为{1}的命令：{3}", _
                                                                          vc.ChannelID, srcTid, 0, System.Enum.GetName(GetType(EnumVoiceCmd), cmd)))
                        End If
                    Next
                    If writeFile Then
                        My.Application.Log.WriteEntry(String.Format("发送命令{0}的广播结束", System.Enum.GetName(GetType(EnumVoiceCmd), cmd)))
                    End If
                Else
                    Return EnumVoiceCmdResult.失败_子内存表未初始化
                End If
                Return EnumVoiceCmdResult.成功
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassVoiceUserID_SendVoiceMsgToAll" + ex.StackTrace)
            End Try
            Return EnumVoiceCmdResult.失败_服务端出错
        End Function

        '发送命令
        Public Function SendVoiceMsgToSingle(ByVal srcTid As String, ByVal srcChannelID As Byte, ByVal voiceData() As Byte, ByVal isSingleTest As Boolean, ByVal writeFile As Boolean, ByVal srcData() As Byte, ByVal cmd As EnumVoiceCmd, ByVal cmdResult As EnumVoiceCmdResult, ByVal dstTcp As TITCP, ByVal dstTid As String) As EnumVoiceCmdResult
            ' Sends one command packet to one terminal through the source channel. It refuses
            ' while srcTid is force-speaking. An unknown source channel still returns 成功 without
            ' sending anything.
            Try
                If ChannelHash IsNot Nothing Then
                    Dim currentTc As ClassTaxiChairman = chairManSpeakHash(srcTid)
                    If currentTc IsNot Nothing Then
                        Return EnumVoiceCmdResult.失败_当前有人在强插
                    Else
                        If ChannelHash.Contains(srcChannelID) Then
                            Dim vc As ClassTaxiVoiceChannel = ChannelHash.Item(srcChannelID)
                            vc.SendVoiceMsgToSingle(voiceData, srcTid, isSingleTest, writeFile, srcData, cmd, cmdResult, dstTcp, dstTid)
                        End If
                    End If
                Else
                    Return EnumVoiceCmdResult.失败_子内存表未初始化
                End If
                Return EnumVoiceCmdResult.成功
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassVoiceUserID_SendVoiceMsgToSingle")
            End Try
            Return EnumVoiceCmdResult.失败_服务端出错
        End Function
#End Region
#End Region
    End Class
End Namespace

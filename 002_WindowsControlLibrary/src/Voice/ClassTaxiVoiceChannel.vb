Namespace Voice
    ''' <summary>
    ''' One voice channel of one user ID: its member terminals with their connections, the talk floor
    ''' (申请通话/结束通话), a supervisor's barge-in (强插), and the sending of frames to the members over TITCP.
    ''' A floor or barge-in with no voice for 30 s is released.
    ''' </summary>
    Public Class ClassTaxiVoiceChannel
        ''' <summary>
        ''' Raised only by the idle timer, after ForceMan has been cleared, with the tid of the
        ''' supervisor who was removed.
        ''' </summary>
        Public Event RemoveTimeOutForceSpeaker(ByVal o As Object, ByVal forceMan As String, ByVal channelID As Byte)
        ''' <summary>
        ''' Raised by EndSpeaking without holding the lock, with the floor holder, the time the
        ''' floor was taken, the end time and the source frames recorded while they held it.
        ''' </summary>
        Public Event SpeakOverEvent(ByVal o As Object, ByVal tid As String, ByVal channelId As Byte, ByVal startTime As DateTime, ByVal endTime As DateTime, ByVal data As Byte())

        ''' <summary>
        ''' AddTerminal refuses a new tid once this many are members; a tid that is already a member
        ''' can still renew its connection.
        ''' </summary>
        Private Const maxTerminalCount As Integer = 500
        ''' <summary>
        ''' Checked on the 5 s tick, so a floor or barge-in is released at the first tick after more
        ''' than 30 s without voice, up to about 5 s later.
        ''' </summary>
        Private Const idleSeconds As Integer = 30

        ''' <summary>
        ''' Maps each member tid to its connection, and also serves as the lock for
        ''' SpeakingTerminal, speakStart and speakData.
        ''' </summary>
        Private terminalHash As New Dictionary(Of String, TITCP)
        Private speakStart As DateTime
        Private lastSpeakVoice As DateTime
        Private lastForceVoice As DateTime
        ''' <summary>
        ''' The srcData bytes from the floor holder, cleared whenever the floor changes hands and
        ''' handed out by EndSpeaking.
        ''' </summary>
        Private speakData As New List(Of Byte)
        ''' <summary>
        ''' A repeating timer; WithEvents wires it to idleTimer_Elapsed, which runs on a pool
        ''' thread.
        ''' </summary>
        Private WithEvents idleTimer As New Timers.Timer(5 * 1000)

        Public ReadOnly Property ChannelID As Byte
        Public ReadOnly Property IsSpeaking As Boolean
            Get
                ' An empty SpeakingTerminal means the floor is free, so a tid of "" can never hold
                ' it.
                Return SpeakingTerminal.Length > 0
            End Get
        End Property
        Public Property SpeakingTerminal As String = ""
        Public Property ForceMan As String = ""

        Public Sub New(ByVal channelId As Byte, ByVal firstTid As String, ByVal itcp As TITCP, ByVal isWriteLog As Boolean)
            Me.ChannelID = channelId
            ' The first member is added before the timer starts, so the channel is never
            ' idle-checked empty; isWriteLog is not kept.
            AddTerminal(firstTid, itcp)
            idleTimer.Start()
        End Sub

        ''' <summary>Adds the terminal, or renews its connection; returns the member count, -1 when the channel is full.</summary>
        Public Function AddTerminal(ByVal tid As String, ByVal itcp As TITCP) As Integer
            SyncLock terminalHash
                ' The limit applies only to a new tid; at 500 members an existing tid still gets
                ' its connection replaced.
                If Not terminalHash.ContainsKey(tid) AndAlso terminalHash.Count >= maxTerminalCount Then
                    Return -1
                End If
                ' The indexer overwrites any earlier connection of the same tid, so a re-login
                ' simply renews it.
                terminalHash(tid) = itcp
                Return terminalHash.Count
            End SyncLock
        End Function

        Public Function RemoveTerminal(ByVal tid As String) As EnumVoiceCmdResult
            SyncLock terminalHash
                ' Remove returns False for a tid that is not a member.
                If Not terminalHash.Remove(tid) Then
                    Return EnumVoiceCmdResult.失败_终端不存在
                End If
            End SyncLock
            ' The floor and the barge-in are released after leaving the lock; EndSpeaking takes
            ' the lock itself and raises its event outside it.
            If SpeakingTerminal = tid Then
                EndSpeaking(tid)
            End If
            If ForceMan = tid Then
                EndForceSpeak(tid)
            End If
            Return EnumVoiceCmdResult.成功
        End Function

        ''' <summary>
        ''' Returns a new object carrying only terminalID, or Nothing when tid is not a member;
        ''' callers test it against Nothing.
        ''' </summary>
        Public Function IsContainsTerminal(ByVal tid As String) As ClassTerminalLoginInfo
            SyncLock terminalHash
                If terminalHash.ContainsKey(tid) Then
                    Return New ClassTerminalLoginInfo With {.terminalID = tid}
                End If
            End SyncLock
            Return Nothing
        End Function

        Public Function ReqSpeaking(ByVal tid As String) As EnumVoiceCmdResult
            SyncLock terminalHash
                If Not terminalHash.ContainsKey(tid) Then
                    Return EnumVoiceCmdResult.失败_终端不存在
                End If
                ' Checks run in order: membership, then a barge-in by someone else, then the floor
                ' held by someone else. The supervisor who is barging in may still take the floor.
                If ForceMan.Length > 0 AndAlso ForceMan <> tid Then
                    Return EnumVoiceCmdResult.失败_当前有人在强插
                End If
                If IsSpeaking AndAlso SpeakingTerminal <> tid Then
                    Return EnumVoiceCmdResult.失败
                End If
                ' A repeat request from the current holder succeeds without resetting the start
                ' time or the recorded voice.
                If SpeakingTerminal <> tid Then
                    SpeakingTerminal = tid
                    speakStart = Now
                    lastSpeakVoice = Now
                    speakData.Clear()
                End If
            End SyncLock
            Return EnumVoiceCmdResult.成功
        End Function

        ''' <summary>Frees the floor held by tid and raises SpeakOverEvent with what was said.</summary>
        Public Sub EndSpeaking(ByVal tid As String)
            Dim data As Byte()
            SyncLock terminalHash
                ' Only the holder can release the floor; the empty-tid test stops a call with ""
                ' from matching the free state and raising the event with no speaker.
                If SpeakingTerminal <> tid OrElse tid.Length = 0 Then
                    Return
                End If
                SpeakingTerminal = ""
                ' The copy is taken under the lock, so the event handler gets a fixed array while
                ' later frames start a fresh buffer.
                data = speakData.ToArray()
                speakData.Clear()
            End SyncLock
            RaiseEvent SpeakOverEvent(Me, tid, ChannelID, speakStart, Now, data)
        End Sub

        ''' <summary>The supervisor takes the channel; whoever held the floor loses it.</summary>
        Public Function ForceSpeak(ByVal forceTid As String, ByVal emptyData As Byte(), ByVal writeFile As Boolean, ByVal currentSpeaker As String) As EnumVoiceCmdResult
            SyncLock terminalHash
                ' A repeat call by the same supervisor just refreshes lastForceVoice.
                If ForceMan.Length > 0 AndAlso ForceMan <> forceTid Then
                    Return EnumVoiceCmdResult.失败_当前有人在强插
                End If
                ForceMan = forceTid
                lastForceVoice = Now
            End SyncLock
            ' The speaker to drop comes from the caller, not from SpeakingTerminal; EndSpeaking
            ' does nothing if that tid does not hold the floor, and a Nothing leaves the floor as
            ' it is.
            If currentSpeaker IsNot Nothing AndAlso currentSpeaker <> forceTid Then
                EndSpeaking(currentSpeaker)
            End If
            If writeFile Then
                My.Application.Log.WriteEntry(String.Format("强插,频道:{0},强插人:{1},原讲话人:{2}", ChannelID, forceTid, currentSpeaker))
            End If
            Return EnumVoiceCmdResult.成功
        End Function

        Public Sub EndForceSpeak(ByVal tid As String)
            ' Only the barge-in holder can clear it; this path takes no lock and raises no event.
            If ForceMan = tid Then
                ForceMan = ""
            End If
        End Sub

        ''' <summary>Relays a voice frame to the members other than its sender. While a supervisor barges in, only his voice passes.</summary>
        Public Sub SendVoice(ByVal voiceData As Byte(), ByVal srcTid As String, ByVal isSingleTest As Boolean, ByVal writeFile As Boolean, ByVal srcData As Byte(), ByVal note As String, ByVal srcChannelID As Byte, ByVal channelID As Byte)
            ' During a barge-in, frames from anyone else are dropped before they are recorded or
            ' relayed; the supervisor's own frames keep the barge-in alive.
            If ForceMan.Length > 0 Then
                If ForceMan <> srcTid Then
                    Return
                End If
                lastForceVoice = Now
            End If
            SyncLock terminalHash
                ' Only the floor holder's frames are recorded and keep the floor alive; frames
                ' from other members are still relayed below.
                If SpeakingTerminal = srcTid Then
                    lastSpeakVoice = Now
                    speakData.AddRange(srcData)
                End If
            End SyncLock
            ' Sends go to a snapshot of the members, so no network call is made while the lock is
            ' held.
            For Each member As KeyValuePair(Of String, TITCP) In GetMembers()
                ' isSingleTest also echoes the frame back to its sender.
                If member.Key <> srcTid OrElse isSingleTest Then
                    Send(member.Value, voiceData)
                End If
            Next
            If writeFile Then
                My.Application.Log.WriteEntry(String.Format("{0},频道{1}转发来自频道{2}的{3}的语音", note, channelID, srcChannelID, srcTid))
            End If
        End Sub

        ''' <summary>Sends a voice frame to a listening supervisor who is a member of this channel.</summary>
        Public Sub SendVoiceForListen(ByVal voiceData As Byte(), ByVal listenerTid As String, ByVal isSingleTest As Boolean, ByVal writeFile As Boolean, ByVal srcTid As String)
            ' A supervisor never hears their own voice, and gets frames only while they are a
            ' member here.
            If listenerTid = srcTid Then
                Return
            End If
            Dim itcp As TITCP = Nothing
            SyncLock terminalHash
                terminalHash.TryGetValue(listenerTid, itcp)
            End SyncLock
            If itcp IsNot Nothing Then
                Send(itcp, voiceData)
            End If
        End Sub

        ''' <summary>
        ''' Sends cmd with voiceData to the members other than srcTid (only those in sendTidList when it is not
        ''' empty) and keeps each frame in the cache until the terminal confirms it.
        ''' </summary>
        Public Sub SendVoiceMsgToAll(ByVal voiceData As Byte(), ByVal srcTid As String, ByVal isSingleTest As Boolean, ByVal writeFile As Boolean, ByVal srcData As Byte(), ByVal cmd As EnumVoiceCmd, ByVal cmdResult As EnumVoiceCmdResult, ByVal sendCache As ClassTaxiVoiceSendCache, ByVal sendTidList As List(Of String), ByVal positionHash As Hashtable, ByVal companyInfo As ClassTaxiCompanyInfo)
            For Each member As KeyValuePair(Of String, TITCP) In GetMembers()
                If member.Key = srcTid Then
                    Continue For
                End If
                ' A Nothing or empty list means every member except the sender.
                If sendTidList IsNot Nothing AndAlso sendTidList.Count > 0 AndAlso Not sendTidList.Contains(member.Key) Then
                    Continue For
                End If
                ModuleFunction.SendAckCmd(cmd, cmdResult, voiceData, member.Value, writeFile, member.Key)
                ' Entries are keyed by cmd and tid, so a newer frame of the same cmd to the same
                ' terminal replaces the older unconfirmed one.
                If sendCache IsNot Nothing Then
                    sendCache.Add(cmd, member.Key, voiceData)
                End If
            Next
        End Sub

        ''' <summary>Sends cmd with data to every member except the one on excludeTcp.</summary>
        Public Sub SendVoiceMsgToAll(ByVal data As Byte(), ByVal excludeTcp As TITCP, ByVal isSingleTest As Boolean, ByVal writeFile As Boolean, ByVal srcData As Byte(), ByVal cmd As EnumVoiceCmd, ByVal cmdResult As EnumVoiceCmdResult)
            For Each member As KeyValuePair(Of String, TITCP) In GetMembers()
                ' A reference comparison; with excludeTcp Nothing, only members whose connection
                ' is Nothing are skipped.
                If member.Value IsNot excludeTcp Then
                    ModuleFunction.SendAckCmd(cmd, cmdResult, data, member.Value, writeFile, member.Key)
                End If
            Next
        End Sub

        Public Sub SendVoiceMsgToSingle(ByVal voiceData As Byte(), ByVal srcTid As String, ByVal isSingleTest As Boolean, ByVal writeFile As Boolean, ByVal srcData As Byte(), ByVal cmd As EnumVoiceCmd, ByVal cmdResult As EnumVoiceCmdResult, ByVal dstTcp As TITCP, ByVal dstTid As String)
            ' Goes straight to the given connection, with no membership check and no entry in the
            ' send cache.
            ModuleFunction.SendAckCmd(cmd, cmdResult, voiceData, dstTcp, writeFile, dstTid)
        End Sub

        Public Overrides Function ToString() As String
            ' One snapshot, so the count and the listed tids agree.
            Dim members As List(Of KeyValuePair(Of String, TITCP)) = GetMembers()
            Return String.Format("频道:{0},终端数:{1},终端:{2},讲话:{3},强插:{4}", ChannelID, members.Count, String.Join("|", members.Select(Function(m) m.Key)), SpeakingTerminal, ForceMan)
        End Function

        Private Function GetMembers() As List(Of KeyValuePair(Of String, TITCP))
            SyncLock terminalHash
                ' ToList copies the pairs under the lock, so callers can iterate them while
                ' members are added or removed.
                Return terminalHash.ToList()
            End SyncLock
        End Function

        Private Sub Send(ByVal itcp As TITCP, ByVal data As Byte())
            ' A member with no connection is skipped silently.
            If itcp IsNot Nothing Then
                itcp.Send(data)
            End If
        End Sub

        Private Sub idleTimer_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs) Handles idleTimer.Elapsed
            Try
                ' The state is read without the lock, but EndSpeaking checks the holder again
                ' under the lock.
                If IsSpeaking AndAlso DateDiff(DateInterval.Second, lastSpeakVoice, Now) > idleSeconds Then
                    EndSpeaking(SpeakingTerminal)
                End If
                ' ForceMan is read once, so the event reports the tid that was actually cleared
                ' even if a new barge-in starts meanwhile.
                Dim forceTid As String = ForceMan
                If forceTid.Length > 0 AndAlso DateDiff(DateInterval.Second, lastForceVoice, Now) > idleSeconds Then
                    EndForceSpeak(forceTid)
                    RaiseEvent RemoveTimeOutForceSpeaker(Me, forceTid, ChannelID)
                End If
            Catch ex As Exception
                ' Errors are logged and swallowed, so the repeating timer keeps checking on later
                ' ticks.
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassTaxiVoiceChannel_idleTimer")
            End Try
        End Sub
    End Class
End Namespace

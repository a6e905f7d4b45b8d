' Runs a telephony voice-box service behind a form. Native device callbacks drive per-channel call
' state, finished recordings are queued, and queued recordings are uploaded to a voice server over
' TCP as a request and response exchange. ProcEvent stores the caller number per channel in
' recordHash, starts a WAV recording when playback ends, and on remote hang-up stops it and
' appends a snapshot to callQueue. batchSendReqTimer then asks the server to take the queue head.
' The server's replies, reassembled by batchEntirePacket, assign a code, pull the encoded chunks
' one at a time and finally release the entry. callQueue and sendBytesList are shared by the timer
' thread and the receive handler, and both lock callQueue.
Imports VoiceBoxService.MainService
Imports WindowsControlLibrary
Imports WindowsControlLibrary.Voice
Imports System.Timers
Imports WindowsControlLibrary.BaiduApi
Imports WindowsControlLibrary.TcpClientConnState

Namespace Global.VoiceBoxService
Public Class Form2

    Private Class ClassSendCmdQueue
        Public Property sendDate As DateTime = Now
        Public Property sendBytes As Byte() = {}
    End Class

    ''' <summary>
    ''' Maximum payload bytes per uploaded voice chunk. The encoded recording is cut into pieces of
    ''' this size, and only the last piece can be shorter.
    ''' </summary>
    Private splitLen As Integer = 510
    Private headFlag As Byte() = {126}
    Private endFlag As Byte() = {127}
    ''' <summary>
    ''' Field initialisers run in declaration order, so headFlag and endFlag must stay above this
    ''' line; the assembler built from them raises RecEntirePacket for each complete frame taken
    ''' from the TCP stream.
    ''' </summary>
    Private WithEvents batchEntirePacket As ClassBatchEntirePacket = New ClassBatchEntirePacket(headFlag, endFlag)
    Private ServerPort As Integer
    Private serverIp As String = ""
    Private customerID As String = ""
    Private baiDuVoiceApiKey As String = ""
    Private baiDuVoiceSecretKey As String = ""
    Private voiceManager As ClassBaiduVoiceInterfaceManager
    ''' <summary>
    ''' Per-channel call state keyed by the Short channel number from ProcEvent. Lookups must use
    ''' the same key type, because a boxed Short and a boxed Integer of equal value are different
    ''' Hashtable keys. It is synchronized because callbacks and timer handlers can run off the UI
    ''' thread.
    ''' </summary>
    Private recordHash As Hashtable = Hashtable.Synchronized(New Hashtable)
    ''' <summary>
    ''' Recordings awaiting upload, always processed from index 0. Every access is made under
    ''' SyncLock callQueue, and that lock also guards sendBytesList.
    ''' </summary>
    Private callQueue As List(Of ClassRecordFile) = New List(Of ClassRecordFile)
    Private WithEvents tcpClientToVoiceServer As ClassTcpClientAsync = New ClassTcpClientAsync(WindowsControlLibrary.EnumConnectCloseModel.UseThread)
    Private iniManager As ClassIniManager = New ClassIniManager("Voice")
    Private _callIndex As Int16 = 0

    ''' <summary>
    ''' Returns the next call index in the range 1 to 32766. Below 32766 it just increments, so
    ''' 32765 gives 32766. At 32766 it first resets to 0 and returns 1, which keeps the Int16 from
    ''' overflowing.
    ''' </summary>
    Public Function GetCallIndex() As Int16
        If _callIndex < Int16.MaxValue - 1 Then

        Else
            _callIndex = 0
        End If
        _callIndex += 1
        Return _callIndex
    End Function

    Private terminalID As String = ""
    ''' <summary>
    ''' Sent unchanged in every login, logout, heartbeat and voice frame built below.
    ''' </summary>
    Private channelID As Byte = 255

    Private WithEvents batchSendReqTimer As New System.Timers.Timer
    Private WithEvents batchSendHeart As New System.Timers.Timer
    ''' <summary>
    ''' Held in a field so the delegate whose function pointer is handed to native code stays
    ''' reachable. A delegate referenced only from native code could be collected, and the callback
    ''' would then call into freed memory.
    ''' </summary>
    Private DelegateCallBack As PCallBack_Event = AddressOf ProcEvent

    ''' <summary>
    ''' The logout frame is sent before the device is closed. SendLogOut skips the send when the
    ''' connection is already down.
    ''' </summary>
    Private Sub Form2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.SendLogOut()
        TryCloseDevice()
    End Sub

    ''' <summary>
    ''' Pending chunks of the current upload. Element 0 is the chunk sent last and still waiting for
    ''' the server's acknowledgement.
    ''' </summary>
    Private sendBytesList As List(Of Byte()) = New List(Of Byte())

    ''' <summary>
    ''' The order matters here. Logging is configured first so later failures reach the custom log,
    ''' and the TCP connect comes after the INI values are read so the login sent on connection
    ''' carries the loaded customerID and terminalID. Any exception skips the rest of the setup and
    ''' is only logged.
    ''' </summary>
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            With My.Application.Log.DefaultFileLogWriter
                .Location = Logging.LogFileLocation.Custom
                .CustomLocation = Application.StartupPath
                .BaseFileName = "VoiceServicelog"
                .LogFileCreationSchedule = Logging.LogFileCreationScheduleOption.Daily
                ' Caps a single log file at 100 MB.
                .MaxFileSize = 100 * 1024 * 1024
                .Append = True
                .AutoFlush = True
                .Delimiter = "---"
                .TraceOutputOptions = TraceOptions.DateTime
            End With

            With Me.batchSendReqTimer
                ' Only the interval is set here. The timer is started when a recording is queued
                ' and stops itself once callQueue is empty.
                .Interval = 3000
            End With


            With Me.batchSendHeart
                ' Heartbeats start at once and go out every 30 seconds, but SendHeart transmits
                ' only while connected.
                .Interval = 30 * 1000
                .Start()
            End With

            Me.TryOpenDevice()

            Me.serverIp = iniManager.ReadIniValue(ClassIniManager.EnumINI.serverIp)
            Me.ServerPort = iniManager.ReadIniValue(ClassIniManager.EnumINI.ServerPort)
            Me.customerID = iniManager.ReadIniValue(ClassIniManager.EnumINI.customerID)
            Me.terminalID = "00066" & customerID
            Me.baiDuVoiceApiKey = iniManager.ReadIniValue(ClassIniManager.EnumINI.baiDuVoiceApiKey)
            Me.baiDuVoiceSecretKey = iniManager.ReadIniValue(ClassIniManager.EnumINI.baiDuVoiceSecretKey)
            Me.voiceManager = New ClassBaiduVoiceInterfaceManager(baiDuVoiceApiKey, baiDuVoiceSecretKey)

            With Me.tcpClientToVoiceServer
                .Connect(Me.serverIp, Me.ServerPort, True)
            End With

            Me.voiceManager.InitConnect()

        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "Form1_Load")
        End Try
    End Sub

    ''' <summary>
    ''' Call and recording state for one channel. Several ProcEvent cases mutate the same instance
    ''' in place, so a copy is made before it is queued for upload.
    ''' </summary>
    Private Class ClassRecordFile

        Public Property callChannel As Int16
        Public Property callIndex As Int16 = 0
        Public Property callPhone As String = ""
        Public Property recordFileHandle As Int32
        Public Property recordFileName As String
        Public Property recordStatus As EnumRecordStatus = EnumRecordStatus.未录音
        Public Property recordDate As DateTime = Now

    End Class

    Private Enum EnumRecordFormat
        BRI_WAV_FORMAT_DEFAULT = 0
        BRI_WAV_FORMAT_ALAW8K = 1  '//A律格式8K
        BRI_WAV_FORMAT_ULAW8K = 2  '//u律格式8K
        BRI_WAV_FORMAT_IMAADPCM8K4B = 3  'IMAADPCM 8K 4BIT
        BRI_WAV_FORMAT_PCM8K8B = 4  '//普通8K8BIT
        BRI_WAV_FORMAT_PCM8K16B = 5 '//普通8K16BIT
        BRI_WAV_FORMAT_MP38K8B = 6       '//MP3 8K 8位
        BRI_WAV_FORMAT_MP38K16B = 7        '//MP3 8K 16位
        BRI_WAV_FORMAT_TM8K1B = 8       '//TRUESPEECH 8K1BIT
        BRI_WAV_FORMAT_GSM6108K = 9
        BRI_WAV_FORMAT_END = &HFF
    End Enum

    ''' <summary>
    ''' Recording progress of a ClassRecordFile. Remote hang-up acts only on 开始录音, so a channel
    ''' whose recording never started is not queued.
    ''' </summary>
    Private Enum EnumRecordStatus As Byte
        未录音 = 0
        开始录音 = 1
        正在录音 = 2
        结束录音 = 3
    End Enum

    ''' <summary>
    ''' Signature of the native event callback that ProcEvent satisfies. Its calling convention must
    ''' match how the device library invokes the pointer.
    ''' </summary>
    <System.Runtime.InteropServices.UnmanagedFunctionPointer(Runtime.InteropServices.CallingConvention.StdCall, CharSet:=Runtime.InteropServices.CharSet.Ansi)> _
    Public Delegate Function PCallBack_Event(ByVal uChannelID As Short, ByVal dwUserData As UInt32, ByVal lType As Integer, ByVal lHandle As Integer, ByVal lResult As Integer, ByVal lParam As Integer, ByVal pdata As IntPtr, ByVal pDataEx As IntPtr) As Integer

    <Runtime.InteropServices.UnmanagedFunctionPointer(Runtime.InteropServices.CallingConvention.StdCall)> _
    Public Delegate Function PCallBack_EventEx(ByVal pEvent As BriSdkLib.TBriEvent_Data, _
                                  ByVal dwUserData As UInteger) As Integer


    ''' <summary>
    ''' Opens the device, then for each device index sets controls and registers ProcEvent as the
    ''' event callback. Or does not short-circuit, so the info query also runs when opening failed.
    ''' A result of zero or less from either call logs a failure, and no callback is registered. The
    ''' value returned for index -1 is used as the device count, so zero or less skips the loop.
    ''' </summary>
    Public Sub TryOpenDevice()
        Try
            If BriSdkLib.QNV_OpenDevice(0, 0, "") <= 0 Or BriSdkLib.QNV_DevInfo(0, 7) <= 0 Then
                My.Application.Log.WriteEntry("打开设备失败")
            Else
                My.Application.Log.WriteEntry("打开设备成功")
                Dim deviceTotalCount As Int16 = BriSdkLib.QNV_DevInfo(-1, 7)
                For deviceIndex = 0 To deviceTotalCount - 1


                    '关闭设备回声抑制
                    BriSdkLib.QNV_SetDevCtrl(deviceIndex, 4, 1)
                    BriSdkLib.QNV_SetParam(deviceIndex, 1, 3)


                    '监视呼叫事件
                    BriSdkLib.QNV_Event(deviceIndex, 32, Runtime.InteropServices.Marshal.GetHINSTANCE(System.Reflection.Assembly.GetExecutingAssembly.GetModules()(0)).ToInt32(), Runtime.InteropServices.Marshal.GetFunctionPointerForDelegate(DelegateCallBack), Nothing, 0)
                    ' This only keeps the delegate alive up to this point. The lasting reference
                    ' is the DelegateCallBack field.
                    GC.KeepAlive(DelegateCallBack)

                Next
            End If
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "TryOpenDevice")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the login frame and sends it only when connected. It is called from the
    ''' ConnectedState handler whenever a connection is reported.
    ''' </summary>
    Public Sub SendLogin()
        Try
            Dim LoginBytes As Byte() = ModuleFunction.SendLogin(customerID, terminalID, channelID)
            With tcpClientToVoiceServer
                If .IsConnected Then .Send(LoginBytes)
            End With
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "SendLogin")
        End Try
    End Sub

    Public Sub SendLogOut()
        Try
            Dim LoginOutBytes As Byte() = ModuleFunction.SendLogOut(customerID, terminalID, channelID)
            With tcpClientToVoiceServer
                If .IsConnected Then .Send(LoginOutBytes)
            End With
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "SendLogOut")
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the heartbeat timer's thread every 30 seconds. A disconnected client skips the send
    ''' without error.
    ''' </summary>
    Public Sub SendHeart()
        Try
            Dim heartBytes As Byte() = ModuleFunction.SendHeart(customerID, terminalID, channelID)
            With tcpClientToVoiceServer
                If .IsConnected Then .Send(heartBytes)
            End With
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "SendHeart")
        End Try
    End Sub

    Private Sub batchSendHeart_Elapsed(sender As Object, e As ElapsedEventArgs) Handles batchSendHeart.Elapsed
        Me.SendHeart()
    End Sub

    ''' <summary>
    ''' Errors are logged rather than thrown, so closing the form is not interrupted.
    ''' </summary>
    Public Sub TryCloseDevice()
        Try
            BriSdkLib.QNV_CloseDevice(255, 0)
            My.Application.Log.WriteEntry("关闭设备成功")
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "TryCloseDevice")
        End Try
    End Sub

    ''' <summary>
    ''' Native callback for device events. It copies the event buffer, updates recordHash for caller
    ''' ID, playback end and remote hang-up, and logs one line per event. Exceptions are caught and
    ''' logged so none reach the native caller, and the result is always 0.
    ''' </summary>
    Public Function ProcEvent(ByVal uChannelID As Short, ByVal dwUserData As UInt32, ByVal lType As Integer, ByVal lHandle As Integer, _
                              ByVal lResult As Integer, ByVal lParam As Integer, ByVal szDataIntPtr As System.IntPtr, ByVal pdataExIntPtr As System.IntPtr) As Integer
        Try
            Dim EventData(599) As Byte
            Dim EventDataEx(31) As Byte
            Dim strValue As String

            ' Get the event data from the buffer in local memory.
            System.Runtime.InteropServices.Marshal.Copy(szDataIntPtr, EventData, 0, EventData.Length)
            strValue = ""

            Select Case lType
                Case 1
                    ' Channels are shown 1-based in these log texts, while recordHash and the
                    ' device calls use the raw zero-based value.
                    strValue = "通道" & (uChannelID + 1).ToString & "：电话机摘机"
                Case 2
                    strValue = "通道" & (uChannelID + 1).ToString & "：电话机挂机"
                Case 3
                    strValue = "通道" & (uChannelID + 1).ToString & "：来电响铃"
                Case 4
                    strValue = "通道" & (uChannelID + 1).ToString & "：接收到来电号码 "

                    ' One complete caller string.
                    Dim strData As String = WindowsControlLibrary.ModulePacket.GetStringFromArrRightsZero(EventData)
                    strValue = "通道" & (uChannelID + 1).ToString & "：接收到来电号码 " & strData

                    ' Device control is set first, and the greeting plays only if that call
                    ' returns a positive value. The second QNV_PlayFile call reuses the handle
                    ' from the first when that handle is non-negative. The end of playback arrives
                    ' later as event type 7, which starts the recording.
                    Dim ret As Integer = BriSdkLib.QNV_SetDevCtrl(uChannelID, 2, 1)

                    If (ret > 0) Then
                        Dim recordHandle As Integer = BriSdkLib.QNV_PlayFile(uChannelID, 1, 0, 1, "e:\聊城高唐.wav")
                        If recordHandle >= 0 Then ret = BriSdkLib.QNV_PlayFile(uChannelID, 8, recordHandle, 0, "")
                    End If

                    ' An existing entry is reused so its file fields are kept. Each caller-ID
                    ' event draws a fresh call index from GetCallIndex.
                    Dim record As ClassRecordFile = recordHash.Item(uChannelID)

                    If Not record Is Nothing Then
                        record.callPhone = strData
                        record.callIndex = GetCallIndex()
                        record.callChannel = uChannelID
                        recordHash.Item(uChannelID) = record
                    Else
                        record = New ClassRecordFile
                        With record
                            .callPhone = strData
                            .callIndex = GetCallIndex()
                            .callChannel = uChannelID
                        End With
                        recordHash.Add(uChannelID, record)
                    End If
                Case 5
                    strValue = "通道" & (uChannelID + 1).ToString & "：停止呼入，产生一个未接电话 "
                Case 15
                    strValue = "通道" & (uChannelID + 1).ToString & "：接收到按键 " & ModulePacket.GetStringFromArrRightsZero(EventData)
                Case 17
                    strValue = "通道" & (uChannelID + 1).ToString & "：远程挂机 "
                    ' Remote hang-up clears the device control. Only a recording in the 开始录音 state
                    ' is stopped and queued; any other state just logs.
                    Dim ret As Integer = BriSdkLib.QNV_SetDevCtrl(uChannelID, 2, 0)
                    Dim record As ClassRecordFile = recordHash.Item(uChannelID)

                    If Not record Is Nothing AndAlso record.recordStatus = EnumRecordStatus.开始录音 Then
                        Dim recordFileStopRet As Long = BriSdkLib.QNV_RecordFile(uChannelID, 9, record.recordFileHandle, 0, "")
                        record.recordStatus = EnumRecordStatus.结束录音
                        strValue = String.Format("停止文件录音 Ret:{0},recordFileName:{1}", recordFileStopRet, record.recordFileName)
                        '加入录音队列，稍后处理
                        '语音转换
                        Dim newRecord As New ClassRecordFile
                        ' A copy is queued because later events on this channel mutate the
                        ' hashtable entry in place. The copy keeps this call's file name, phone
                        ' number and index while it waits.
                        With newRecord
                            .callIndex = record.callIndex
                            .callPhone = record.callPhone
                            .recordDate = record.recordDate
                            .recordFileName = record.recordFileName
                            .recordStatus = record.recordStatus
                            .recordFileHandle = record.recordFileHandle
                            .callChannel = record.callChannel
                        End With
                        SyncLock callQueue
                            callQueue.Add(newRecord)
                        End SyncLock
                        ' Starting the timer makes the first upload request go out after about 3
                        ' seconds.
                        batchSendReqTimer.Start()

                        ' The whole WAV file is read and converted. On success the result segments
                        ' are joined in order. On failure a known err_no is mapped to its
                        ' EnumVoiceErrMsg name, and any other code falls back to err_msg.
                        Dim baiduResult As ClassBaiduVoiceConvertResult = voiceManager.BatchVoiceConvert(EnumBaiduVoiceFormat.wav, EnumBaiduVoiceSampleRate._8K, My.Computer.FileSystem.ReadAllBytes(record.recordFileName))

                        With baiduResult
                            If .success Then
                                Dim arrValue As String = ""
                                For Each oneString As String In .result
                                    arrValue &= oneString
                                Next
                            Else
                                Dim arrValue As String = ""
                                If [Enum].IsDefined(GetType(EnumVoiceErrMsg), .err_no) Then
                                    arrValue &= [Enum].GetName(GetType(EnumVoiceErrMsg), .err_no) & vbCrLf
                                Else
                                    arrValue &= .err_msg & vbCrLf
                                End If
                            End If
                        End With

                    End If

                Case 27
                    strValue = "通道" & (uChannelID + 1).ToString & "：PSTN线路断开,线路进入空闲状态 "
                    ' When the line goes idle, the same device control is reset to 0, as on remote
                    ' hang-up.
                    Dim ret As Integer = BriSdkLib.QNV_SetDevCtrl(uChannelID, 2, 0)
                Case 36
                    strValue = "通道" & (uChannelID + 1).ToString & "：产生一个PSTN呼入/呼出日志 "
                Case 18
                    strValue = "通道" & (uChannelID + 1).ToString & "：接收到忙音,线路已经断开 "
                Case 19
                    strValue = "通道" & (uChannelID + 1).ToString & "：检测到拨号音 "
                Case 20
                    strValue = "通道" & (uChannelID + 1).ToString & "：电话机拨号 " & WindowsControlLibrary.ModulePacket.GetStringFromArrRightsZero(EventData)
                Case 21
                    strValue = "通道" & (uChannelID + 1).ToString & "：拨号后接收到回铃音 "
                Case 199
                    ' Logged only when lResult is 3. Any other value leaves strValue empty, so
                    ' nothing is written.
                    If lResult = 3 Then strValue = "通道" & (uChannelID + 1).ToString & "：设备可能被移除 "
                Case 7
                    strValue = "通道" & (uChannelID + 1).ToString & "播放文件结束 "
                    '文件开始录音
                    Dim record As ClassRecordFile = recordHash.Item(uChannelID)
                    If record Is Nothing Then
                        record = New ClassRecordFile
                        With record
                            .recordDate = Now
                            .recordFileName = Application.StartupPath & "\" & .recordDate.ToString("yyyyMMddHHmmss-" & uChannelID) & ".wav"
                            .recordStatus = EnumRecordStatus.开始录音
                        End With
                        recordHash.Add(uChannelID, record)
                    Else
                        With record
                            .recordDate = Now
                            .recordFileName = Application.StartupPath & "\" & .recordDate.ToString("yyyyMMddHHmmss-" & uChannelID) & ".wav"
                            .recordStatus = EnumRecordStatus.开始录音
                        End With
                        recordHash.Item(uChannelID) = record
                    End If

                    ' A handle of zero or less counts as failure. Exit Select leaves this case,
                    ' but the failure text is still logged after the Select.
                    record.recordFileHandle = BriSdkLib.QNV_RecordFile(uChannelID, 1, 0, 3, record.recordFileName)

                    If record.recordFileHandle <= 0 Then
                        strValue = "通道" & uChannelID.ToString & "文件开始录音失败 "
                        Exit Select
                    Else
                        strValue = "通道" & uChannelID.ToString & "文件开始录音成功 "
                    End If
                Case 14
                    strValue = "通道" & (uChannelID + 1).ToString & "检测到静音，可以挂机释放线路 "
                Case 100
                    strValue = "通道" & (uChannelID + 1).ToString & "软摘机或软挂机 "
                Case 101
                    strValue = "通道" & (uChannelID + 1).ToString & "喇叭被打开或关闭 "
                Case 110
                    strValue = "通道" & (uChannelID + 1).ToString & "改变设备控制状态 "
                Case 194
                    strValue = "通道" & (uChannelID + 1).ToString & "收到DTMF " & WindowsControlLibrary.ModulePacket.GetStringFromArrRightsZero(EventData)
                Case Else
                    strValue = String.Format("未处理的通道:{0},eventType:{1}", uChannelID + 1, lType)
            End Select
            ' Only events that produced text are logged. The EventData argument is always written
            ' as an empty string.
            If strValue.Length > 0 Then
                My.Application.Log.WriteEntry(String.Format("strValue:{0},EventData:{1}", strValue, ""))
            End If

        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "DefWndProc")
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Only the Connected state is acted on, and each time it is reported a login frame goes out.
    ''' Exceptions here are swallowed.
    ''' </summary>
    Private Sub tcpClientToVoiceServer_ConnectedState(sender As Object, connectState As WindowsControlLibrary.TcpClientConnState) Handles tcpClientToVoiceServer.ConnectedState
        Try
            Select Case connectState.SocketConnState
                Case EnumConnectState.Connected
                    Me.SendLogin()
            End Select
        Catch ex As Exception
        End Try
    End Sub

    Private Sub tcpClientToVoiceServer_DataArrival(sender As Object, ar As WindowsControlLibrary.TcpClientConnState, data() As Byte) Handles tcpClientToVoiceServer.DataArrival
        ' Raw TCP data can hold part of a frame or several frames. The assembler buffers it and
        ' raises RecEntirePacket once per complete frame.
        batchEntirePacket.BatchEntirePacket(data, ar)
    End Sub

    ''' <summary>
    ''' Parses one frame and advances the upload exchange while holding the callQueue lock.
    ''' </summary>
    Private Sub batchEntirePacket_RecEntirePacket(sender As Object, entirePakcet As System.Array) Handles batchEntirePacket.RecEntirePacket
        Dim ar As TcpClientConnState = sender
        Try
            Dim dataReceiveBytes As Byte() = entirePakcet
            ' Frame layout: version byte, command byte, result byte, a 2-byte body length, the
            ' body, then a checksum byte. With a length of 4, the body occupies offsets 5 to 8 and
            ' the checksum sits at offset 9.
            Dim bytePositon As Integer = 0
            Dim version As Byte = dataReceiveBytes(bytePositon)
            bytePositon += 1
            Dim voiceCmd As WindowsControlLibrary.Voice.EnumVoiceCmd = dataReceiveBytes(bytePositon)
            bytePositon += 1
            Dim CmdResult As WindowsControlLibrary.Voice.EnumVoiceCmdResult = dataReceiveBytes(bytePositon)
            bytePositon += 1
            Dim byteLen As Integer = GetShortFromByteArray(dataReceiveBytes, bytePositon)
            bytePositon += 2
            ' A length of 0 gives an empty body. A length that runs past the frame makes
            ' Array.Copy throw, and the outer Catch logs it.
            Dim dataBodyBytes(byteLen - 1) As Byte
            Array.Copy(dataReceiveBytes, bytePositon, dataBodyBytes, 0, byteLen)
            bytePositon += byteLen
            Dim checkSum As Byte = dataReceiveBytes(bytePositon)
            bytePositon += 1

            SyncLock callQueue
            Select Case voiceCmd
                Case WindowsControlLibrary.Voice.EnumVoiceCmd.SendTelData
                ' The server is done with the queue head. It is dropped, and the timer is
                ' restarted so the next queued recording gets requested.
                Case WindowsControlLibrary.Voice.EnumVoiceCmd.ReqEndCallVoice
                    If callQueue.Count > 0 Then
                        callQueue.RemoveAt(0)
                        Me.batchSendReqTimer.Start()
                    End If
                ' Acknowledges a chunk. The sent chunk at index 0 is removed and the next one goes
                ' out. When none remain, the end-of-voice frame is sent instead.
                Case WindowsControlLibrary.Voice.EnumVoiceCmd.ReqSendCallVoice
                    Dim record As ClassRecordFile = callQueue(0)
                    If Not record Is Nothing Then
                        If sendBytesList.Count > 0 Then
                            sendBytesList.RemoveAt(0)

                            If sendBytesList.Count > 0 Then
                                Dim sendBytes As Byte() = ModuleFunction.SendCallVoice(customerID, terminalID, channelID, EnumAccessDeviceType.PhoneApp, record.callChannel, record.callIndex, record.callPhone, sendBytesList(0))

                                With tcpClientToVoiceServer
                                    If .IsConnected Then .Send(sendBytes)
                                End With
                            End If

                        End If

                        ' Also reached when the list was already empty. So an acknowledgement
                        ' after the last chunk, or an upload that produced no chunks, sends the
                        ' end frame.
                        If sendBytesList.Count = 0 Then
                            Dim sendEndBytes As Byte() = ModuleFunction.EndSendCallVoice(customerID, terminalID, channelID, EnumAccessDeviceType.PhoneApp, record.callChannel, record.callIndex, record.callPhone)
                            With tcpClientToVoiceServer
                                If .IsConnected Then .Send(sendEndBytes)
                            End With
                        End If
                    End If
                Case WindowsControlLibrary.Voice.EnumVoiceCmd.ReqSendCallVoiceCodeID
                    ' The code in the first two body bytes replaces the call index for every later
                    ' frame of this upload.
                    Dim codeID As Int16 = GetShortFromByteArray(dataBodyBytes, 0)
                    Dim record As ClassRecordFile = callQueue(0)

                    If Not record Is Nothing Then
                        record.callIndex = codeID
                        callQueue(0) = record
                        ' Starts a fresh upload. Old chunks are discarded, the WAV is encoded at
                        ' the BCMR_58bps rate, then compacted and cut into splitLen pieces.
                        sendBytesList.Clear()
                        Dim AmbeBytes As Byte() = BatchEncodeWav2AMBE(record.recordFileName, EnumAMBERate.BCMR_58bps)
                        Dim ambeCompactBytes As Byte() = BatchAMBECompact(AmbeBytes)

                        If Not ambeCompactBytes Is Nothing Then
                            ' This is the ceiling of length over splitLen. For 1200 bytes, 1200 \
                            ' 510 = 2 with remainder 180, giving 3 packets. For 1020 bytes the
                            ' remainder is 0, giving exactly 2.
                            Dim packCount As Integer = IIf(ambeCompactBytes.Count Mod splitLen > 0, ambeCompactBytes.Count \ splitLen + 1, ambeCompactBytes.Count \ splitLen)

                            If packCount > 0 Then
                                For pI = 0 To packCount - 1
                                    If pI < packCount - 1 Then
                                        Dim splitByte(splitLen - 1) As Byte
                                        Array.Copy(ambeCompactBytes, pI * splitLen, splitByte, 0, splitByte.Length)
                                        sendBytesList.Add(splitByte)
                                    Else
                                        ' The last piece takes what is left. For 1200 bytes that
                                        ' is 1200 - 2 * 510 = 180. For 1020 bytes it is 1020 - 510
                                        ' = 510.
                                        Dim splitByte(ambeCompactBytes.Count - pI * splitLen - 1) As Byte
                                        Array.Copy(ambeCompactBytes, pI * splitLen, splitByte, 0, splitByte.Length)
                                        sendBytesList.Add(splitByte)
                                    End If

                                Next
                            End If
                        End If

                        ' Only the first chunk is sent here. Each later chunk waits for the
                        ' server's ReqSendCallVoice acknowledgement.
                        If sendBytesList.Count > 0 Then
                            Dim sendBytes As Byte() = ModuleFunction.SendCallVoice(customerID, terminalID, channelID, EnumAccessDeviceType.PhoneApp, record.callChannel, record.callIndex, record.callPhone, sendBytesList(0))

                            With tcpClientToVoiceServer
                                If .IsConnected Then .Send(sendBytes)
                            End With
                        End If
                    End If
                Case WindowsControlLibrary.Voice.EnumVoiceCmd.HeartReq
                Case WindowsControlLibrary.Voice.EnumVoiceCmd.Login
                Case WindowsControlLibrary.Voice.EnumVoiceCmd.LogOut

            End Select
            End SyncLock

        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "batchEntirePacket_RecEntirePacket")
        End Try
    End Sub

    ''' <summary>
    ''' Ticks every 3 seconds while the queue is not empty, and each tick re-sends the upload
    ''' request for the queue head. A head that is Nothing is dropped, and an empty queue stops the
    ''' timer. The lock keeps these steps from interleaving with the receive handler's changes to
    ''' the queue.
    ''' </summary>
    Private Sub batchSendReqTimer_Elapsed(sender As Object, e As ElapsedEventArgs) Handles batchSendReqTimer.Elapsed
        Try
            SyncLock callQueue
            If callQueue.Count > 0 Then
                Dim record As ClassRecordFile = callQueue(0)

                If Not record Is Nothing Then
                    Dim sendPacket As Byte() = ModuleFunction.ReqSendCallVoice(customerID, terminalID, channelID, EnumAccessDeviceType.PhoneApp, record.callChannel, record.callIndex, record.callPhone)
                    With tcpClientToVoiceServer
                        If .IsConnected Then .Send(sendPacket)
                    End With
                Else
                    callQueue.RemoveAt(0)
                End If
            Else
                Me.batchSendReqTimer.Stop()
            End If
            End SyncLock
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "batchSendReqTimer_Elapsed")
        End Try
    End Sub
End Class
End Namespace

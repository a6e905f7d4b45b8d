' Runs a Windows service that answers calls on a telephony card, records each caller, transcribes
' the recording through Baidu speech recognition and uploads the audio to a voice server over TCP.
' Native device events arrive in ProcEvent. A caller-number event sets the line control and plays
' a prompt, the end of playback starts recording into that channel's recordHash entry, and a
' remote hang-up stops it, queues a copy in callQueue and sends the audio for transcription, whose
' text goes to a SOAP service. batchSendReqTimer then asks the server every three seconds to
' accept the head of callQueue, and server replies, cut into whole packets by batchEntirePacket,
' drive the encoding, chunking and chunk-by-chunk upload through sendBytesList. OnStart must run
' first, since it opens the device, reads the INI settings, builds voiceManager and connects the
' TCP client that every send checks.
Imports VoiceBoxService.MainService
Imports System.ServiceProcess
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports WindowsControlLibrary.Voice
Imports WindowsControlLibrary

Namespace Global.VoiceBoxService
Public Class VoiceBoxService
    Inherits System.ServiceProcess.ServiceBase

    Private components As System.ComponentModel.IContainer


    ''' <summary>
    ''' Maximum size in bytes of each upload chunk cut from the compacted audio; every chunk except
    ''' the last has exactly this length.
    ''' </summary>
    Private splitLen As Integer = 510

    ''' <summary>
    ''' Single-byte start and end markers handed to batchEntirePacket; the parser in
    ''' batchEntirePacket_RecEntirePacket reads the first and last byte of each packet as header and
    ''' tail.
    ''' </summary>
    Private headFlag As Byte() = {126}
    Private endFlag As Byte() = {127}

    ''' <summary>
    ''' Raises RecEntirePacket for each complete packet built from the raw chunks fed in by the
    ''' DataArrival handler.
    ''' </summary>
    WithEvents batchEntirePacket As New ClassBatchEntirePacket(headFlag, endFlag)

    ''' <summary>
    ''' Read from the INI file in OnStart together with serverIp and used once to connect
    ''' tcpClientToVoiceServer.
    ''' </summary>
    Private ServerPort As Integer

    Private serverIp As String = ""
    ''' <summary>
    ''' customerID goes into every outgoing packet and the SOAP upload; the two Baidu keys are only
    ''' used to build voiceManager.
    ''' </summary>
    Private customerID As String = ""
    Private baiDuVoiceApiKey As String = ""
    Private baiDuVoiceSecretKey As String = ""

    ''' <summary>
    ''' Created in OnStart from the two keys; ProcEvent calls it synchronously on each remote
    ''' hang-up that ends a recording.
    ''' </summary>
    Private voiceManager As BaiduApi.ClassBaiduVoiceInterfaceManager

    ''' <summary>
    ''' Per-channel call state keyed by the Short channel number from the device callback,
    ''' synchronized because ProcEvent runs on the native callback thread. Events 4 and 7 create or
    ''' overwrite entries and nothing removes them, so a channel's next call reuses its entry.
    ''' </summary>
    Private recordHash As Hashtable = Hashtable.Synchronized(New Hashtable())

    ''' <summary>
    ''' Recordings waiting for upload in FIFO order; index 0 is the record every server reply and
    ''' timer tick acts on. It is guarded by SyncLock callQueue because the timer thread and the
    ''' network receive path both touch it.
    ''' </summary>
    Private callQueue As New List(Of ClassRecordFile)


    ''' <summary>
    ''' TCP link to the voice server. Its ConnectedState event triggers login and its DataArrival
    ''' event feeds the packet assembler.
    ''' </summary>
    WithEvents tcpClientToVoiceServer As New ClassTcpClientAsync(3)
    ''' <summary>
    ''' Reads settings from the INI section named Voice.
    ''' </summary>
    Private iniManager As New ClassIniManager("Voice")

    ''' <summary>
    ''' Running call counter advanced by GetCallIndex; it is a Short, so GetCallIndex wraps it by
    ''' hand.
    ''' </summary>
    Private _callIndex As Short = 0

    ''' <summary>
    ''' terminalID is filled in OnStart; channelID stays &amp;HFF and is sent unchanged in every
    ''' outgoing packet.
    ''' </summary>
    Private terminalID As String = ""
    Private channelID As Byte = &HFF
    ''' <summary>
    ''' OnStart sets the interval to 3000 ms but does not start this timer. ProcEvent and the
    ''' agree-ack handler start it, and it stops itself once callQueue is empty. As a Timers.Timer
    ''' it raises Elapsed on a thread-pool thread.
    ''' </summary>
    WithEvents batchSendReqTimer As New Timers.Timer '批量发送的定时器
    ''' <summary>
    ''' Heartbeat timer, 30000 ms, started in OnStart and never stopped.
    ''' </summary>
    WithEvents batchSendHeart As New Timers.Timer
    ''' <summary>
    ''' Path of the prompt played to callers; it is read in OnStart and a missing file only produces
    ''' a log entry.
    ''' </summary>
    Private tipFile As String

    ''' <summary>
    ''' SOAP client that uploads transcription text; the completion of each asynchronous call is
    ''' logged by mainService_TaxiCallTTSRecordAddCompleted.
    ''' </summary>
    WithEvents mainService As New MainService.MainServiceSoapClient()
    ''' <summary>
    ''' Hosts WCFService, using the endpoints in the application configuration; it is opened in
    ''' OnStart.
    ''' </summary>
    Private wcfHost As ServiceModel.ServiceHost

    ''' <summary>
    ''' Stored in a field so the delegate stays reachable for as long as the service object lives,
    ''' because the native SDK keeps only the raw function pointer taken in TryOpenDevice.
    ''' </summary>
    Private DelegateCallBack As New PCallBack_Event(AddressOf ProcEvent)

    ''' <summary>
    ''' Returns the next call index in the range 1 to Short.MaxValue. At 32767 the counter is reset
    ''' to 0 before the increment, so the value after 32767 is 1, never 0, and the increment never
    ''' overflows.
    ''' </summary>
    Public Function GetCallIndex() As Short
        If _callIndex >= Short.MaxValue Then _callIndex = 0
        _callIndex += 1
        Return _callIndex
    End Function

    ''' <summary>
    ''' Pending upload chunks for the head of callQueue; index 0 is the chunk most recently sent and
    ''' awaiting acknowledgement. It is rebuilt on each end-send ack and shrinks by one chunk per
    ''' send ack.
    ''' </summary>
    Private sendBytesList As New List(Of Byte())

    Public Sub New()
        '在OnStart中初始化，否则安装服务需要一个命令一个命令的执行
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Holds a byte payload together with the time it was created; a new instance starts as an
    ''' empty array stamped with the current time.
    ''' </summary>
    Private Class ClassSendCmdQueue
        Private sendDateValue As DateTime
        Private sendBytesValue As Byte()

        Public Sub New()
            sendBytes = New Byte(-1) {}
            sendDate = Now
        End Sub

        Public Property sendDate() As DateTime
            Get
                Return sendDateValue
            End Get
            Set(ByVal value As DateTime)
                sendDateValue = value
            End Set
        End Property

        Public Property sendBytes() As Byte()
            Get
                Return sendBytesValue
            End Get
            Set(ByVal value As Byte())
                sendBytesValue = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Call and recording state for one channel. Event 4 sets the caller number and call index, and
    ''' event 7 sets the file name, native record handle, status and start time. ProcEvent copies it
    ''' field by field into callQueue, so later changes to the channel entry leave the queued record
    ''' alone.
    ''' </summary>
    Private Class ClassRecordFile
        Private callChannelValue As Short
        Private callIndexValue As Short
        Private callPhoneValue As String
        Private recordFileHandleValue As Integer
        Private recordFileNameValue As String
        Private recordStatusValue As EnumRecordStatus
        Private recordDateValue As DateTime

        ''' <summary>
        ''' recordFileName stays Nothing and recordFileHandle stays 0 until recording starts.
        ''' </summary>
        Public Sub New()
            With Me
                .callIndex = 0
                .recordDate = Now
                .callPhone = ""
                .recordStatus = EnumRecordStatus.未录音
                .callChannel = 0
            End With
        End Sub

        Public Property callChannel() As Short
            Get
                Return callChannelValue
            End Get
            Set(ByVal value As Short)
                callChannelValue = value
            End Set
        End Property

        Public Property callIndex() As Short
            Get
                Return callIndexValue
            End Get
            Set(ByVal value As Short)
                callIndexValue = value
            End Set
        End Property

        Public Property callPhone() As String
            Get
                Return callPhoneValue
            End Get
            Set(ByVal value As String)
                callPhoneValue = value
            End Set
        End Property

        Public Property recordFileHandle() As Integer
            Get
                Return recordFileHandleValue
            End Get
            Set(ByVal value As Integer)
                recordFileHandleValue = value
            End Set
        End Property

        Public Property recordFileName() As String
            Get
                Return recordFileNameValue
            End Get
            Set(ByVal value As String)
                recordFileNameValue = value
            End Set
        End Property

        Public Property recordStatus() As EnumRecordStatus
            Get
                Return recordStatusValue
            End Get
            Set(ByVal value As EnumRecordStatus)
                recordStatusValue = value
            End Set
        End Property

        Public Property recordDate() As DateTime
            Get
                Return recordDateValue
            End Get
            Set(ByVal value As DateTime)
                recordDateValue = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The shown code sets 开始录音 when recording starts and 结束录音 when it stops, and it only stops a
    ''' recording whose status is 开始录音.
    ''' </summary>
    Private Enum EnumRecordStatus As Byte
        未录音 = &H0
        开始录音 = &H1
        正在录音 = &H2
        结束录音 = &H3
    End Enum

    Private Enum EnumRecordFormat As Integer
        BRI_WAV_FORMAT_DEFAULT = 0    '默认8K 8bit 5组ADPCM
        BRI_WAV_FORMAT_ALAW8K = 1    '8K 8bit A-Law
        BRI_WAV_FORMAT_ULAW8K = 2    '8K 8bit U-Law
        BRI_WAV_FORMAT_IMAADPCM8K4B = 3    '8K 4bit IMA-ADPCM
        BRI_WAV_FORMAT_PCM8K8B = 4    '8K 8bit PCM
        BRI_WAV_FORMAT_PCM8K16B = 5    '8K 16bit PCM
        BRI_WAV_FORMAT_MP38K8B = 6    '8K 8bit MP3
        BRI_WAV_FORMAT_MP38K16B = 7    '8K 16bit MP3
        BRI_WAV_FORMAT_TM8K1B = 8    '8K 1bit 天迈ADPCM
        BRI_WAV_FORMAT_GSM6108K = 9    'GSM 6.10 8K
        BRI_WAV_FORMAT_END = 255
    End Enum

    ''' <summary>
    ''' Native callback signatures. PCallBack_Event matches ProcEvent and is the one registered with
    ''' the device, using StdCall and ANSI marshalling.
    ''' </summary>
    <UnmanagedFunctionPointer(CallingConvention.StdCall)> _
    Delegate Function PCallBack_EventEx(pEvent As BriSdkLib.TBriEvent_Data, dwUserData As UInteger) As Integer

    <UnmanagedFunctionPointer(CallingConvention.StdCall, CharSet:=CharSet.Ansi)> _
    Delegate Function PCallBack_Event(uChannelID As Short, dwUserData As UInteger, lType As Integer, lHandle As Integer,
                                      lResult As Integer, lParam As Integer, ByVal pdata As IntPtr,
                                      ByVal pDataEx As IntPtr) As Integer

    ''' <summary>
    ''' All startup runs in one Try block, so the first failure logs a critical entry and skips
    ''' every later step. For example, a non-numeric ServerPort stops startup before voiceManager is
    ''' built or the TCP client connects.
    ''' </summary>
    Protected Overrides Sub OnStart(ByVal args() As String)

        Try


            ' Sends the application log to a daily file next to the executable, appending with
            ' auto-flush and a cap of 104,857,600 bytes per file.
            With My.Application.Log.DefaultFileLogWriter
                .Location = Logging.LogFileLocation.Custom
                .CustomLocation = Application.StartupPath
                .BaseFileName = "VoiceServicelog"
                .LogFileCreationSchedule = Logging.LogFileCreationScheduleOption.Daily
                .MaxFileSize = 1024 * 1024 * 100 '100MB
                .Append = True
                .AutoFlush = True
                .Delimiter = "---"
                .TraceOutputOptions = TraceOptions.DateTime
            End With

            ' Endpoint of WCFService from app.config (system.serviceModel/services).
            wcfHost = New ServiceModel.ServiceHost(GetType(WCFService))
            wcfHost.Open()

            ' Only the interval is set here; the timer starts when a recording is queued.
            With batchSendReqTimer
                .Interval = 3000
            End With

            With batchSendHeart
                .Interval = 30000
                .Start()
            End With


            '打开设备
            TryOpenDevice()

            serverIp = iniManager.ReadIniValue(ClassIniManager.EnumINI.serverIp)
            ServerPort = CInt(iniManager.ReadIniValue(ClassIniManager.EnumINI.ServerPort))

            customerID = iniManager.ReadIniValue(ClassIniManager.EnumINI.customerID)
            ' terminalID is customerID with a fixed prefix and goes into the login, logout,
            ' heartbeat and upload packets.
            terminalID = "00066" & customerID
            baiDuVoiceApiKey = iniManager.ReadIniValue(ClassIniManager.EnumINI.baiDuVoiceApiKey)

            baiDuVoiceSecretKey = iniManager.ReadIniValue(ClassIniManager.EnumINI.baiDuVoiceSecretKey)

            voiceManager = New BaiduApi.ClassBaiduVoiceInterfaceManager(baiDuVoiceApiKey, baiDuVoiceSecretKey)

            tipFile = iniManager.ReadIniValue(ClassIniManager.EnumINI.tipFile)


            With My.Computer.FileSystem
                ' A missing prompt file is only logged; calls still reach QNV_PlayFile with this
                ' path.
                If .FileExists(tipFile) = False Then
                    My.Application.Log.WriteEntry("提示文件没有找到" & tipFile)
                End If

                ' ProcEvent writes recordings into this folder, so the folder must exist before
                ' the first call.
                If .DirectoryExists(Application.StartupPath & "\recordFile") = False Then
                    .CreateDirectory(Application.StartupPath & "\recordFile")
                End If
            End With


            ''语音服务登陆
            With tcpClientToVoiceServer
                ' No login is sent here; the ConnectedState handler sends it once the state
                ' reaches CONNECTED.
                .Connect(serverIp, ServerPort, True)
            End With

            voiceManager.InitConnect()


        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "Form1_Load")
        End Try


    End Sub

    ''' <summary>
    ''' Logout goes out before the device is closed; if the link is already down, SendLogOut skips
    ''' it.
    ''' </summary>
    Protected Overrides Sub OnStop()
        SendLogOut()
        TryCloseDevice()
    End Sub

    Public Sub TryOpenDevice()
        Try
            ' And does not short-circuit, so both native calls always run, and both must return a
            ' positive value for the device to count as open.
            If BriSdkLib.QNV_OpenDevice(0, 0, "") > 0 And BriSdkLib.QNV_DevInfo(0, &H7) > 0 Then
                My.Application.Log.WriteEntry("打开设备成功")
                ' The channel count comes from the query with -1. Each channel from 0 to count-1
                ' gets the same control and parameter settings and the same callback, and a count
                ' of 0 gives an empty loop.
                Dim channelCount As Short = BriSdkLib.QNV_DevInfo(-1, &H7)
                For ii As Short = 0 To channelCount - 1

                    Call BriSdkLib.QNV_SetDevCtrl(ii, &H4, 1)
                    Call BriSdkLib.QNV_SetParam(ii, 1, 3)

                    ' Registers DelegateCallBack as the event callback, passing this module's
                    ' instance handle as an Int32 and 0 as the trailing argument.
                    BriSdkLib.QNV_Event(ii, &H20,
                                        Marshal.GetHINSTANCE(Reflection.Assembly.GetExecutingAssembly().GetModules()(0)) _
                                        .ToInt32(), Marshal.GetFunctionPointerForDelegate(DelegateCallBack), New IntPtr(),
                                        0)
                    ' GC.KeepAlive only holds the delegate up to this point; afterwards the
                    ' DelegateCallBack field keeps it reachable.
                    GC.KeepAlive(DelegateCallBack)
                Next
            Else
                My.Application.Log.WriteEntry("打开设备失败")
            End If
        Catch ex As Exception

            My.Application.Log.WriteException(ex, TraceEventType.Critical, "TryOpenDevice")
        End Try
    End Sub


    ''' <summary>
    ''' Builds the login packet. If the link is down, the packet is dropped rather than queued, as
    ''' are logout and heartbeat packets.
    ''' </summary>
    Public Sub SendLogin()
        Try
            Dim cmdBytes = ModuleFunction.SendLogin(customerID, terminalID, channelID)
            With tcpClientToVoiceServer
                If .IsConnected Then
                    Call .Send(cmdBytes)
                End If
            End With
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "SendLogin")
        End Try
    End Sub


    Public Sub SendLogOut()
        Try
            Dim cmdBytes = ModuleFunction.SendLogOut(customerID, terminalID, channelID)
            With tcpClientToVoiceServer
                If .IsConnected Then
                    Call .Send(cmdBytes)
                End If
            End With
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "SendLogOut")
        End Try
    End Sub

    ''' <summary>
    ''' Called every 30 s by batchSendHeart.
    ''' </summary>
    Public Sub SendHeart()
        Try
            Dim cmdBytes = ModuleFunction.SendHeart(customerID, terminalID, channelID)
            With tcpClientToVoiceServer
                If .IsConnected Then
                    Call .Send(cmdBytes)
                End If
            End With
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "SendHeart")
        End Try
    End Sub


    Private Sub batchSendHeart_Elapsed(sender As Object, e As System.Timers.ElapsedEventArgs) Handles batchSendHeart.Elapsed
        SendHeart()
    End Sub

    ''' <summary>
    ''' Passes &amp;HFF as the channel argument; the success entry is written whenever the call does
    ''' not throw, whatever it returns.
    ''' </summary>
    Public Sub TryCloseDevice()
        Try
            Call BriSdkLib.QNV_CloseDevice(&HFF, 0)
            My.Application.Log.WriteEntry("关闭设备成功")
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "TryCloseDevice")
        End Try
    End Sub

    ''' <summary>
    ''' Native event callback for every channel, registered in TryOpenDevice. Types 4, 7 and 17
    ''' drive the answer, prompt, record and upload sequence, and the other types only build a log
    ''' line. It always returns 0, and exceptions are logged instead of passing back into native
    ''' code.
    ''' </summary>
    Public Function ProcEvent(uChannelID As Short, dwUserData As UInteger, lType As Integer, lHandle As Integer,
                                              lResult As Integer, lParam As Integer, ByVal szDataIntPtr As IntPtr,
                                              ByVal pdataExIntPtr As IntPtr) As Integer
        Try

            Dim pData As Byte() = New Byte(599) {}
            Dim Res As Byte() = New Byte(31) {}

            ' Copies a fixed 600 bytes from the native data pointer for every event type; the
            ' events that carry text (4, 15, 20 and 194) read it from this buffer.
            Marshal.Copy(szDataIntPtr, pData, 0, pData.Length)

            Dim strValue As String = ""



            Select Case lType
                Case 1
                    strValue = "通道" & (uChannelID + 1).ToString() & "：电话机摘机"
                Case 2
                    strValue = "通道" & (uChannelID + 1).ToString() & "：电话机挂机"
                Case 3
                    strValue = "通道" & (uChannelID + 1).ToString() & "：来电响铃"
                Case 4
                    strValue = "通道" & (uChannelID + 1).ToString() & "：接收到来电号码 "
                    Dim phonenumber As String = ModulePacket.GetStringFromArrRightsZero(pData)
                    strValue = "通道" & (uChannelID + 1).ToString() & "：接收到来电号码 " & phonenumber

                    ' Sets device control &H2 to 1 on this channel. The prompt plays only if that
                    ' call returns a positive value, and the second QNV_PlayFile call runs only
                    ' when the play handle is 0 or more.
                    Dim setCtrlRet As Integer = BriSdkLib.QNV_SetDevCtrl(uChannelID, &H2, 1) '设置摘机或挂机 

                    If setCtrlRet > 0 Then
                        Dim playfilehandle = BriSdkLib.QNV_PlayFile(uChannelID, &H1, 0, 1, tipFile) '开始播放文件 
                        If playfilehandle >= 0 Then
                            setCtrlRet = BriSdkLib.QNV_PlayFile(uChannelID, &H8, playfilehandle, 0, "") '提示请讲话，您录音结束后请挂机
                        End If
                    End If

                    '-----录音文件操作
                    Dim anyChannelFile = CType(recordHash.Item(uChannelID), ClassRecordFile)
                    ' Event 4 stores only the caller number and a fresh call index; the file name
                    ' and status are left to event 7. An entry from an earlier call on this
                    ' channel is reused, so its old file name and status remain until event 7
                    ' overwrites them.
                    If anyChannelFile IsNot Nothing Then
                        '原来有的话，就重新覆盖。理论上不会出现啊
                        anyChannelFile.callPhone = phonenumber
                        anyChannelFile.callIndex = GetCallIndex()
                        anyChannelFile.callChannel = uChannelID
                        recordHash.Item(uChannelID) = anyChannelFile
                    Else
                        anyChannelFile = New ClassRecordFile()

                        With anyChannelFile
                            .callPhone = phonenumber
                            .callIndex = GetCallIndex()
                            .callChannel = uChannelID
                        End With
                        ' Add throws on a duplicate key, and this branch is reached only when the
                        ' lookup returned Nothing.
                        recordHash.Add(uChannelID, anyChannelFile)
                    End If
                    '-----录音文件操作

                Case 5
                    strValue = "通道" & (uChannelID + 1).ToString() & "：停止呼入，产生一个未接电话 "
                Case 15
                    strValue = "通道" & (uChannelID + 1).ToString() & "：接收到按键 " & ModulePacket.GetStringFromArrRightsZero(pData)
                Case 17
                    strValue = "通道" & (uChannelID + 1).ToString() & "：远程挂机 "
                    ' Sets device control &H2 back to 0 on remote hang-up.
                    Dim setCtrlRet As Integer = BriSdkLib.QNV_SetDevCtrl(uChannelID, &H2, 0)

                    '-----录音文件操作
                    '挂机后，保存录音文件，开始向服务器发送录音文件
                    Dim anyChannelFile = CType(recordHash.Item(uChannelID), ClassRecordFile)
                    ' Only a recording that was started (status 开始录音) is stopped and uploaded. A
                    ' hang-up before recording began, or a repeated hang-up after the status
                    ' became 结束录音, does nothing more.
                    If anyChannelFile IsNot Nothing AndAlso anyChannelFile.recordStatus = EnumRecordStatus.开始录音 Then
                        Dim stopRecordRet As Long = BriSdkLib.QNV_RecordFile(uChannelID, &H9, anyChannelFile.recordFileHandle, 0, "")
                        anyChannelFile.recordStatus = EnumRecordStatus.结束录音
                        strValue = String.Format("停止文件录音 Ret:{0},recordFileName:{1}", stopRecordRet, anyChannelFile.recordFileName)

                        '创建一个发送队列
                        Dim sendQueueRecord As New ClassRecordFile()
                        ' Copies into a new object so the queued record keeps this call's file
                        ' name and index after the next call overwrites the channel entry.
                        With sendQueueRecord
                            .callIndex = anyChannelFile.callIndex
                            .callPhone = anyChannelFile.callPhone
                            .recordDate = anyChannelFile.recordDate
                            .recordFileName = anyChannelFile.recordFileName
                            .recordStatus = anyChannelFile.recordStatus
                            .recordFileHandle = anyChannelFile.recordFileHandle
                            .callChannel = anyChannelFile.callChannel
                        End With
                        SyncLock callQueue
                            callQueue.Add(sendQueueRecord)
                        End SyncLock

                        ' Calling Start on a running timer keeps it running; the first request
                        ' goes out one interval after the timer starts.
                        batchSendReqTimer.Start()

                        ' Reads the whole WAV file and converts it as 8 kHz PCM in a synchronous
                        ' call on the callback thread, so this event is not finished until the
                        ' conversion returns.
                        Dim baiduConvert = voiceManager.BatchVoiceConvert(
                            BaiduApi.EnumBaiduVoiceFormat.pcm, BaiduApi.EnumBaiduVoiceSampleRate.Rate8K,
                            My.Computer.FileSystem.ReadAllBytes(anyChannelFile.recordFileName))

                        With baiduConvert
                            If .success Then
                                '获取到转换后的文本
                                Dim strResult = ""

                                ' Joins the result pieces without separators; for example, pieces
                                ' "ab" and "cd" give "abcd".
                                For Each value In .result
                                    strResult &= value
                                Next

                                '在这里保存到实体数据库
                                My.Application.Log.WriteEntry(String.Format(
                                    "sn:{0}, success:{1}, err_no:{2}, err_msg:{3},result:{4},recordfile:{5} ", .sn, .success,
                                    .err_no, .err_msg, strResult,
                                    anyChannelFile.recordFileName))
                                ' Uploads the caller, the recording start time as UTC milliseconds
                                ' from ConvertDateToUtcMs, the customer, the text, the file path
                                ' and the local call index; the reply is only logged.
                                mainService.TaxiCallTTSRecordAddAsync(
                                    anyChannelFile.callPhone, ConvertDateToUtcMs(anyChannelFile.recordDate),
                                    customerID, strResult, anyChannelFile.recordFileName,
                                    anyChannelFile.callIndex)

                            Else
                                Dim errMsg As String = ""
                                ' Uses the EnumVoiceErrMsg member name when err_no matches a
                                ' member, otherwise the err_msg text from the service.
                                If [Enum].IsDefined(GetType(BaiduApi.EnumVoiceErrMsg), .err_no) Then
                                    errMsg &= [Enum].GetName(GetType(BaiduApi.EnumVoiceErrMsg), .err_no) & vbCrLf
                                Else
                                    errMsg &= .err_msg & vbCrLf
                                End If
                                '转换错误
                                My.Application.Log.WriteEntry(String.Format("err_no:{0}, err_msg:{1}, recordfile:{2}", .err_no,
                                    errMsg, anyChannelFile.recordFileName))
                            End If
                        End With
                    End If

                    '-----录音文件操作

                Case 27
                    strValue = "通道" & (uChannelID + 1).ToString() & "：PSTN线路断开,线路进入空闲状态 "
                    Dim setCtrlRet As Integer = BriSdkLib.QNV_SetDevCtrl(uChannelID, &H2, 0)
                Case 36
                    strValue = "通道" & (uChannelID + 1).ToString() & "：产生一个PSTN呼入/呼出日志 "
                Case 18
                    strValue = "通道" & (uChannelID + 1).ToString() & "：接收到忙音,线路已经断开 "
                Case 19
                    strValue = "通道" & (uChannelID + 1).ToString() & "：检测到拨号音 "
                Case 20
                    strValue = "通道" & (uChannelID + 1).ToString() & "：电话机拨号 " & ModulePacket.GetStringFromArrRightsZero(pData)
                Case 21
                    strValue = "通道" & (uChannelID + 1).ToString() & "：拨号后接收到回铃音 "
                Case 199
                    If lResult = 3 Then
                        strValue = "通道" & (uChannelID + 1).ToString() & "：设备可能被移除 "
                    End If
                Case 7
                    strValue = "通道" & (uChannelID + 1).ToString() & "播放文件结束 "

                    '判断是否需要开始录音
                    Dim anyChannelFile = CType(recordHash.Item(uChannelID), ClassRecordFile)
                    ' A missing entry is created here with an empty caller and call index 0. In
                    ' both branches the start time is refreshed and the file name is built from
                    ' it, as a 14-digit timestamp, a hyphen and the channel number, for example
                    ' "…-2.wav" for channel 2.
                    If anyChannelFile Is Nothing Then
                        anyChannelFile = New ClassRecordFile()

                        With anyChannelFile
                            .recordDate = Now
                            .recordFileName = Application.StartupPath & "\recordFile\" &
                                              .recordDate.ToString("yyyyMMddHHmmss-" & uChannelID) & ".wav"
                            .recordStatus = EnumRecordStatus.开始录音
                        End With
                        recordHash.Add(uChannelID, anyChannelFile)
                    Else

                        With anyChannelFile
                            .recordDate = Now
                            .recordFileName = Application.StartupPath & "\recordFile\" &
                                                          .recordDate.ToString("yyyyMMddHHmmss-" & uChannelID) & ".wav"
                            .recordStatus = EnumRecordStatus.开始录音
                        End With
                        recordHash.Item(uChannelID) = anyChannelFile
                    End If

                    '开始录音
                    anyChannelFile.recordFileHandle = BriSdkLib.QNV_RecordFile(uChannelID, &H1, 0, &H3, anyChannelFile.recordFileName)
                    If anyChannelFile.recordFileHandle <= 0 Then
                        strValue = "通道" & uChannelID.ToString() & "文件开始录音失败 "
                    Else
                        strValue = "通道" & uChannelID.ToString() & "文件开始录音成功 "
                    End If
                Case 14

                    strValue = "通道" & (uChannelID + 1).ToString() & "检测到静音，可以挂机释放线路 "
                Case 100
                    strValue = "通道" & (uChannelID + 1).ToString() & "软摘机或软挂机 "
                Case 101
                    strValue = "通道" & (uChannelID + 1).ToString() & "喇叭被打开或关闭 "
                Case 110
                    strValue = "通道" & (uChannelID + 1).ToString() & "改变设备控制状态 "
                Case 194
                    strValue = "通道" & (uChannelID + 1).ToString() & "收到DTMF " & ModulePacket.GetStringFromArrRightsZero(pData)
                Case Else
                    strValue = String.Format("未处理的通道:{0},eventType:{1}", uChannelID + 1, lType)
            End Select

            ' Only non-empty descriptions are logged; event 199 with any lResult other than 3
            ' leaves the description empty.
            If strValue.Length > 0 Then
                My.Application.Log.WriteEntry(String.Format("strValue:{0},EventData:{1}", strValue, 
                                                                ""))
            End If
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "DefWndProc")
        End Try
        ' Returns 0 for every event, including after an exception.
        Return 0
    End Function

    ''' <summary>
    ''' Sends a login each time the socket reports CONNECTED; other states and any exception are
    ''' ignored.
    ''' </summary>
    Private Sub tcpClientToVoiceServer_ConnectedState(sender As Object, connectState As TcpClientConnState) Handles tcpClientToVoiceServer.ConnectedState
        Try
            Select Case connectState.SocketConnState
                Case EnumConnectState.CONNECTED
                    SendLogin()
            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Passes each received chunk, with its connection state, to the assembler, which raises
    ''' RecEntirePacket for each whole packet.
    ''' </summary>
    Private Sub tcpClientToVoiceServer_DataArrival(sender As Object, ar As TcpClientConnState, ByVal data() As Byte) Handles tcpClientToVoiceServer.DataArrival
        batchEntirePacket.BatchEntirePacket(data, ar)
    End Sub

    ''' <summary>
    ''' Parses one packet laid out as header byte, command byte, result byte, 2-byte payload length,
    ''' payload and tail byte, then acts on the command. For example, a length of 4 puts the payload
    ''' at offsets 5 to 8 and the tail at 9, 10 bytes in all. A length larger than the bytes present
    ''' makes Array.Copy throw, and the exception is logged.
    ''' </summary>
    Private Sub batchEntirePacket_RecEntirePacket(sender As Object, entirePakcet As Array) Handles batchEntirePacket.RecEntirePacket
        ' sender is the connection state given to the assembler; a different type throws here,
        ' outside the Try.
        Dim clientState = CType(sender, TcpClientConnState)

        Try
            '传过来的是一个完整包
            Dim data As Byte() = entirePakcet

            Dim sIndex As Integer = 0

            Dim header As Byte = data(sIndex)
            sIndex += 1
            Dim cmdType As Voice.EnumVoiceCmd = CType(data(sIndex), Voice.EnumVoiceCmd)
            sIndex += 1
            Dim cmdRes As EnumVoiceCmdResult = CType(data(sIndex), EnumVoiceCmdResult)
            sIndex += 1
            Dim dataLength As Integer = ModulePacket.GetShortFromByteArray(data, sIndex)

            sIndex += 2
            Dim realData As Byte() = New Byte(dataLength - 1) {}
            Array.Copy(data, sIndex, realData, 0, dataLength)
            sIndex += dataLength
            Dim tailder As Byte = data(sIndex)
            sIndex += 1

            ' Only the three call-voice acks change state; every command, handled or not, is
            ' logged below.
            Select Case cmdType
                Case Voice.EnumVoiceCmd.VoiceCmdCallComing
                Case Voice.EnumVoiceCmd.VoiceCmdReqSendCallVoiceAck

                ' On agreement the head record is removed from callQueue and the timer is
                ' restarted to request the next record.
                Case Voice.EnumVoiceCmd.VoiceCmdAgreeSendCallVoiceAck
                    '同意开始发送通话录音
                    SyncLock callQueue
                    If callQueue.Count > 0 Then
                        callQueue.RemoveAt(0)
                        batchSendReqTimer.Start()
                    End If
                    End SyncLock
                ' Each send ack confirms the chunk at index 0 of sendBytesList: that chunk is
                ' removed and the next is sent. Once the list is empty, an end-of-upload packet
                ' goes out. Item(0) on an empty callQueue throws, and the exception is only
                ' logged.
                Case Voice.EnumVoiceCmd.VoiceCmdSendCallVoiceAck
                    '传输通话录音
                    Dim firstSendRecord As ClassRecordFile
                    SyncLock callQueue
                        firstSendRecord = callQueue.Item(0)
                    End SyncLock
                    If firstSendRecord IsNot Nothing Then
                        '每发被服务器确定一次，就继续分段发送传输通话录音数据
                        If sendBytesList.Count > 0 Then
                            sendBytesList.RemoveAt(0)
                            If sendBytesList.Count > 0 Then
                                Dim sendBytes = SendCallVoice(customerID, terminalID, channelID, EnumAccessDeviceType.CTI,
                                                              firstSendRecord.callChannel, firstSendRecord.callIndex,
                                                              firstSendRecord.callPhone, sendBytesList.Item(0))
                                With tcpClientToVoiceServer
                                    If .IsConnected Then
                                        Call .Send(sendBytes)
                                    End If
                                End With
                            End If

                        End If


                        ' Runs after the last chunk is removed, and also whenever the list was
                        ' already empty when the ack arrived.
                        If sendBytesList.Count = 0 Then
                            Dim sendBytes = EndSendCallVoice(customerID, terminalID, channelID, EnumAccessDeviceType.CTI,
                                                         firstSendRecord.callChannel, firstSendRecord.callIndex,
                                                         firstSendRecord.callPhone)
                            With tcpClientToVoiceServer
                                If .IsConnected Then
                                    Call .Send(sendBytes)
                                End If
                            End With
                        End If

                    End If
                ' The server's end ack carries a call index in its first two payload bytes. That
                ' index replaces the local one on the head record before the audio is encoded and
                ' split.
                Case Voice.EnumVoiceCmd.VoiceCmdEndSendCallVoiceAck
                    Dim newCallIndex = ModulePacket.GetShortFromByteArray(realData, 0)
                    Dim firstSendRecord As ClassRecordFile
                    SyncLock callQueue
                        firstSendRecord = callQueue.Item(0)
                    End SyncLock
                    If firstSendRecord IsNot Nothing Then
                        firstSendRecord.callIndex = newCallIndex
                        SyncLock callQueue
                            callQueue.Item(0) = firstSendRecord
                        End SyncLock
                        '将MP3的录音文件，转换为amr文件，然后，转换为6K的码率，分段发送
                        Dim bytesAmrFile As Byte() = BatchEncodeWav2AMBE(firstSendRecord.recordFileName, 58)
                        '去头信息
                        If bytesAmrFile.Length > 3000 Then
                            ' Drops the first 3000 bytes; for example, 3500 bytes leave a 500-byte
                            ' body taken from old offsets 3000 to 3499. A result of 3000 bytes or
                            ' less is kept whole.
                            Dim bytesAmrBody As Byte() = New Byte(bytesAmrFile.Length - 3001) {}
                            Array.Copy(bytesAmrFile, 3000, bytesAmrBody, 0, bytesAmrBody.Length)
                            bytesAmrFile = bytesAmrBody
                        End If

                        ' The compacted bytes replace any chunks left over from an earlier upload.
                        Dim bytsAmrCompact As Byte() = BatchAMBECompact(bytesAmrFile)
                        sendBytesList.Clear()

                        If bytsAmrCompact IsNot Nothing Then
                            ' Ceiling division into chunks of splitLen bytes: 1200 bytes give 1200
                            ' \ 510 = 2 with remainder 180, so 3 chunks of 510, 510 and 180. An
                            ' empty array gives 0 chunks and nothing is sent.
                            Dim splitCount As Integer = CInt(IIf((bytsAmrCompact.Count Mod splitLen) > 0, (bytsAmrCompact.Count \ 
                                                                                                            splitLen) + 1, _
                                                                 bytsAmrCompact.Count \ splitLen))
                            If splitCount > 0 Then
                                For iCount As Integer = 0 To splitCount - 1
                                    ' Every chunk except the last is full. The last takes the
                                    ' remaining Count - iCount*splitLen bytes, which equals
                                    ' splitLen when the size is an exact multiple.
                                    If iCount < splitCount - 1 Then
                                        Dim sendBytes As Byte() = New Byte(splitLen - 1) {}
                                        Array.Copy(bytsAmrCompact, iCount * splitLen, sendBytes, 0, sendBytes.Length)
                                        sendBytesList.Add(sendBytes)
                                    Else
                                        '最后一组
                                        Dim sendBytes As Byte() = _
                                            New Byte(bytsAmrCompact.Count - (iCount * splitLen) - 1) {}
                                        Array.Copy(bytsAmrCompact, iCount * splitLen, sendBytes, 0, sendBytes.Length)
                                        sendBytesList.Add(sendBytes)
                                    End If
                                Next
                            End If
                        End If

                        ' Sends only the first chunk; each later chunk goes out on the next send
                        ' ack.
                        If sendBytesList.Count > 0 Then
                            Dim sendBytes = SendCallVoice(customerID, terminalID, channelID, EnumAccessDeviceType.CTI,
                                                          firstSendRecord.callChannel, firstSendRecord.callIndex,
                                                          firstSendRecord.callPhone, sendBytesList.Item(0))
                            With tcpClientToVoiceServer
                                If .IsConnected Then
                                    Call .Send(sendBytes)
                                End If
                            End With
                        End If
                    End If
                Case Voice.EnumVoiceCmd.VoiceCmdPresetTariffAck

                Case Voice.EnumVoiceCmd.VoiceCmdDataBaseBackupAck
            End Select

            ' Logs every parsed packet with the names of its command and result, after the command
            ' is handled.
            My.Application.Log.WriteEntry(String.Format("收到服务器发来的命令:{0},结果:{1}", [Enum].GetName(GetType(Voice.EnumVoiceCmd), cmdType),
                                                            [Enum].GetName(GetType(EnumVoiceCmdResult), cmdRes)))

        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "batchEntirePacket_RecEntirePacket")
        End Try
    End Sub

    ''' <summary>
    ''' Each tick asks the server to accept the head of callQueue, repeating every 3 s until a reply
    ''' removes that head. A Nothing head is dropped, and an empty queue stops the timer until the
    ''' next queued recording restarts it.
    ''' </summary>
    Private Sub batchSendReqTimer_Elapsed(sender As Object, e As System.Timers.ElapsedEventArgs) _
        Handles batchSendReqTimer.Elapsed
        Try
            SyncLock callQueue
            If callQueue.Count > 0 Then
                Dim firstSendRecord = callQueue.Item(0)
                If firstSendRecord IsNot Nothing Then
                    '正在通话中
                    Dim sendBytes = ReqSendCallVoice(customerID, terminalID, channelID, EnumAccessDeviceType.CTI,
                                                     firstSendRecord.callChannel, firstSendRecord.callIndex,
                                                     firstSendRecord.callPhone)
                    With tcpClientToVoiceServer
                        If .IsConnected Then
                            Call .Send(sendBytes)
                        End If
                    End With
                Else
                    '通话已经挂断，从队列中删掉
                    callQueue.RemoveAt(0)
                End If

            Else

                batchSendReqTimer.Stop()
            End If
            End SyncLock


        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "batchSendReqTimer_Elapsed")
        End Try
    End Sub

    ''' <summary>
    ''' Logs the outcome of the asynchronous upload started in ProcEvent; a failure shows up only in
    ''' .Error.
    ''' </summary>
    Private Sub mainService_TaxiCallTTSRecordAddCompleted(sender As Object, e As MainService.TaxiCallTTSRecordAddCompletedEventArgs) Handles mainService.TaxiCallTTSRecordAddCompleted
        With e
            My.Application.Log.WriteEntry(
                String.Format(".Cancelled:{0}, .Error:{1}, .Result:{2}, .UserState:{3}", .Cancelled, .Error, .Result,
                              .UserState))
        End With
    End Sub
End Class

End Namespace

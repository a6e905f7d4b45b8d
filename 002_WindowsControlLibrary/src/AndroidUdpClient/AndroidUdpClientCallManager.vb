' Keeps per-company state for Android UDP calls: a manager maps company IDs to company objects,
' creates them on first request, and saves or loads the whole table through companyHashFile.mem.
' Each company keeps the newest position message per driver terminal, hands out wrapping 16-bit
' call indexes and stores call messages by index. Adding a call starts a 3-second timer. The timer
' marks calls left at 未知_失败 for over 120 seconds as 超时无应答 and raises NeedSendTimeOut, which the
' manager relays as NeedSendTimeOutEvent. Call messages also remember which driver terminals each
' call index was sent to.
Imports WindowsControlLibrary.Voice

Namespace AndroidUdpClient


    ''' <summary>
    ''' 呼叫请求管理
    ''' </summary>
    ''' <remarks></remarks>
    <Serializable()> _
    Public Class ClassAndroidUdpCompanyManager

        ''' <summary>
        ''' Keyed by company ID string; the indexer returns Nothing for an unknown ID, which
        ''' GetAndroidUdpComany uses to decide when to create a company.
        ''' </summary>
        Private comanyHash As Hashtable = Hashtable.Synchronized(New Hashtable)
        ''' <summary>
        ''' Sits in the application's folder; SaveHash writes the table here and ReadHash loads it
        ''' back.
        ''' </summary>
        Private companyHashFile As String = My.Application.Info.DirectoryPath + "\companyHashFile.mem"

        Sub New()

        End Sub

        '保存hash
        Public Sub SaveHash()
            SaveMemFileFromHashtable(companyHashFile, comanyHash, "ClassAndroidUdpCompanyManager", IO.FileMode.Create)
        End Sub

        Public Sub ReadHash()
            ' If reading gives Nothing, the table in memory is kept. Otherwise the loaded
            ' companies replace all current ones.
            Dim lHash As Hashtable = ReadMemFile2Hashtable(companyHashFile)
            If lHash IsNot Nothing Then
                comanyHash = lHash
                For Each lc As ClassAndroidUdpCompany In comanyHash.Values
                    ' The events are NonSerialized, so loaded companies arrive with no subscribers
                    ' and must be hooked up again, or their timeouts would reach no one.
                    AddHandler lc.NeedSendTimeOut, AddressOf NeedSendTimeOut
                Next
            End If
        End Sub

        ''' <summary>
        ''' Relays one company's timeout through the manager's own event, so a single subscriber on
        ''' the manager hears every company.
        ''' </summary>
        Public Sub NeedSendTimeOut(ByVal sender As Object, ByVal cm As ClassAndroidUdpClientCallMsg, ByVal companyID As String)
            RaiseEvent NeedSendTimeOutEvent(sender, cm, companyID)
        End Sub
        <NonSerialized()> Public Event NeedSendTimeOutEvent(ByVal sender As Object, ByVal cm As ClassAndroidUdpClientCallMsg, ByVal companyID As String)


        Public Function GetAndroidUdpComany(ByVal companyID As String) As ClassAndroidUdpCompany
            ' The Hashtable indexer yields Nothing for a missing key, which makes this the
            ' existence test.
            Dim LAndroidUdpComany As ClassAndroidUdpCompany = comanyHash(companyID)
            If LAndroidUdpComany IsNot Nothing Then
                Return LAndroidUdpComany
            Else
                LAndroidUdpComany = New ClassAndroidUdpCompany
                With LAndroidUdpComany
                    .companyId = companyID
                End With

                comanyHash.Add(companyID, LAndroidUdpComany)
                ' Removing before adding keeps exactly one subscription even if this runs twice
                ' for the same object.
                RemoveHandler LAndroidUdpComany.NeedSendTimeOut, AddressOf NeedSendTimeOut
                AddHandler LAndroidUdpComany.NeedSendTimeOut, AddressOf NeedSendTimeOut
                Return LAndroidUdpComany
            End If
        End Function

    End Class

    <Serializable()> _
    Public Class ClassAndroidUdpCompany

        ''' <summary>
        ''' Not saved with the company, so after deserialization the field is Nothing until
        ''' AddCallHash creates a new timer; because the field is WithEvents, the new instance is
        ''' still wired to checkTimer_Elapsed.
        ''' </summary>
        <NonSerialized()> _
        Private WithEvents checkTimer As New Timers.Timer
        <NonSerialized()> Public Event NeedSendTimeOut(ByVal sender As Object, ByVal cm As ClassAndroidUdpClientCallMsg, ByVal companyID As String)

        Private companyIDValue As String

        '呼叫序号
        Private _callIndex As UInt16 = 0
        Private callIndexSync As Object = New Object() {} ' an array, as System.Object is not serializable

        ''' <summary>
        ''' Holds the newest ClassSendMsg per terminal ID, replaced on every position update.
        ''' </summary>
        Private driverClientHash As Hashtable = Hashtable.Synchronized(New Hashtable)
        ''' <summary>
        ''' Call messages keyed by boxed UInt16 call index; an index reused after wraparound
        ''' overwrites the older call.
        ''' </summary>
        Private callIndexHash As Hashtable = Hashtable.Synchronized(New Hashtable)


        Public Sub New()
            With Me
                .companyId = ""
            End With
        End Sub

        Public Sub SetEndDate(ByVal endDate As Date, ByVal callIndex As UInt16)
            ' An index with no stored call makes GetCallHash return Nothing, so this assignment
            ' throws NullReferenceException.
            GetCallHash(callIndex).endTime = endDate
        End Sub

        Public Sub SetStartDate(ByVal startDate As Date, ByVal callIndex As UInt16)
            GetCallHash(callIndex).startTime = startDate
        End Sub


        Public Property companyId() As String
            Get
                Return companyIDValue
            End Get
            Set(ByVal value As String)
                companyIDValue = value
            End Set
        End Property

        ''' <summary>
        ''' Trace: at 65530 the test fails and 65531 is returned; the next call sees 65531 &gt;
        ''' 65530, resets to 0 and returns 1. Indexes therefore run from 1 to 65531, and 0 is never
        ''' handed out. The lock stops two callers from getting the same value.
        ''' </summary>
        Public Function GetNextCallIndex() As UInt16
            SyncLock callIndexSync
                If _callIndex > 65530 Then
                    _callIndex = 0
                End If
                _callIndex += 1
                Return _callIndex
            End SyncLock
        End Function

        '司机的位置信息
        Public Sub DriversPositionUpdate(ByVal sm As ClassSendMsg)
            ' Terminal IDs of five characters or fewer are rejected and only logged.
            If (sm IsNot Nothing AndAlso sm.MyTerminalID.Length > 5) Then

                Dim LdriversClientExtension As ClassSendMsg = driverClientHash(sm.MyTerminalID)

                If LdriversClientExtension Is Nothing Then
                    ' Both branches leave one entry per terminal, holding the newest message.
                    driverClientHash.Add(sm.MyTerminalID, sm)
                Else
                    driverClientHash(sm.MyTerminalID) = sm
                End If
                My.Application.Log.WriteEntry(String.Format("司机定位信息不为空，长度符合要求,tid:{0},hashCount:{1}", sm.MyTerminalID, driverClientHash.Count))
            Else
                My.Application.Log.WriteEntry("定位信息为空或终端号长度过短")
            End If
        End Sub

        Public Function GetCompanyPositionList() As List(Of ClassSendMsg)
            Try
                If driverClientHash Is Nothing Then
                    Return New List(Of ClassSendMsg)
                Else
                    Dim lList As New List(Of ClassSendMsg)
                    ' Enumerating a synchronized Hashtable is not thread-safe by itself, so the
                    ' copy is taken while holding SyncRoot. Callers get a snapshot they can
                    ' iterate freely.
                    SyncLock driverClientHash.SyncRoot
                        For Each lc As ClassSendMsg In driverClientHash.Values
                            lList.Add(lc)
                        Next
                    End SyncLock
                    Return lList
                End If
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassAndroidUdpCompany_ GetCompanyPositionList")
            End Try
            ' Reached only after an exception, so callers then receive Nothing rather than an
            ' empty list.
            Return Nothing
        End Function

        Public Function GetCompanyLoadOffPositionList() As List(Of ClassSendMsg)
            Try
                If driverClientHash Is Nothing Then
                    My.Application.Log.WriteEntry("Me.driverClientHash Is Nothing")
                    Return New List(Of ClassSendMsg)
                End If
                Dim LList As New List(Of ClassSendMsg)
                SyncLock driverClientHash.SyncRoot
                    For Each lc As ClassSendMsg In driverClientHash.Values
                        ' Only drivers whose IsLoadOn equals 反转 are returned, but every entry is
                        ' logged.
                        If lc.IsLoadOn = EnumLoadOnState.反转 Then
                            LList.Add(lc)
                        End If
                        My.Application.Log.WriteEntry(String.Format("tid:{0},loadOn:{1}", lc.MyTerminalID, lc.IsLoadOn))
                    Next
                End SyncLock
                Return LList
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassAndroidUdpCompany_ GetCompanyLoadOffPositionList")
            End Try
            Return Nothing
        End Function

        Public Function GetSmListByDistance(ByVal lng As Double, ByVal lat As Double, ByVal distance As Double) As List(Of ClassSendMsg)

            Dim smList As List(Of ClassSendMsg) = GetCompanyLoadOffPositionList()

            ' The filter below treats eq(0) as the corner with the lowest longitude and highest
            ' latitude, and eq(2) as the corner with the highest longitude and lowest latitude. A
            ' driver passes when its received position lies inside that box.
            Dim eq() As Mapx.MMapPoint = Mapx.ModuleMapx.GetDegreeCoordinates(lng, lat, distance, 4)
            Dim lList = (From sm As ClassSendMsg In smList Where sm.MyRecLongtitude >= eq(0).X And sm.MyRecLatitude <= eq(0).Y And sm.MyRecLongtitude <= eq(2).X And sm.MyRecLatitude >= eq(2).Y).ToList()
            ' ToList never returns Nothing, so this first branch is the one taken.
            If lList IsNot Nothing Then
                Return lList
            Else
                lList = New List(Of ClassSendMsg)
                Return lList
            End If
        End Function

        ''' <summary>
        ''' Returns Nothing for an index with no stored call.
        ''' </summary>
        Public Function GetCallHash(ByVal callID As UInt16) As ClassAndroidUdpClientCallMsg
            Return callIndexHash(callID)
        End Function

        Public Sub AddCallHash(ByVal callID As UInt16, ByVal tcm As ClassTaxiCallMsg, ByVal passengerTid As String)
            Try
                ' An existing message under this index is overwritten in place with the new call's
                ' values instead of being replaced by a new object.
                Dim lClassAndroidUdpClientCallMsg As ClassAndroidUdpClientCallMsg = callIndexHash(callID)
                If lClassAndroidUdpClientCallMsg Is Nothing Then
                    lClassAndroidUdpClientCallMsg = New ClassAndroidUdpClientCallMsg
                    ModulePublicFunction.CopyClassValue(tcm, lClassAndroidUdpClientCallMsg)
                    lClassAndroidUdpClientCallMsg.passengerTid = passengerTid
                    lClassAndroidUdpClientCallMsg.callID = callID
                    callIndexHash.Add(callID, lClassAndroidUdpClientCallMsg)
                Else
                    ModulePublicFunction.CopyClassValue(tcm, lClassAndroidUdpClientCallMsg)
                    lClassAndroidUdpClientCallMsg.passengerTid = passengerTid
                    lClassAndroidUdpClientCallMsg.callID = callID
                    callIndexHash(callID) = lClassAndroidUdpClientCallMsg
                End If
                My.Application.Log.WriteEntry("添加到HASH:" + CStr(callID))
                ' The timer is NonSerialized, so a company loaded by ReadHash reaches this point
                ' without one.
                If checkTimer Is Nothing Then checkTimer = New Timers.Timer
                ' AutoReset defaults to true, so once started the check repeats every 3 seconds,
                ' even after all calls are answered.
                checkTimer.Interval = 3000
                checkTimer.Start()
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassAndroidUdpCompany_ AddCallHash")
            End Try
        End Sub

        Private Sub checkTimer_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles checkTimer.Elapsed
            Try
                Dim removeList As New List(Of UInt16)
                ' IDs are gathered under the lock and handled afterwards, so NeedSendTimeOut
                ' subscribers run without holding callIndexHash.
                SyncLock callIndexHash.SyncRoot
                    For Each lAndroidUdpClientCallMsg As ClassAndroidUdpClientCallMsg In callIndexHash.Values
                        ' DateDiff counts whole-second boundaries: a call made at 10:00:00 is
                        ' picked by a tick at 10:02:01 (121) but not by one at 10:02:00 (120).
                        If DateDiff(DateInterval.Second, lAndroidUdpClientCallMsg.callDate, Now) > 120 AndAlso lAndroidUdpClientCallMsg.isAcked = EnumTaxiCallAckResult.未知_失败 Then
                            removeList.Add(CType(lAndroidUdpClientCallMsg.callID, UInt16))
                            My.Application.Log.WriteEntry(String.Format("检查超时：{0}", lAndroidUdpClientCallMsg.ToString))
                        End If
                    Next
                End SyncLock
                For Each li As UInt16 In removeList
                    Dim lClass As ClassAndroidUdpClientCallMsg = callIndexHash(li)
                    If lClass IsNot Nothing Then
                        ' Changing the status keeps the same call from being reported again on
                        ' later ticks; the entry stays in the table.
                        lClass.isAcked = EnumTaxiCallAckResult.超时无应答
                        callIndexHash(li) = lClass
                        ' Runs on the timer's thread-pool thread, with the timer as sender.
                        RaiseEvent NeedSendTimeOut(sender, lClass, companyId)
                    End If
                Next
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassAndroidUdpCompany_ checkTimer_Elapsed" + ex.StackTrace)
            End Try
        End Sub

    End Class

    ''' <summary>
    ''' 城市呼叫信息，自动设置客户端地址  
    ''' </summary>
    ''' <remarks></remarks>
    <Serializable()> _
    Public Class ClassAndroidUdpClientCallMsg : Inherits ClassTaxiCallMsg

        ''' <summary>
        ''' Maps a call index to the list of terminal IDs the call was sent to.
        ''' </summary>
        Private DriverListSendedToHash As Hashtable = Hashtable.Synchronized(New Hashtable)


        '保存发送到司机终端的信息
        Public Sub SaveDriverListSendedTo(ByVal callIndex As UInt16, ByVal tidList As List(Of String))
            Dim lList As List(Of String) = DriverListSendedToHash(callIndex)
            If lList Is Nothing Then
                DriverListSendedToHash.Add(callIndex, tidList)
            Else
                ' Stores the caller's list object itself, so later changes made through either
                ' reference are shared.
                DriverListSendedToHash(callIndex) = tidList
            End If
        End Sub

        '移除发送到司机的终端号
        Public Sub RemoveSendCallInfoToDriver(ByVal tid As String, ByVal callIndex As UInt16)
            Dim lList As List(Of String) = DriverListSendedToHash(callIndex)
            If lList IsNot Nothing Then
                ' Changes the stored list in place; the reassignment puts back the same reference.
                lList.Remove(tid)
                DriverListSendedToHash(callIndex) = lList
            End If
        End Sub

        '得到发送到司机的终端列表
        Public Function GetTidListSendCalInfoToDriver(ByVal callIndex As UInt16) As List(Of String)
            ' Nothing when no list was saved for this index.
            Return DriverListSendedToHash(callIndex)
        End Function


        Private endTimeValue As DateTime = Nothing
        Private startTimeValue As DateTime = Nothing
        Private ackLockedObject As Object = New Object() {} ' an array, as System.Object is not serializable
        Public Sub SetAcked(ByVal b As EnumTaxiCallAckResult)
            ' Writes made through SetAcked are serialized by this lock.
            SyncLock ackLockedObject
                isAcked = b
            End SyncLock
        End Sub

        ''' <summary>
        ''' Both times start at construction time until SetStartDate or SetEndDate replace them.
        ''' </summary>
        Public Sub New()
            With Me
                .passengerTid = ""
                .startTime = Now
                .endTime = Now
            End With
        End Sub

        Public Property endTime() As DateTime
            Get
                Return endTimeValue
            End Get
            Set(ByVal value As DateTime)
                endTimeValue = value
            End Set
        End Property

        Public Property startTime() As DateTime
            Get
                Return startTimeValue
            End Get
            Set(ByVal value As DateTime)
                startTimeValue = value
            End Set
        End Property

        Private passengerTidValue As String

        Public Property passengerTid() As String
            Get
                Return passengerTidValue
            End Get
            Set(ByVal value As String)
                passengerTidValue = value
            End Set
        End Property


    End Class

    ''' <summary>
    ''' Plain property bag for a UDP message's address, header values and raw bytes; unlike the
    ''' classes above, it is not marked Serializable.
    ''' </summary>
    Public Class ClassAndroidUdpBasic

        Private ipValue As String
        Private portValue As Integer
        Private serialNoValue As UInt16
        Private cmdValue As EnumAndroidUdpCmd
        Private cuserTypeValue As EnumClientUserType
        Private deviceTypeValue As EnumAccessDeviceType
        Private tidImeiValue As String
        Private recBytesValue As Byte()

        Public Sub New()
            With Me
                .ip = ""
                ' Strings and the byte array start empty, so readers need not test for Nothing.
                .recBytes = {}
                .tidImei = ""
            End With
        End Sub

        Public Property ip() As String
            Get
                Return ipValue
            End Get
            Set(ByVal value As String)
                ipValue = value
            End Set
        End Property

        Public Property port() As Integer
            Get
                Return portValue
            End Get
            Set(ByVal value As Integer)
                portValue = value
            End Set
        End Property

        Public Property serialNo() As UInt16
            Get
                Return serialNoValue
            End Get
            Set(ByVal value As UInt16)
                serialNoValue = value
            End Set
        End Property

        Public Property cmd() As EnumAndroidUdpCmd
            Get
                Return cmdValue
            End Get
            Set(ByVal value As EnumAndroidUdpCmd)
                cmdValue = value
            End Set
        End Property

        Public Property cuserType() As EnumClientUserType
            Get
                Return cuserTypeValue
            End Get
            Set(ByVal value As EnumClientUserType)
                cuserTypeValue = value
            End Set
        End Property

        Public Property deviceType() As EnumAccessDeviceType
            Get
                Return deviceTypeValue
            End Get
            Set(ByVal value As EnumAccessDeviceType)
                deviceTypeValue = value
            End Set
        End Property

        Public Property tidImei() As String
            Get
                Return tidImeiValue
            End Get
            Set(ByVal value As String)
                tidImeiValue = value
            End Set
        End Property

        Public Property recBytes() As Byte()
            Get
                Return recBytesValue
            End Get
            Set(ByVal value As Byte())
                recBytesValue = value
            End Set
        End Property

    End Class


End Namespace

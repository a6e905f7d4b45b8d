' Forwards a set of remote report and query operations to a WCF channel and offers each one in
' several call shapes over a single pipeline. The flat-parameter overloads copy their arguments
' into a new request body, call the interface member that sends the message over MyBase.Channel,
' and return only the single result field of the response body. The Begin/End pairs do the same
' work with the IAsyncResult pattern. The ...Async methods feed private OnBegin/OnEnd helpers into
' ClientBase.InvokeAsync, which then raises a per-operation ...Completed event carrying the
' results. Each OnBegin helper must read its Object() argument array in the same order as its
' ...Async method builds it.
Option Strict On
Option Explicit On

Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Completion callback handed to InvokeAsync. ClientBase posts it through the AsyncOperation it
    ''' created when the call started, so it runs on the caller's synchronization context where one
    ''' exists. The state is an InvokeAsyncCompletedEventArgs boxed as Object that already holds the
    ''' results array, any error, the cancel flag and the caller's userState.
    ''' </summary>
    Private Sub OnQueryVehicleByTerminalidForZenriRenCompleted(ByVal state As Object)
        ' The VB-generated event backing field is Nothing while no handler is attached. Skipping
        ' the cast and the allocation then means a completed call with no listeners is silently
        ' dropped, including any error it carried.
        If (Not (Me.QueryVehicleByTerminalidForZenriRenCompletedEvent) Is Nothing) Then
            ' Option Strict On forces an explicit CType from Object, and a state of any other type
            ' would throw InvalidCastException here.
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Re-wraps the four generic values into this operation's own event-args type, so
            ' handlers subscribe to a per-operation event instead of reading ClientBase's generic
            ' args.
            RaiseEvent QueryVehicleByTerminalidForZenriRenCompleted(Me, New QueryVehicleByTerminalidForZenriRenCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The CType pins Nothing to the Object-typed userState parameter of the fuller overload. With
    ''' no state, handlers cannot tell overlapping calls of this operation apart.
    ''' </summary>
    Public Overloads Sub QueryVehicleByTerminalidForZenriRenAsync(ByVal terminalID As String, ByVal loginPwd As String)
        Me.QueryVehicleByTerminalidForZenriRenAsync(terminalID, loginPwd, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' The array order, terminalID then loginPwd, must match the order in which
    ''' OnBeginQueryVehicleByTerminalidForZenriRen reads it.
    ''' </summary>
    Public Overloads Sub QueryVehicleByTerminalidForZenriRenAsync(ByVal terminalID As String, ByVal loginPwd As String, ByVal userState As Object)
        ' The begin, end and completed delegates are created on first use and kept in fields, so
        ' repeated calls reuse the same delegate instances instead of allocating three per call.
        If (Me.onBeginQueryVehicleByTerminalidForZenriRenDelegate Is Nothing) Then
            Me.onBeginQueryVehicleByTerminalidForZenriRenDelegate = AddressOf Me.OnBeginQueryVehicleByTerminalidForZenriRen
        End If
        If (Me.onEndQueryVehicleByTerminalidForZenriRenDelegate Is Nothing) Then
            Me.onEndQueryVehicleByTerminalidForZenriRenDelegate = AddressOf Me.OnEndQueryVehicleByTerminalidForZenriRen
        End If
        If (Me.onQueryVehicleByTerminalidForZenriRenCompletedDelegate Is Nothing) Then
            Me.onQueryVehicleByTerminalidForZenriRenCompletedDelegate = AddressOf Me.OnQueryVehicleByTerminalidForZenriRenCompleted
        End If
        ' InvokeAsync calls the begin delegate with this array, calls the end delegate when the
        ' channel finishes, and then posts the completed delegate with the end delegate's Object()
        ' as Results. userState is passed through unchanged.
        MyBase.InvokeAsync(Me.onBeginQueryVehicleByTerminalidForZenriRenDelegate, New Object() {terminalID, loginPwd}, Me.onEndQueryVehicleByTerminalidForZenriRenDelegate, Me.onQueryVehicleByTerminalidForZenriRenCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-contract form that implements the interface member by handing the whole request to
    ''' the channel, which serializes it as the SOAP message. EditorBrowsable Advanced hides it from
    ''' IntelliSense by default, so callers see the flat overload first.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function CmdNormalReport(ByVal request As VoiceBoxService.MainService.CmdNormalReportRequest) As VoiceBoxService.MainService.CmdNormalReportResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdNormalReport
        Return MyBase.Channel.CmdNormalReport(request)
    End Function
    
    ''' <summary>
    ''' Flat synchronous overload, typed Object unlike the String results of the other reports. It
    ''' blocks until the service replies, and channel faults and communication exceptions reach the
    ''' caller. startTime and endTime are sent exactly as given, with no ordering or range check
    ''' here.
    ''' </summary>
    Public Overloads Function CmdNormalReport(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnGroup As String, ByVal isTidLogin As Boolean) As Object
        Dim inValue As VoiceBoxService.MainService.CmdNormalReportRequest = New VoiceBoxService.MainService.CmdNormalReportRequest()
        ' A fresh body is created for every call before its fields are set, so no values carry
        ' over from an earlier request.
        inValue.Body = New VoiceBoxService.MainService.CmdNormalReportRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.vsnGroup = vsnGroup
        inValue.Body.isTidLogin = isTidLogin
        ' Casting Me to the interface binds to the Implements member above that takes the whole
        ' request, rather than resolving back to one of the flat overloads.
        Dim retVal As VoiceBoxService.MainService.CmdNormalReportResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdNormalReport(inValue)
        ' Body is read without a check, so a response without a body would raise
        ' NullReferenceException here instead of returning Nothing.
        Return retVal.Body.CmdNormalReportResult
    End Function
    
    ''' <summary>
    ''' Starts the message-contract call on the channel. callback and asyncState go straight through
    ''' and come back on the returned IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function BeginCmdNormalReport(ByVal request As VoiceBoxService.MainService.CmdNormalReportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdNormalReport
        Return MyBase.Channel.BeginCmdNormalReport(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat Begin overload. It packs the arguments exactly as the synchronous form does and then
    ''' starts the call, and the returned IAsyncResult must later be passed to EndCmdNormalReport to
    ''' get the result or the exception.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function BeginCmdNormalReport(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnGroup As String, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdNormalReportRequest = New VoiceBoxService.MainService.CmdNormalReportRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdNormalReportRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.vsnGroup = vsnGroup
        inValue.Body.isTidLogin = isTidLogin
        ' The interface cast reaches the message-contract Begin above, which hands the request to
        ' the channel.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdNormalReport(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The interface's End member gets a distinct name because the flat EndCmdNormalReport below
    ''' takes the same single IAsyncResult parameter and differs only in return type, which VB
    ''' cannot overload on.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndCmdNormalReport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdNormalReportResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdNormalReport
        Return MyBase.Channel.EndCmdNormalReport(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdNormalReport(ByVal result As System.IAsyncResult) As Object
        ' The interface cast reaches the renamed implementation above. Calling EndCmdNormalReport
        ' on Me would bind to this same method and recurse without end.
        Dim retVal As VoiceBoxService.MainService.CmdNormalReportResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdNormalReport(result)
        Return retVal.Body.CmdNormalReportResult
    End Function
    
    ''' <summary>
    ''' Begin delegate for InvokeAsync, which unpacks the array built in CmdNormalReportAsync by
    ''' position. For centersn 7, startTime 100, endTime 200, vsnGroup "a" and isTidLogin True the
    ''' array is {7, 100UL, 200UL, "a", True}, so index 0 yields 7 and index 4 yields True.
    ''' </summary>
    Private Function OnBeginCmdNormalReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Reordering that array without changing these indices would feed values into the wrong
        ' parameters or make these conversions throw.
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim startTime As ULong = CType(inValues(1),ULong)
        Dim endTime As ULong = CType(inValues(2),ULong)
        Dim vsnGroup As String = CType(inValues(3),String)
        Dim isTidLogin As Boolean = CType(inValues(4),Boolean)
        ' Delegates to the flat Begin overload, so the asynchronous path builds its request by the
        ' same code as direct Begin callers.
        Return Me.BeginCmdNormalReport(centersn, startTime, endTime, vsnGroup, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End delegate. It wraps the single result in a one-element array because InvokeAsync expects
    ''' Object() and passes that array on as e.Results of the completed event.
    ''' </summary>
    Private Function OnEndCmdNormalReport(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As Object = Me.EndCmdNormalReport(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback for CmdNormalReport. It follows the same steps as the callback for
    ''' QueryVehicleByTerminalidForZenriRen: it checks for a handler, casts the state and raises the
    ''' event.
    ''' </summary>
    Private Sub OnCmdNormalReportCompleted(ByVal state As Object)
        If (Not (Me.CmdNormalReportCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdNormalReportCompleted(Me, New CmdNormalReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards with a Nothing userState to the fuller overload.
    ''' </summary>
    Public Overloads Sub CmdNormalReportAsync(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnGroup As String, ByVal isTidLogin As Boolean)
        Me.CmdNormalReportAsync(centersn, startTime, endTime, vsnGroup, isTidLogin, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Returns at once, and the outcome arrives only through the CmdNormalReportCompleted event. If
    ''' no handler is attached when the call completes, the result is discarded.
    ''' </summary>
    Public Overloads Sub CmdNormalReportAsync(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnGroup As String, ByVal isTidLogin As Boolean, ByVal userState As Object)
        If (Me.onBeginCmdNormalReportDelegate Is Nothing) Then
            Me.onBeginCmdNormalReportDelegate = AddressOf Me.OnBeginCmdNormalReport
        End If
        If (Me.onEndCmdNormalReportDelegate Is Nothing) Then
            Me.onEndCmdNormalReportDelegate = AddressOf Me.OnEndCmdNormalReport
        End If
        If (Me.onCmdNormalReportCompletedDelegate Is Nothing) Then
            Me.onCmdNormalReportCompletedDelegate = AddressOf Me.OnCmdNormalReportCompleted
        End If
        ' The element order here is the contract with OnBeginCmdNormalReport, which reads indices
        ' 0 through 4.
        MyBase.InvokeAsync(Me.onBeginCmdNormalReportDelegate, New Object() {centersn, startTime, endTime, vsnGroup, isTidLogin}, Me.onEndCmdNormalReportDelegate, Me.onCmdNormalReportCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-contract forwarder for the distance report, hidden from IntelliSense like the other
    ''' request-level members.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function CmdVehicleDistanceReport(ByVal request As VoiceBoxService.MainService.CmdVehicleDistanceReportRequest) As VoiceBoxService.MainService.CmdVehicleDistanceReportResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdVehicleDistanceReport
        Return MyBase.Channel.CmdVehicleDistanceReport(request)
    End Function
    
    ''' <summary>
    ''' Same flow as the flat CmdNormalReport with the same five inputs, but the result field is
    ''' typed String and is returned as it is.
    ''' </summary>
    Public Overloads Function CmdVehicleDistanceReport(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnGroup As String, ByVal isTidLogin As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.CmdVehicleDistanceReportRequest = New VoiceBoxService.MainService.CmdVehicleDistanceReportRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdVehicleDistanceReportRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.vsnGroup = vsnGroup
        inValue.Body.isTidLogin = isTidLogin
        ' The interface cast selects the request-level implementation above rather than this flat
        ' overload.
        Dim retVal As VoiceBoxService.MainService.CmdVehicleDistanceReportResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdVehicleDistanceReport(inValue)
        Return retVal.Body.CmdVehicleDistanceReportResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function BeginCmdVehicleDistanceReport(ByVal request As VoiceBoxService.MainService.CmdVehicleDistanceReportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdVehicleDistanceReport
        Return MyBase.Channel.BeginCmdVehicleDistanceReport(request, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function BeginCmdVehicleDistanceReport(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnGroup As String, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdVehicleDistanceReportRequest = New VoiceBoxService.MainService.CmdVehicleDistanceReportRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdVehicleDistanceReportRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.vsnGroup = vsnGroup
        inValue.Body.isTidLogin = isTidLogin
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdVehicleDistanceReport(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed for the same reason as the CmdNormalReport End: the flat EndCmdVehicleDistanceReport
    ''' below shares its parameter list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndCmdVehicleDistanceReport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdVehicleDistanceReportResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdVehicleDistanceReport
        Return MyBase.Channel.EndCmdVehicleDistanceReport(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdVehicleDistanceReport(ByVal result As System.IAsyncResult) As String
        ' Going through the interface avoids binding back to this method, which would recurse.
        Dim retVal As VoiceBoxService.MainService.CmdVehicleDistanceReportResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdVehicleDistanceReport(result)
        Return retVal.Body.CmdVehicleDistanceReportResult
    End Function
    
    ''' <summary>
    ''' Reads the five positions written by CmdVehicleDistanceReportAsync, in the same layout as the
    ''' CmdNormalReport array: centersn, startTime, endTime, vsnGroup, isTidLogin.
    ''' </summary>
    Private Function OnBeginCmdVehicleDistanceReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim startTime As ULong = CType(inValues(1),ULong)
        Dim endTime As ULong = CType(inValues(2),ULong)
        Dim vsnGroup As String = CType(inValues(3),String)
        Dim isTidLogin As Boolean = CType(inValues(4),Boolean)
        Return Me.BeginCmdVehicleDistanceReport(centersn, startTime, endTime, vsnGroup, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Boxes the String result into the one-element array that becomes e.Results for the completed
    ''' event.
    ''' </summary>
    Private Function OnEndCmdVehicleDistanceReport(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdVehicleDistanceReport(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises CmdVehicleDistanceReportCompleted only when a handler is attached, with the same cast
    ''' and re-wrap as the other completion callbacks.
    ''' </summary>
    Private Sub OnCmdVehicleDistanceReportCompleted(ByVal state As Object)
        If (Not (Me.CmdVehicleDistanceReportCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdVehicleDistanceReportCompleted(Me, New CmdVehicleDistanceReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards with a Nothing userState to the fuller overload.
    ''' </summary>
    Public Overloads Sub CmdVehicleDistanceReportAsync(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnGroup As String, ByVal isTidLogin As Boolean)
        Me.CmdVehicleDistanceReportAsync(centersn, startTime, endTime, vsnGroup, isTidLogin, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Lazily caches the three delegates and then starts the call. The result is delivered only
    ''' through CmdVehicleDistanceReportCompleted.
    ''' </summary>
    Public Overloads Sub CmdVehicleDistanceReportAsync(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnGroup As String, ByVal isTidLogin As Boolean, ByVal userState As Object)
        If (Me.onBeginCmdVehicleDistanceReportDelegate Is Nothing) Then
            Me.onBeginCmdVehicleDistanceReportDelegate = AddressOf Me.OnBeginCmdVehicleDistanceReport
        End If
        If (Me.onEndCmdVehicleDistanceReportDelegate Is Nothing) Then
            Me.onEndCmdVehicleDistanceReportDelegate = AddressOf Me.OnEndCmdVehicleDistanceReport
        End If
        If (Me.onCmdVehicleDistanceReportCompletedDelegate Is Nothing) Then
            Me.onCmdVehicleDistanceReportCompletedDelegate = AddressOf Me.OnCmdVehicleDistanceReportCompleted
        End If
        ' The argument order must match the indices in OnBeginCmdVehicleDistanceReport.
        MyBase.InvokeAsync(Me.onBeginCmdVehicleDistanceReportDelegate, New Object() {centersn, startTime, endTime, vsnGroup, isTidLogin}, Me.onEndCmdVehicleDistanceReportDelegate, Me.onCmdVehicleDistanceReportCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-contract forwarder for the extended oil report.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function CmdOilReportExtend(ByVal request As VoiceBoxService.MainService.CmdOilReportExtendRequest) As VoiceBoxService.MainService.CmdOilReportExtendResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdOilReportExtend
        Return MyBase.Channel.CmdOilReportExtend(request)
    End Function
    
    ''' <summary>
    ''' Eight inputs. Besides centersn, the time range, the vsnStrList string and isTidLogin, it
    ''' carries filterPercent, isNeedFilter and viewMode, all copied into the body unchanged with no
    ''' validation here.
    ''' </summary>
    Public Overloads Function CmdOilReportExtend(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnStrList As String, ByVal isTidLogin As Boolean, ByVal filterPercent As Double, ByVal isNeedFilter As Boolean, ByVal viewMode As Integer) As String
        Dim inValue As VoiceBoxService.MainService.CmdOilReportExtendRequest = New VoiceBoxService.MainService.CmdOilReportExtendRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdOilReportExtendRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.vsnStrList = vsnStrList
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.filterPercent = filterPercent
        inValue.Body.isNeedFilter = isNeedFilter
        inValue.Body.viewMode = viewMode
        ' The interface cast selects the request-level implementation above.
        Dim retVal As VoiceBoxService.MainService.CmdOilReportExtendResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdOilReportExtend(inValue)
        Return retVal.Body.CmdOilReportExtendResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function BeginCmdOilReportExtend(ByVal request As VoiceBoxService.MainService.CmdOilReportExtendRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdOilReportExtend
        Return MyBase.Channel.BeginCmdOilReportExtend(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat Begin with the same eight inputs plus callback and asyncState, which pass straight
    ''' through to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function BeginCmdOilReportExtend(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnStrList As String, ByVal isTidLogin As Boolean, ByVal filterPercent As Double, ByVal isNeedFilter As Boolean, ByVal viewMode As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdOilReportExtendRequest = New VoiceBoxService.MainService.CmdOilReportExtendRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdOilReportExtendRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.vsnStrList = vsnStrList
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.filterPercent = filterPercent
        inValue.Body.isNeedFilter = isNeedFilter
        inValue.Body.viewMode = viewMode
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdOilReportExtend(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed so that it does not clash with the flat EndCmdOilReportExtend, which has the same
    ''' parameter list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndCmdOilReportExtend(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdOilReportExtendResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdOilReportExtend
        Return MyBase.Channel.EndCmdOilReportExtend(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdOilReportExtend(ByVal result As System.IAsyncResult) As String
        ' Going through the interface avoids recursion into this method.
        Dim retVal As VoiceBoxService.MainService.CmdOilReportExtendResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdOilReportExtend(result)
        Return retVal.Body.CmdOilReportExtendResult
    End Function
    
    ''' <summary>
    ''' Reads eight positions. For an array {centersn, startTime, endTime, vsnStrList, isTidLogin,
    ''' 0.5, False, 2}, filterPercent is 0.5 from index 5, isNeedFilter is False from index 6 and
    ''' viewMode is 2 from index 7.
    ''' </summary>
    Private Function OnBeginCmdOilReportExtend(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim startTime As ULong = CType(inValues(1),ULong)
        Dim endTime As ULong = CType(inValues(2),ULong)
        Dim vsnStrList As String = CType(inValues(3),String)
        Dim isTidLogin As Boolean = CType(inValues(4),Boolean)
        ' Index 5 must hold the Double, and indices 6 and 7 the flag and the view mode, in the
        ' order CmdOilReportExtendAsync writes them.
        Dim filterPercent As Double = CType(inValues(5),Double)
        Dim isNeedFilter As Boolean = CType(inValues(6),Boolean)
        Dim viewMode As Integer = CType(inValues(7),Integer)
        Return Me.BeginCmdOilReportExtend(centersn, startTime, endTime, vsnStrList, isTidLogin, filterPercent, isNeedFilter, viewMode, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the String result for InvokeAsync, which passes it on as e.Results.
    ''' </summary>
    Private Function OnEndCmdOilReportExtend(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdOilReportExtend(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises CmdOilReportExtendCompleted only if a handler is attached when the call finishes.
    ''' </summary>
    Private Sub OnCmdOilReportExtendCompleted(ByVal state As Object)
        If (Not (Me.CmdOilReportExtendCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdOilReportExtendCompleted(Me, New CmdOilReportExtendCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards with a Nothing userState to the fuller overload.
    ''' </summary>
    Public Overloads Sub CmdOilReportExtendAsync(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnStrList As String, ByVal isTidLogin As Boolean, ByVal filterPercent As Double, ByVal isNeedFilter As Boolean, ByVal viewMode As Integer)
        Me.CmdOilReportExtendAsync(centersn, startTime, endTime, vsnStrList, isTidLogin, filterPercent, isNeedFilter, viewMode, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Starts the eight-argument call through InvokeAsync after caching its delegates. The result
    ''' comes back only through CmdOilReportExtendCompleted.
    ''' </summary>
    Public Overloads Sub CmdOilReportExtendAsync(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnStrList As String, ByVal isTidLogin As Boolean, ByVal filterPercent As Double, ByVal isNeedFilter As Boolean, ByVal viewMode As Integer, ByVal userState As Object)
        If (Me.onBeginCmdOilReportExtendDelegate Is Nothing) Then
            Me.onBeginCmdOilReportExtendDelegate = AddressOf Me.OnBeginCmdOilReportExtend
        End If
        If (Me.onEndCmdOilReportExtendDelegate Is Nothing) Then
            Me.onEndCmdOilReportExtendDelegate = AddressOf Me.OnEndCmdOilReportExtend
        End If
        If (Me.onCmdOilReportExtendCompletedDelegate Is Nothing) Then
            Me.onCmdOilReportExtendCompletedDelegate = AddressOf Me.OnCmdOilReportExtendCompleted
        End If
        ' The array order must line up with indices 0 to 7 in OnBeginCmdOilReportExtend.
        MyBase.InvokeAsync(Me.onBeginCmdOilReportExtendDelegate, New Object() {centersn, startTime, endTime, vsnStrList, isTidLogin, filterPercent, isNeedFilter, viewMode}, Me.onEndCmdOilReportExtendDelegate, Me.onCmdOilReportExtendCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-contract forwarder for the oil variant of the extended report.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function CmdOilReportExtendOil(ByVal request As VoiceBoxService.MainService.CmdOilReportExtendOilRequest) As VoiceBoxService.MainService.CmdOilReportExtendOilResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdOilReportExtendOil
        Return MyBase.Channel.CmdOilReportExtendOil(request)
    End Function
    
    ''' <summary>
    ''' Six inputs: the CmdOilReportExtend set without isNeedFilter and viewMode. The two operations
    ''' therefore build arrays of different lengths and cannot share begin helpers.
    ''' </summary>
    Public Overloads Function CmdOilReportExtendOil(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnStrList As String, ByVal isTidLogin As Boolean, ByVal filterPercent As Double) As String
        Dim inValue As VoiceBoxService.MainService.CmdOilReportExtendOilRequest = New VoiceBoxService.MainService.CmdOilReportExtendOilRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdOilReportExtendOilRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.vsnStrList = vsnStrList
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.filterPercent = filterPercent
        ' The interface cast selects the request-level implementation above.
        Dim retVal As VoiceBoxService.MainService.CmdOilReportExtendOilResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdOilReportExtendOil(inValue)
        ' Returns only the String result field of the response body.
        Return retVal.Body.CmdOilReportExtendOilResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function BeginCmdOilReportExtendOil(ByVal request As VoiceBoxService.MainService.CmdOilReportExtendOilRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdOilReportExtendOil
        Return MyBase.Channel.BeginCmdOilReportExtendOil(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat Begin for the six-argument operation, building its request like the synchronous
    ''' overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function BeginCmdOilReportExtendOil(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnStrList As String, ByVal isTidLogin As Boolean, ByVal filterPercent As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdOilReportExtendOilRequest = New VoiceBoxService.MainService.CmdOilReportExtendOilRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdOilReportExtendOilRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.vsnStrList = vsnStrList
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.filterPercent = filterPercent
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdOilReportExtendOil(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed so that it does not clash with the flat EndCmdOilReportExtendOil below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndCmdOilReportExtendOil(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdOilReportExtendOilResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdOilReportExtendOil
        Return MyBase.Channel.EndCmdOilReportExtendOil(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdOilReportExtendOil(ByVal result As System.IAsyncResult) As String
        ' Going through the interface avoids recursion into this method.
        Dim retVal As VoiceBoxService.MainService.CmdOilReportExtendOilResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdOilReportExtendOil(result)
        Return retVal.Body.CmdOilReportExtendOilResult
    End Function
    
    ''' <summary>
    ''' Reads six positions. filterPercent is at index 5, the last slot, because this array has no
    ''' isNeedFilter or viewMode entries.
    ''' </summary>
    Private Function OnBeginCmdOilReportExtendOil(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim startTime As ULong = CType(inValues(1),ULong)
        Dim endTime As ULong = CType(inValues(2),ULong)
        Dim vsnStrList As String = CType(inValues(3),String)
        Dim isTidLogin As Boolean = CType(inValues(4),Boolean)
        Dim filterPercent As Double = CType(inValues(5),Double)
        Return Me.BeginCmdOilReportExtendOil(centersn, startTime, endTime, vsnStrList, isTidLogin, filterPercent, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the String result in the one-element array that InvokeAsync passes on as e.Results.
    ''' </summary>
    Private Function OnEndCmdOilReportExtendOil(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdOilReportExtendOil(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises CmdOilReportExtendOilCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnCmdOilReportExtendOilCompleted(ByVal state As Object)
        If (Not (Me.CmdOilReportExtendOilCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdOilReportExtendOilCompleted(Me, New CmdOilReportExtendOilCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards with a Nothing userState to the fuller overload.
    ''' </summary>
    Public Overloads Sub CmdOilReportExtendOilAsync(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnStrList As String, ByVal isTidLogin As Boolean, ByVal filterPercent As Double)
        Me.CmdOilReportExtendOilAsync(centersn, startTime, endTime, vsnStrList, isTidLogin, filterPercent, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Caches the three delegates on first use and starts the call. The result is delivered through
    ''' CmdOilReportExtendOilCompleted.
    ''' </summary>
    Public Overloads Sub CmdOilReportExtendOilAsync(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnStrList As String, ByVal isTidLogin As Boolean, ByVal filterPercent As Double, ByVal userState As Object)
        If (Me.onBeginCmdOilReportExtendOilDelegate Is Nothing) Then
            Me.onBeginCmdOilReportExtendOilDelegate = AddressOf Me.OnBeginCmdOilReportExtendOil
        End If
        If (Me.onEndCmdOilReportExtendOilDelegate Is Nothing) Then
            Me.onEndCmdOilReportExtendOilDelegate = AddressOf Me.OnEndCmdOilReportExtendOil
        End If
        If (Me.onCmdOilReportExtendOilCompletedDelegate Is Nothing) Then
            Me.onCmdOilReportExtendOilCompletedDelegate = AddressOf Me.OnCmdOilReportExtendOilCompleted
        End If
        ' The array order must match indices 0 to 5 in OnBeginCmdOilReportExtendOil.
        MyBase.InvokeAsync(Me.onBeginCmdOilReportExtendOilDelegate, New Object() {centersn, startTime, endTime, vsnStrList, isTidLogin, filterPercent}, Me.onEndCmdOilReportExtendOilDelegate, Me.onCmdOilReportExtendOilCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-contract forwarder for the daily report, passing the request to the channel as it
    ''' is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function CmdDailyReport(ByVal request As VoiceBoxService.MainService.CmdDailyReportRequest) As VoiceBoxService.MainService.CmdDailyReportResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdDailyReport
        Return MyBase.Channel.CmdDailyReport(request)
    End Function
    
    ''' <summary>
    ''' Flat daily report with five inputs. Its list argument is the vsnStrList field of the body,
    ''' and the String result field is returned as it is.
    ''' </summary>
    Public Overloads Function CmdDailyReport(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnStrList As String, ByVal isTidLogin As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.CmdDailyReportRequest = New VoiceBoxService.MainService.CmdDailyReportRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdDailyReportRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.vsnStrList = vsnStrList
        inValue.Body.isTidLogin = isTidLogin
        ' The interface cast selects the request-level implementation above, which performs the
        ' blocking channel call.
        Dim retVal As VoiceBoxService.MainService.CmdDailyReportResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdDailyReport(inValue)
        Return retVal.Body.CmdDailyReportResult
    End Function
    
    ''' <summary>
    ''' Starts the request-level daily report asynchronously. The returned IAsyncResult must be
    ''' completed through the matching End call on the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function BeginCmdDailyReport(ByVal request As VoiceBoxService.MainService.CmdDailyReportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdDailyReport
        Return MyBase.Channel.BeginCmdDailyReport(request, callback, asyncState)
    End Function
    
End Class

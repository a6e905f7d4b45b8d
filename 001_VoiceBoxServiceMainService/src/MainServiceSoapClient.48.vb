' Acts as a WCF client proxy for the MainServiceSoap contract, covering five operations that each
' yield one String. Every operation comes in three styles: a blocking call, a Begin/End pair built
' on IAsyncResult, and an event-based Async call that reports through a Completed event.
' Plain-argument overloads wrap their values in a request Body, go through the interface members
' that forward to MyBase.Channel, and unwrap the reply Body to its result string. The Async path
' hands cached delegates to ClientBase.InvokeAsync, which chains the private OnBegin, OnEnd and
' OnCompleted methods, so each argument array's order must match the indices OnBegin reads.
Option Strict On
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Blocking call that builds the wrapped request from the three arguments, sends it and waits
    ''' for the reply on the calling thread. A service fault or a communication failure surfaces as
    ''' an exception from the channel rather than as a return value.
    ''' </summary>
    Public Function GetVehicleListByGroupIDCentersn(ByVal centersn As Integer, ByVal groupId As Integer, ByVal isTidLogin As Boolean) As String
        Dim inValue As GetVehicleListByGroupIDCentersnRequest = New GetVehicleListByGroupIDCentersnRequest()
        inValue.Body = New GetVehicleListByGroupIDCentersnRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.groupId = groupId
        inValue.Body.isTidLogin = isTidLogin
        ' Casting Me to the contract interface selects the overload that takes the wrapped
        ' request. The call therefore goes through the interface implementation and on to the
        ' channel instead of recursing into this method.
        Dim retVal As GetVehicleListByGroupIDCentersnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetVehicleListByGroupIDCentersn(inValue)
        ' Only the single result string is kept; the rest of the response wrapper is dropped. If
        ' the deserialized Body were Nothing, reading the result here raises
        ' NullReferenceException.
        Return retVal.Body.GetVehicleListByGroupIDCentersnResult
    End Function
    
    ''' <summary>
    ''' Implements the contract's Begin member and forwards the already wrapped request unchanged to
    ''' the channel. It can share its name with the convenience overload below because the parameter
    ''' lists differ. EditorBrowsable Advanced hides it from IntelliSense under default settings.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetVehicleListByGroupIDCentersn(ByVal request As VoiceBoxService.MainService.GetVehicleListByGroupIDCentersnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetVehicleListByGroupIDCentersn
        Return MyBase.Channel.BeginGetVehicleListByGroupIDCentersn(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts the call without blocking and returns at once. The callback fires when the reply or a
    ''' failure arrives, and asyncState is handed back on the IAsyncResult. The caller must later
    ''' pass that IAsyncResult to EndGetVehicleListByGroupIDCentersn to get the string or the
    ''' exception.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetVehicleListByGroupIDCentersn(ByVal centersn As Integer, ByVal groupId As Integer, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As GetVehicleListByGroupIDCentersnRequest = New GetVehicleListByGroupIDCentersnRequest()
        inValue.Body = New GetVehicleListByGroupIDCentersnRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.groupId = groupId
        inValue.Body.isTidLogin = isTidLogin
        ' Routed through the interface so that the request-based Begin makes the channel call. The
        ' returned IAsyncResult comes from the channel and is only meaningful to this operation's
        ' End.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetVehicleListByGroupIDCentersn(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The interface End returns the response wrapper while the public End returns a String. Visual
    ''' Basic does not allow overloads that differ only in return type, so the interface member gets
    ''' this prefixed name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetVehicleListByGroupIDCentersn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetVehicleListByGroupIDCentersnResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetVehicleListByGroupIDCentersn
        Return MyBase.Channel.EndGetVehicleListByGroupIDCentersn(result)
    End Function
    
    ''' <summary>
    ''' Completes a call started by either Begin overload, blocking if the reply has not arrived
    ''' yet, and rethrows any failure from the call. The result is the same string the blocking
    ''' method would have returned.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetVehicleListByGroupIDCentersn(ByVal result As System.IAsyncResult) As String
        Dim retVal As GetVehicleListByGroupIDCentersnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetVehicleListByGroupIDCentersn(result)
        Return retVal.Body.GetVehicleListByGroupIDCentersnResult
    End Function
    
    ''' <summary>
    ''' ClientBase.InvokeAsync calls this with the array built in
    ''' GetVehicleListByGroupIDCentersnAsync. Index 0 is centersn, 1 is groupId and 2 is isTidLogin,
    ''' and the casts rely on that exact order.
    ''' </summary>
    Private Function OnBeginGetVehicleListByGroupIDCentersn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim groupId As Integer = CType(inValues(1),Integer)
        Dim isTidLogin As Boolean = CType(inValues(2),Boolean)
        Return Me.BeginGetVehicleListByGroupIDCentersn(centersn, groupId, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the single result string as element 0 of an Object array, which InvokeAsync passes on
    ''' as the Results of the completion arguments.
    ''' </summary>
    Private Function OnEndGetVehicleListByGroupIDCentersn(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetVehicleListByGroupIDCentersn(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Runs after the call finishes. InvokeAsync posts it to the SynchronizationContext captured
    ''' when the Async method was called, so handlers in a UI app run on the UI thread. state
    ''' carries the results, any error, the cancelled flag and userState.
    ''' </summary>
    Private Sub OnGetVehicleListByGroupIDCentersnCompleted(ByVal state As Object)
        ' The hidden event field is Nothing while no handler is attached; in that case no event
        ' args are built and the outcome is discarded.
        If (Not (Me.GetVehicleListByGroupIDCentersnCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Failures are not thrown here. e.Error is copied into the event args, so a handler
            ' must check Error before reading the result.
            RaiseEvent GetVehicleListByGroupIDCentersnCompleted(Me, New GetVehicleListByGroupIDCentersnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shortcut that passes Nothing as userState, which leaves handlers unable to tell overlapping
    ''' calls of this operation apart.
    ''' </summary>
    Public Overloads Sub GetVehicleListByGroupIDCentersnAsync(ByVal centersn As Integer, ByVal groupId As Integer, ByVal isTidLogin As Boolean)
        Me.GetVehicleListByGroupIDCentersnAsync(centersn, groupId, isTidLogin, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based entry point that returns immediately and reports only through
    ''' GetVehicleListByGroupIDCentersnCompleted, with userState echoed back in the event args.
    ''' </summary>
    Public Overloads Sub GetVehicleListByGroupIDCentersnAsync(ByVal centersn As Integer, ByVal groupId As Integer, ByVal isTidLogin As Boolean, ByVal userState As Object)
        ' Each delegate is created on the first Async call and cached in its field, so later calls
        ' reuse the same three delegates instead of allocating new ones.
        If (Me.onBeginGetVehicleListByGroupIDCentersnDelegate Is Nothing) Then
            Me.onBeginGetVehicleListByGroupIDCentersnDelegate = AddressOf Me.OnBeginGetVehicleListByGroupIDCentersn
        End If
        If (Me.onEndGetVehicleListByGroupIDCentersnDelegate Is Nothing) Then
            Me.onEndGetVehicleListByGroupIDCentersnDelegate = AddressOf Me.OnEndGetVehicleListByGroupIDCentersn
        End If
        If (Me.onGetVehicleListByGroupIDCentersnCompletedDelegate Is Nothing) Then
            Me.onGetVehicleListByGroupIDCentersnCompletedDelegate = AddressOf Me.OnGetVehicleListByGroupIDCentersnCompleted
        End If
        ' InvokeAsync calls the begin delegate with the argument array, then the end delegate when
        ' the reply arrives, then posts the completed delegate. The array order {centersn,
        ' groupId, isTidLogin} must match the indices read in
        ' OnBeginGetVehicleListByGroupIDCentersn.
        MyBase.InvokeAsync(Me.onBeginGetVehicleListByGroupIDCentersnDelegate, New Object() {centersn, groupId, isTidLogin}, Me.onEndGetVehicleListByGroupIDCentersnDelegate, Me.onGetVehicleListByGroupIDCentersnCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Contract member for callers that build the request wrapper themselves; it forwards straight
    ''' to the channel and returns the full response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetVehicleListByCentersn(ByVal request As VoiceBoxService.MainService.GetVehicleListByCentersnRequest) As VoiceBoxService.MainService.GetVehicleListByCentersnResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetVehicleListByCentersn
        Return MyBase.Channel.GetVehicleListByCentersn(request)
    End Function
    
    ''' <summary>
    ''' Same shape as the group-based lookup, but the third argument is serviceType instead of
    ''' groupId, and isTidLogin moves to second position. Calls copied from that method need
    ''' reordering.
    ''' </summary>
    Public Function GetVehicleListByCentersn(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal serviceType As Integer) As String
        Dim inValue As GetVehicleListByCentersnRequest = New GetVehicleListByCentersnRequest()
        inValue.Body = New GetVehicleListByCentersnRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.serviceType = serviceType
        Dim retVal As GetVehicleListByCentersnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetVehicleListByCentersn(inValue)
        Return retVal.Body.GetVehicleListByCentersnResult
    End Function
    
    ''' <summary>
    ''' Contract Begin member for this operation, passing the wrapped request to the channel
    ''' untouched.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetVehicleListByCentersn(ByVal request As VoiceBoxService.MainService.GetVehicleListByCentersnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetVehicleListByCentersn
        Return MyBase.Channel.BeginGetVehicleListByCentersn(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the request body with the same fields as the blocking overload and starts the call.
    ''' Pair the returned IAsyncResult with EndGetVehicleListByCentersn.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetVehicleListByCentersn(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal serviceType As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As GetVehicleListByCentersnRequest = New GetVehicleListByCentersnRequest()
        inValue.Body = New GetVehicleListByCentersnRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.serviceType = serviceType
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetVehicleListByCentersn(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed for the same reason as the other End implementations: the public End with this
    ''' parameter list returns a String instead of the response wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetVehicleListByCentersn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetVehicleListByCentersnResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetVehicleListByCentersn
        Return MyBase.Channel.EndGetVehicleListByCentersn(result)
    End Function
    
    ''' <summary>
    ''' Unwraps the result string; a failed call is rethrown at this point.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetVehicleListByCentersn(ByVal result As System.IAsyncResult) As String
        Dim retVal As GetVehicleListByCentersnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetVehicleListByCentersn(result)
        Return retVal.Body.GetVehicleListByCentersnResult
    End Function
    
    ''' <summary>
    ''' Indices follow GetVehicleListByCentersnAsync: 0 is centersn, 1 is isTidLogin and 2 is
    ''' serviceType. A swapped array would not fail. CType turns a boxed Integer 3 into Boolean True
    ''' and a boxed True into Integer -1, so the call would silently go out with wrong values.
    ''' </summary>
    Private Function OnBeginGetVehicleListByCentersn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim isTidLogin As Boolean = CType(inValues(1),Boolean)
        Dim serviceType As Integer = CType(inValues(2),Integer)
        Return Me.BeginGetVehicleListByCentersn(centersn, isTidLogin, serviceType, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packs the result string into the one-element Results array for the completion callback.
    ''' </summary>
    Private Function OnEndGetVehicleListByCentersn(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetVehicleListByCentersn(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Posted back after completion. It builds the typed event args from the
    ''' InvokeAsyncCompletedEventArgs in state only when a handler is attached.
    ''' </summary>
    Private Sub OnGetVehicleListByCentersnCompleted(ByVal state As Object)
        If (Not (Me.GetVehicleListByCentersnCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetVehicleListByCentersnCompleted(Me, New GetVehicleListByCentersnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without userState; Nothing is passed on as the state object.
    ''' </summary>
    Public Overloads Sub GetVehicleListByCentersnAsync(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal serviceType As Integer)
        Me.GetVehicleListByCentersnAsync(centersn, isTidLogin, serviceType, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns at once; the string or the error is delivered only through
    ''' GetVehicleListByCentersnCompleted.
    ''' </summary>
    Public Overloads Sub GetVehicleListByCentersnAsync(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal serviceType As Integer, ByVal userState As Object)
        If (Me.onBeginGetVehicleListByCentersnDelegate Is Nothing) Then
            Me.onBeginGetVehicleListByCentersnDelegate = AddressOf Me.OnBeginGetVehicleListByCentersn
        End If
        If (Me.onEndGetVehicleListByCentersnDelegate Is Nothing) Then
            Me.onEndGetVehicleListByCentersnDelegate = AddressOf Me.OnEndGetVehicleListByCentersn
        End If
        If (Me.onGetVehicleListByCentersnCompletedDelegate Is Nothing) Then
            Me.onGetVehicleListByCentersnCompletedDelegate = AddressOf Me.OnGetVehicleListByCentersnCompleted
        End If
        ' The argument array order here defines the indices OnBeginGetVehicleListByCentersn reads,
        ' so the two must change together.
        MyBase.InvokeAsync(Me.onBeginGetVehicleListByCentersnDelegate, New Object() {centersn, isTidLogin, serviceType}, Me.onEndGetVehicleListByCentersnDelegate, Me.onGetVehicleListByCentersnCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Contract member taking the wrapped request; it forwards to the channel and returns the full
    ''' response wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetVehicleInfoByTid(ByVal request As VoiceBoxService.MainService.GetVehicleInfoByTidRequest) As VoiceBoxService.MainService.GetVehicleInfoByTidResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetVehicleInfoByTid
        Return MyBase.Channel.GetVehicleInfoByTid(request)
    End Function
    
    ''' <summary>
    ''' Blocking lookup keyed by centersn and tid. Unlike the list calls it has no Boolean flag, so
    ''' its request body holds just these two values.
    ''' </summary>
    Public Function GetVehicleInfoByTid(ByVal centersn As Integer, ByVal tid As String) As String
        Dim inValue As GetVehicleInfoByTidRequest = New GetVehicleInfoByTidRequest()
        inValue.Body = New GetVehicleInfoByTidRequestBody()
        inValue.Body.centersn = centersn
        ' tid goes into the body as given; a Nothing value is passed on to the serializer without
        ' a check here.
        inValue.Body.tid = tid
        Dim retVal As GetVehicleInfoByTidResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetVehicleInfoByTid(inValue)
        Return retVal.Body.GetVehicleInfoByTidResult
    End Function
    
    ''' <summary>
    ''' Contract Begin member that forwards the wrapped request to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetVehicleInfoByTid(ByVal request As VoiceBoxService.MainService.GetVehicleInfoByTidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetVehicleInfoByTid
        Return MyBase.Channel.BeginGetVehicleInfoByTid(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of the tid lookup; the IAsyncResult must be completed with
    ''' EndGetVehicleInfoByTid.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetVehicleInfoByTid(ByVal centersn As Integer, ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As GetVehicleInfoByTidRequest = New GetVehicleInfoByTidRequest()
        inValue.Body = New GetVehicleInfoByTidRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.tid = tid
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetVehicleInfoByTid(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed interface End, so that the String-returning End below can use the plain name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetVehicleInfoByTid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetVehicleInfoByTidResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetVehicleInfoByTid
        Return MyBase.Channel.EndGetVehicleInfoByTid(result)
    End Function
    
    ''' <summary>
    ''' Blocks until the reply is in if needed, rethrows any failure, and returns the result string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetVehicleInfoByTid(ByVal result As System.IAsyncResult) As String
        Dim retVal As GetVehicleInfoByTidResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetVehicleInfoByTid(result)
        Return retVal.Body.GetVehicleInfoByTidResult
    End Function
    
    ''' <summary>
    ''' Reads the two values in the order GetVehicleInfoByTidAsync puts them: centersn at 0 and tid
    ''' at 1. If the two were swapped, CType would try to parse tid as an Integer, which throws
    ''' InvalidCastException for non-numeric text.
    ''' </summary>
    Private Function OnBeginGetVehicleInfoByTid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim tid As String = CType(inValues(1),String)
        Return Me.BeginGetVehicleInfoByTid(centersn, tid, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the result string as the sole Results element.
    ''' </summary>
    Private Function OnEndGetVehicleInfoByTid(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetVehicleInfoByTid(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Skips building event args when no handler is attached. Otherwise it copies the results,
    ''' error, cancellation flag and userState into GetVehicleInfoByTidCompletedEventArgs.
    ''' </summary>
    Private Sub OnGetVehicleInfoByTidCompleted(ByVal state As Object)
        If (Not (Me.GetVehicleInfoByTidCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetVehicleInfoByTidCompleted(Me, New GetVehicleInfoByTidCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Convenience overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub GetVehicleInfoByTidAsync(ByVal centersn As Integer, ByVal tid As String)
        Me.GetVehicleInfoByTidAsync(centersn, tid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form of the tid lookup; the outcome arrives only through
    ''' GetVehicleInfoByTidCompleted.
    ''' </summary>
    Public Overloads Sub GetVehicleInfoByTidAsync(ByVal centersn As Integer, ByVal tid As String, ByVal userState As Object)
        If (Me.onBeginGetVehicleInfoByTidDelegate Is Nothing) Then
            Me.onBeginGetVehicleInfoByTidDelegate = AddressOf Me.OnBeginGetVehicleInfoByTid
        End If
        If (Me.onEndGetVehicleInfoByTidDelegate Is Nothing) Then
            Me.onEndGetVehicleInfoByTidDelegate = AddressOf Me.OnEndGetVehicleInfoByTid
        End If
        If (Me.onGetVehicleInfoByTidCompletedDelegate Is Nothing) Then
            Me.onGetVehicleInfoByTidCompletedDelegate = AddressOf Me.OnGetVehicleInfoByTidCompleted
        End If
        ' The array {centersn, tid} feeds OnBeginGetVehicleInfoByTid by position.
        MyBase.InvokeAsync(Me.onBeginGetVehicleInfoByTidDelegate, New Object() {centersn, tid}, Me.onEndGetVehicleInfoByTidDelegate, Me.onGetVehicleInfoByTidCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Contract member for the username lookup that takes the wrapped request and forwards it to
    ''' the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetVehicleInfoListByUsernameNoZip(ByVal request As VoiceBoxService.MainService.GetVehicleInfoListByUsernameNoZipRequest) As VoiceBoxService.MainService.GetVehicleInfoListByUsernameNoZipResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetVehicleInfoListByUsernameNoZip
        Return MyBase.Channel.GetVehicleInfoListByUsernameNoZip(request)
    End Function
    
    ''' <summary>
    ''' Blocking lookup by userName and pass. Both strings go into the request body unchanged and
    ''' are sent to the service as they are.
    ''' </summary>
    Public Function GetVehicleInfoListByUsernameNoZip(ByVal userName As String, ByVal pass As String) As String
        Dim inValue As GetVehicleInfoListByUsernameNoZipRequest = New GetVehicleInfoListByUsernameNoZipRequest()
        inValue.Body = New GetVehicleInfoListByUsernameNoZipRequestBody()
        inValue.Body.userName = userName
        inValue.Body.pass = pass
        Dim retVal As GetVehicleInfoListByUsernameNoZipResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetVehicleInfoListByUsernameNoZip(inValue)
        Return retVal.Body.GetVehicleInfoListByUsernameNoZipResult
    End Function
    
    ''' <summary>
    ''' Contract Begin member; the request already carries userName and pass.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetVehicleInfoListByUsernameNoZip(ByVal request As VoiceBoxService.MainService.GetVehicleInfoListByUsernameNoZipRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetVehicleInfoListByUsernameNoZip
        Return MyBase.Channel.BeginGetVehicleInfoListByUsernameNoZip(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts the username lookup without blocking; complete it with
    ''' EndGetVehicleInfoListByUsernameNoZip.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetVehicleInfoListByUsernameNoZip(ByVal userName As String, ByVal pass As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As GetVehicleInfoListByUsernameNoZipRequest = New GetVehicleInfoListByUsernameNoZipRequest()
        inValue.Body = New GetVehicleInfoListByUsernameNoZipRequestBody()
        inValue.Body.userName = userName
        inValue.Body.pass = pass
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetVehicleInfoListByUsernameNoZip(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed interface End, needed because the String-returning overload with the same parameter
    ''' takes the plain name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetVehicleInfoListByUsernameNoZip(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetVehicleInfoListByUsernameNoZipResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetVehicleInfoListByUsernameNoZip
        Return MyBase.Channel.EndGetVehicleInfoListByUsernameNoZip(result)
    End Function
    
    ''' <summary>
    ''' Unwraps the result string, rethrowing any failure from the call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetVehicleInfoListByUsernameNoZip(ByVal result As System.IAsyncResult) As String
        Dim retVal As GetVehicleInfoListByUsernameNoZipResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetVehicleInfoListByUsernameNoZip(result)
        Return retVal.Body.GetVehicleInfoListByUsernameNoZipResult
    End Function
    
    ''' <summary>
    ''' Index 0 is userName and 1 is pass, matching GetVehicleInfoListByUsernameNoZipAsync. Both are
    ''' strings, so a swapped array would pass the casts and send each value in the other's field.
    ''' </summary>
    Private Function OnBeginGetVehicleInfoListByUsernameNoZip(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim userName As String = CType(inValues(0),String)
        Dim pass As String = CType(inValues(1),String)
        Return Me.BeginGetVehicleInfoListByUsernameNoZip(userName, pass, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the result string for InvokeAsync's Results array.
    ''' </summary>
    Private Function OnEndGetVehicleInfoListByUsernameNoZip(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetVehicleInfoListByUsernameNoZip(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetVehicleInfoListByUsernameNoZipCompleted with the call's outcome only when a
    ''' handler is attached.
    ''' </summary>
    Private Sub OnGetVehicleInfoListByUsernameNoZipCompleted(ByVal state As Object)
        If (Not (Me.GetVehicleInfoListByUsernameNoZipCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetVehicleInfoListByUsernameNoZipCompleted(Me, New GetVehicleInfoListByUsernameNoZipCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shortcut passing Nothing as userState.
    ''' </summary>
    Public Overloads Sub GetVehicleInfoListByUsernameNoZipAsync(ByVal userName As String, ByVal pass As String)
        Me.GetVehicleInfoListByUsernameNoZipAsync(userName, pass, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns immediately; results and errors are reported through
    ''' GetVehicleInfoListByUsernameNoZipCompleted.
    ''' </summary>
    Public Overloads Sub GetVehicleInfoListByUsernameNoZipAsync(ByVal userName As String, ByVal pass As String, ByVal userState As Object)
        If (Me.onBeginGetVehicleInfoListByUsernameNoZipDelegate Is Nothing) Then
            Me.onBeginGetVehicleInfoListByUsernameNoZipDelegate = AddressOf Me.OnBeginGetVehicleInfoListByUsernameNoZip
        End If
        If (Me.onEndGetVehicleInfoListByUsernameNoZipDelegate Is Nothing) Then
            Me.onEndGetVehicleInfoListByUsernameNoZipDelegate = AddressOf Me.OnEndGetVehicleInfoListByUsernameNoZip
        End If
        If (Me.onGetVehicleInfoListByUsernameNoZipCompletedDelegate Is Nothing) Then
            Me.onGetVehicleInfoListByUsernameNoZipCompletedDelegate = AddressOf Me.OnGetVehicleInfoListByUsernameNoZipCompleted
        End If
        ' The order {userName, pass} must stay in step with
        ' OnBeginGetVehicleInfoListByUsernameNoZip.
        MyBase.InvokeAsync(Me.onBeginGetVehicleInfoListByUsernameNoZipDelegate, New Object() {userName, pass}, Me.onEndGetVehicleInfoListByUsernameNoZipDelegate, Me.onGetVehicleInfoListByUsernameNoZipCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Unlike the other operations, this contract's request-based blocking and Begin members also
    ''' carry the MainService_MainServiceSoap_ prefix. A caller holding the wrapped request reaches
    ''' them through that name or through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_GetTerminalListNotBindForZenriRen(ByVal request As VoiceBoxService.MainService.GetTerminalListNotBindForZenriRenRequest) As VoiceBoxService.MainService.GetTerminalListNotBindForZenriRenResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetTerminalListNotBindForZenriRen
        Return MyBase.Channel.GetTerminalListNotBindForZenriRen(request)
    End Function
    
    ''' <summary>
    ''' Blocking call with csn as its only argument; the body carries nothing else.
    ''' </summary>
    Public Function GetTerminalListNotBindForZenriRen(ByVal csn As Integer) As String
        Dim inValue As GetTerminalListNotBindForZenriRenRequest = New GetTerminalListNotBindForZenriRenRequest()
        inValue.Body = New GetTerminalListNotBindForZenriRenRequestBody()
        inValue.Body.csn = csn
        ' The interface cast reaches the prefixed implementation above, which forwards to the
        ' channel.
        Dim retVal As GetTerminalListNotBindForZenriRenResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetTerminalListNotBindForZenriRen(inValue)
        Return retVal.Body.GetTerminalListNotBindForZenriRenResult
    End Function
    
    ''' <summary>
    ''' Prefixed contract Begin member that forwards the wrapped request to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_BeginGetTerminalListNotBindForZenriRen(ByVal request As VoiceBoxService.MainService.GetTerminalListNotBindForZenriRenRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetTerminalListNotBindForZenriRen
        Return MyBase.Channel.BeginGetTerminalListNotBindForZenriRen(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the one-field request and starts the call; the interface cast lands on the prefixed
    ''' Begin above.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetTerminalListNotBindForZenriRen(ByVal csn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As GetTerminalListNotBindForZenriRenRequest = New GetTerminalListNotBindForZenriRenRequest()
        inValue.Body = New GetTerminalListNotBindForZenriRenRequestBody()
        inValue.Body.csn = csn
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetTerminalListNotBindForZenriRen(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed contract End member that returns the response wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetTerminalListNotBindForZenriRen(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetTerminalListNotBindForZenriRenResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetTerminalListNotBindForZenriRen
        Return MyBase.Channel.EndGetTerminalListNotBindForZenriRen(result)
    End Function
    
    ''' <summary>
    ''' Completes a call from either Begin form and returns the result string, rethrowing failures.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetTerminalListNotBindForZenriRen(ByVal result As System.IAsyncResult) As String
        Dim retVal As GetTerminalListNotBindForZenriRenResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetTerminalListNotBindForZenriRen(result)
        Return retVal.Body.GetTerminalListNotBindForZenriRenResult
    End Function
    
    Private Function OnBeginGetTerminalListNotBindForZenriRen(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The single index pairs with the one-element array in
        ' GetTerminalListNotBindForZenriRenAsync.
        Dim csn As Integer = CType(inValues(0),Integer)
        Return Me.BeginGetTerminalListNotBindForZenriRen(csn, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the result string as the single Results element for the completion callback.
    ''' </summary>
    Private Function OnEndGetTerminalListNotBindForZenriRen(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetTerminalListNotBindForZenriRen(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Posted after completion; builds GetTerminalListNotBindForZenriRenCompletedEventArgs only if
    ''' a handler is attached.
    ''' </summary>
    Private Sub OnGetTerminalListNotBindForZenriRenCompleted(ByVal state As Object)
        If (Not (Me.GetTerminalListNotBindForZenriRenCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetTerminalListNotBindForZenriRenCompleted(Me, New GetTerminalListNotBindForZenriRenCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shortcut overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub GetTerminalListNotBindForZenriRenAsync(ByVal csn As Integer)
        Me.GetTerminalListNotBindForZenriRenAsync(csn, Nothing)
    End Sub
    
    ''' <summary>
    ''' As in the other Async methods, the delegates are created once per client. The outcome
    ''' arrives only through GetTerminalListNotBindForZenriRenCompleted.
    ''' </summary>
    Public Overloads Sub GetTerminalListNotBindForZenriRenAsync(ByVal csn As Integer, ByVal userState As Object)
        If (Me.onBeginGetTerminalListNotBindForZenriRenDelegate Is Nothing) Then
            Me.onBeginGetTerminalListNotBindForZenriRenDelegate = AddressOf Me.OnBeginGetTerminalListNotBindForZenriRen
        End If
        If (Me.onEndGetTerminalListNotBindForZenriRenDelegate Is Nothing) Then
            Me.onEndGetTerminalListNotBindForZenriRenDelegate = AddressOf Me.OnEndGetTerminalListNotBindForZenriRen
        End If
        If (Me.onGetTerminalListNotBindForZenriRenCompletedDelegate Is Nothing) Then
            Me.onGetTerminalListNotBindForZenriRenCompletedDelegate = AddressOf Me.OnGetTerminalListNotBindForZenriRenCompleted
        End If
        ' InvokeAsync drives OnBegin, OnEnd and OnCompleted in that order; the one-element array
        ' holds csn.
        MyBase.InvokeAsync(Me.onBeginGetTerminalListNotBindForZenriRenDelegate, New Object() {csn}, Me.onEndGetTerminalListNotBindForZenriRenDelegate, Me.onGetTerminalListNotBindForZenriRenCompletedDelegate, userState)
    End Sub
    
End Class

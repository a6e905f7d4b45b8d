' Forwards the MoveOutPointSettings, MoveOutZoneSettings, MoveOutLineAllSettings,
' MoveOutPointAllSettings, MoveOutZoneAllSettings and MoveUsersToOther operations of a SOAP
' contract to a WCF channel held by ClientBase. Operations that are defined here in full come in
' three calling styles: blocking, a Begin/End pair, and an event-based XxxAsync call.
' Plain-argument overloads copy their arguments into a request Body, call the contract member that
' forwards to MyBase.Channel, and return the single String found in the response Body. XxxAsync
' hands three cached delegates to ClientBase.InvokeAsync, which calls OnBeginXxx, then OnEndXxx,
' then OnXxxCompleted, which raises the matching Completed event. The order in which XxxAsync
' packs its arguments must match the indexes that OnBeginXxx reads back.
Imports System.ServiceModel
Imports System.ServiceModel.Channels


Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' InvokeAsync calls this once the call has finished, passing its own completed-event args as
    ''' state. The event is raised only when at least one handler is attached to its backing field;
    ''' otherwise the result, including any error, is dropped.
    ''' </summary>
    Private Sub OnMoveOutPointSettingsCompleted(ByVal state As Object)
        If (Not (Me.MoveOutPointSettingsCompletedEvent) Is Nothing) Then
            ' The cast cannot fail for calls started through MoveOutPointSettingsAsync, because
            ' InvokeAsync is what supplies state. Results holds the one-element array built by the
            ' End wrapper, or is unset when Error carries the failure.
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Error, Cancelled and UserState are copied across unchanged, so a caller that started
            ' several calls can match this event to its call through the userState it passed in.
            RaiseEvent MoveOutPointSettingsCompleted(Me, New VoiceBoxService.MainService.MoveOutPointSettingsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the call with a null user state. Completion is reported only through the
    ''' MoveOutPointSettingsCompleted event.
    ''' </summary>
    Public Sub MoveOutPointSettingsAsync(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String)
        Me.MoveOutPointSettingsAsync(csn, vsnStrList, mapStr, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' The three arguments go into InvokeAsync as an object array in the order csn, vsnStrList,
    ''' mapStr. OnBeginMoveOutPointSettings must read them back at indexes 0, 1 and 2, in that
    ''' order.
    ''' </summary>
    Public Sub MoveOutPointSettingsAsync(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String, ByVal userState As Object)
        ' Each of the three delegates is created on the first call only and kept in a field. Later
        ' calls on the same client reuse it instead of allocating a new one.
        If (Me.onBeginMoveOutPointSettingsDelegate Is Nothing) Then
            Me.onBeginMoveOutPointSettingsDelegate = AddressOf Me.OnBeginMoveOutPointSettings
        End If
        If (Me.onEndMoveOutPointSettingsDelegate Is Nothing) Then
            Me.onEndMoveOutPointSettingsDelegate = AddressOf Me.OnEndMoveOutPointSettings
        End If
        If (Me.onMoveOutPointSettingsCompletedDelegate Is Nothing) Then
            Me.onMoveOutPointSettingsCompletedDelegate = AddressOf Me.OnMoveOutPointSettingsCompleted
        End If
        ' InvokeAsync calls the begin delegate with the packed array, passes the IAsyncResult to
        ' the end delegate, then hands the end delegate's result, or the exception it raised, to
        ' the completed delegate on the context captured when this call started.
        MyBase.InvokeAsync(Me.onBeginMoveOutPointSettingsDelegate, New Object() {csn, vsnStrList, mapStr}, Me.onEndMoveOutPointSettingsDelegate, Me.onMoveOutPointSettingsCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Advanced editor visibility keeps this message-level overload out of default IntelliSense. It
    ''' is the interface implementation the other MoveOutZoneSettings members route through, and it
    ''' returns the whole response message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MoveOutZoneSettings(ByVal request As VoiceBoxService.MainService.MoveOutZoneSettingsRequest) As VoiceBoxService.MainService.MoveOutZoneSettingsResponse Implements VoiceBoxService.MainService.MainServiceSoap.MoveOutZoneSettings
        Return MyBase.Channel.MoveOutZoneSettings(request)
    End Function
    
    ''' <summary>
    ''' Blocking call. It builds the request message from three plain arguments, sends it, and
    ''' returns only the String result. Faults and communication errors from the channel reach the
    ''' caller as exceptions.
    ''' </summary>
    Public Function MoveOutZoneSettings(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String) As String
        Dim inValue As VoiceBoxService.MainService.MoveOutZoneSettingsRequest = New VoiceBoxService.MainService.MoveOutZoneSettingsRequest()
        ' A new body object is attached to each request before its fields are filled, so values
        ' from an earlier call are never reused.
        inValue.Body = New VoiceBoxService.MainService.MoveOutZoneSettingsRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsnStrList = vsnStrList
        inValue.Body.mapStr = mapStr
        ' Casting Me to the contract makes the call go through the interface implementation above,
        ' which is the one that reaches the channel.
        Dim retVal As VoiceBoxService.MainService.MoveOutZoneSettingsResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).MoveOutZoneSettings(inValue)
        ' Only the result string is returned. Any other content of the response message is not
        ' passed back.
        Return retVal.Body.MoveOutZoneSettingsResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginMoveOutZoneSettings(ByVal request As VoiceBoxService.MainService.MoveOutZoneSettingsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginMoveOutZoneSettings
        Return MyBase.Channel.BeginMoveOutZoneSettings(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Begin overload with plain arguments. It fills the request exactly as the blocking overload
    ''' does, and the IAsyncResult it returns must later go to EndMoveOutZoneSettings.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginMoveOutZoneSettings(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.MoveOutZoneSettingsRequest = New VoiceBoxService.MainService.MoveOutZoneSettingsRequest()
        inValue.Body = New VoiceBoxService.MainService.MoveOutZoneSettingsRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsnStrList = vsnStrList
        inValue.Body.mapStr = mapStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginMoveOutZoneSettings(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' This renamed method is the interface's EndMoveOutZoneSettings. The name is free because VB
    ''' binds through Implements, which leaves EndMoveOutZoneSettings available for the
    ''' String-returning overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndMoveOutZoneSettings(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.MoveOutZoneSettingsResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndMoveOutZoneSettings
        Return MyBase.Channel.EndMoveOutZoneSettings(result)
    End Function
    
    ''' <summary>
    ''' Completes a call started by either BeginMoveOutZoneSettings overload. It must be given that
    ''' call's IAsyncResult, and it rethrows any fault the call produced.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndMoveOutZoneSettings(ByVal result As System.IAsyncResult) As String
        ' The interface cast reaches MainService_MainServiceSoap_EndMoveOutZoneSettings. Calling
        ' EndMoveOutZoneSettings by name on Me would resolve back to this method.
        Dim retVal As VoiceBoxService.MainService.MoveOutZoneSettingsResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndMoveOutZoneSettings(result)
        Return retVal.Body.MoveOutZoneSettingsResult
    End Function
    
    ''' <summary>
    ''' Unpacks the array built by MoveOutZoneSettingsAsync. For MoveOutZoneSettingsAsync(12, "L",
    ''' "M") it receives {12, "L", "M"}, so csn=12, vsnStrList="L", mapStr="M". If the two sides
    ''' disagree on order, the casts either convert the wrong values or fail.
    ''' </summary>
    Private Function OnBeginMoveOutZoneSettings(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim vsnStrList As String = CType(inValues(1),String)
        Dim mapStr As String = CType(inValues(2),String)
        Return Me.BeginMoveOutZoneSettings(csn, vsnStrList, mapStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the String result in a one-element array because InvokeAsync expects an object array.
    ''' The CompletedEventArgs type reads the result from index 0.
    ''' </summary>
    Private Function OnEndMoveOutZoneSettings(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndMoveOutZoneSettings(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raised only when a handler is attached. With no subscriber the outcome, including any error,
    ''' is dropped without notice.
    ''' </summary>
    Private Sub OnMoveOutZoneSettingsCompleted(ByVal state As Object)
        If (Not (Me.MoveOutZoneSettingsCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent MoveOutZoneSettingsCompleted(Me, New VoiceBoxService.MainService.MoveOutZoneSettingsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload with a null user state. It suits a caller that has only one call in flight, or that
    ''' does not need to tell calls apart.
    ''' </summary>
    Public Sub MoveOutZoneSettingsAsync(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String)
        Me.MoveOutZoneSettingsAsync(csn, vsnStrList, mapStr, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based start. It returns at once, and the outcome arrives later through
    ''' MoveOutZoneSettingsCompleted.
    ''' </summary>
    Public Sub MoveOutZoneSettingsAsync(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String, ByVal userState As Object)
        ' The three delegates are created lazily and cached per client instance, so repeated calls
        ' allocate no new delegates.
        If (Me.onBeginMoveOutZoneSettingsDelegate Is Nothing) Then
            Me.onBeginMoveOutZoneSettingsDelegate = AddressOf Me.OnBeginMoveOutZoneSettings
        End If
        If (Me.onEndMoveOutZoneSettingsDelegate Is Nothing) Then
            Me.onEndMoveOutZoneSettingsDelegate = AddressOf Me.OnEndMoveOutZoneSettings
        End If
        If (Me.onMoveOutZoneSettingsCompletedDelegate Is Nothing) Then
            Me.onMoveOutZoneSettingsCompletedDelegate = AddressOf Me.OnMoveOutZoneSettingsCompleted
        End If
        ' Argument order {csn, vsnStrList, mapStr} is the contract with
        ' OnBeginMoveOutZoneSettings, which reads indexes 0, 1 and 2.
        MyBase.InvokeAsync(Me.onBeginMoveOutZoneSettingsDelegate, New Object() {csn, vsnStrList, mapStr}, Me.onEndMoveOutZoneSettingsDelegate, Me.onMoveOutZoneSettingsCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level implementation for MoveOutLineAllSettings. It passes the request to the
    ''' channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MoveOutLineAllSettings(ByVal request As VoiceBoxService.MainService.MoveOutLineAllSettingsRequest) As VoiceBoxService.MainService.MoveOutLineAllSettingsResponse Implements VoiceBoxService.MainService.MainServiceSoap.MoveOutLineAllSettings
        Return MyBase.Channel.MoveOutLineAllSettings(request)
    End Function
    
    ''' <summary>
    ''' Blocking call that takes only csn and vsnStrList; this operation has no map argument. It
    ''' returns the String held in the response body.
    ''' </summary>
    Public Function MoveOutLineAllSettings(ByVal csn As Integer, ByVal vsnStrList As String) As String
        Dim inValue As VoiceBoxService.MainService.MoveOutLineAllSettingsRequest = New VoiceBoxService.MainService.MoveOutLineAllSettingsRequest()
        inValue.Body = New VoiceBoxService.MainService.MoveOutLineAllSettingsRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsnStrList = vsnStrList
        ' Goes through the contract interface so that the call reaches the channel-forwarding
        ' implementation.
        Dim retVal As VoiceBoxService.MainService.MoveOutLineAllSettingsResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).MoveOutLineAllSettings(inValue)
        Return retVal.Body.MoveOutLineAllSettingsResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginMoveOutLineAllSettings(ByVal request As VoiceBoxService.MainService.MoveOutLineAllSettingsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginMoveOutLineAllSettings
        Return MyBase.Channel.BeginMoveOutLineAllSettings(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Begin with plain arguments. The request is built the same way as in the blocking overload,
    ''' and the IAsyncResult must be passed to EndMoveOutLineAllSettings.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginMoveOutLineAllSettings(ByVal csn As Integer, ByVal vsnStrList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.MoveOutLineAllSettingsRequest = New VoiceBoxService.MainService.MoveOutLineAllSettingsRequest()
        inValue.Body = New VoiceBoxService.MainService.MoveOutLineAllSettingsRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsnStrList = vsnStrList
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginMoveOutLineAllSettings(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Interface End implementation under a distinct name. It returns the whole response message,
    ''' which the String overload below unwraps.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndMoveOutLineAllSettings(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.MoveOutLineAllSettingsResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndMoveOutLineAllSettings
        Return MyBase.Channel.EndMoveOutLineAllSettings(result)
    End Function
    
    ''' <summary>
    ''' Finishes an asynchronous MoveOutLineAllSettings call and rethrows any fault the call
    ''' produced.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndMoveOutLineAllSettings(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.MoveOutLineAllSettingsResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndMoveOutLineAllSettings(result)
        Return retVal.Body.MoveOutLineAllSettingsResult
    End Function
    
    ''' <summary>
    ''' Reads the two-element array packed by MoveOutLineAllSettingsAsync. Index 0 must hold the
    ''' Integer csn and index 1 the String vsnStrList.
    ''' </summary>
    Private Function OnBeginMoveOutLineAllSettings(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim vsnStrList As String = CType(inValues(1),String)
        Return Me.BeginMoveOutLineAllSettings(csn, vsnStrList, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The result becomes element 0 of the array that InvokeAsync stores as Results.
    ''' </summary>
    Private Function OnEndMoveOutLineAllSettings(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndMoveOutLineAllSettings(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Turns InvokeAsync's completion state into MoveOutLineAllSettingsCompletedEventArgs. It is
    ''' skipped when the event has no handler.
    ''' </summary>
    Private Sub OnMoveOutLineAllSettingsCompleted(ByVal state As Object)
        If (Not (Me.MoveOutLineAllSettingsCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent MoveOutLineAllSettingsCompleted(Me, New VoiceBoxService.MainService.MoveOutLineAllSettingsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Passes a null user state to the full overload.
    ''' </summary>
    Public Sub MoveOutLineAllSettingsAsync(ByVal csn As Integer, ByVal vsnStrList As String)
        Me.MoveOutLineAllSettingsAsync(csn, vsnStrList, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Caches the three delegates on first use, then starts the call through InvokeAsync.
    ''' </summary>
    Public Sub MoveOutLineAllSettingsAsync(ByVal csn As Integer, ByVal vsnStrList As String, ByVal userState As Object)
        If (Me.onBeginMoveOutLineAllSettingsDelegate Is Nothing) Then
            Me.onBeginMoveOutLineAllSettingsDelegate = AddressOf Me.OnBeginMoveOutLineAllSettings
        End If
        If (Me.onEndMoveOutLineAllSettingsDelegate Is Nothing) Then
            Me.onEndMoveOutLineAllSettingsDelegate = AddressOf Me.OnEndMoveOutLineAllSettings
        End If
        If (Me.onMoveOutLineAllSettingsCompletedDelegate Is Nothing) Then
            Me.onMoveOutLineAllSettingsCompletedDelegate = AddressOf Me.OnMoveOutLineAllSettingsCompleted
        End If
        ' Only two arguments are packed here, matching the two indexes that
        ' OnBeginMoveOutLineAllSettings reads.
        MyBase.InvokeAsync(Me.onBeginMoveOutLineAllSettingsDelegate, New Object() {csn, vsnStrList}, Me.onEndMoveOutLineAllSettingsDelegate, Me.onMoveOutLineAllSettingsCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level implementation for MoveOutPointAllSettings. It hands the request straight to
    ''' the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MoveOutPointAllSettings(ByVal request As VoiceBoxService.MainService.MoveOutPointAllSettingsRequest) As VoiceBoxService.MainService.MoveOutPointAllSettingsResponse Implements VoiceBoxService.MainService.MainServiceSoap.MoveOutPointAllSettings
        Return MyBase.Channel.MoveOutPointAllSettings(request)
    End Function
    
    ''' <summary>
    ''' Blocking call with csn and vsnStrList. It wraps them in a new request body and returns the
    ''' response's String result.
    ''' </summary>
    Public Function MoveOutPointAllSettings(ByVal csn As Integer, ByVal vsnStrList As String) As String
        Dim inValue As VoiceBoxService.MainService.MoveOutPointAllSettingsRequest = New VoiceBoxService.MainService.MoveOutPointAllSettingsRequest()
        inValue.Body = New VoiceBoxService.MainService.MoveOutPointAllSettingsRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsnStrList = vsnStrList
        ' The interface cast sends the request through the contract implementation above.
        Dim retVal As VoiceBoxService.MainService.MoveOutPointAllSettingsResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).MoveOutPointAllSettings(inValue)
        Return retVal.Body.MoveOutPointAllSettingsResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginMoveOutPointAllSettings(ByVal request As VoiceBoxService.MainService.MoveOutPointAllSettingsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginMoveOutPointAllSettings
        Return MyBase.Channel.BeginMoveOutPointAllSettings(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Begin overload with plain arguments. The caller must later pass the returned IAsyncResult to
    ''' EndMoveOutPointAllSettings.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginMoveOutPointAllSettings(ByVal csn As Integer, ByVal vsnStrList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.MoveOutPointAllSettingsRequest = New VoiceBoxService.MainService.MoveOutPointAllSettingsRequest()
        inValue.Body = New VoiceBoxService.MainService.MoveOutPointAllSettingsRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsnStrList = vsnStrList
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginMoveOutPointAllSettings(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Contract End implementation. Its prefixed name leaves EndMoveOutPointAllSettings free for
    ''' the String-returning overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndMoveOutPointAllSettings(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.MoveOutPointAllSettingsResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndMoveOutPointAllSettings
        Return MyBase.Channel.EndMoveOutPointAllSettings(result)
    End Function
    
    ''' <summary>
    ''' Unwraps the String from the response. A fault raised on the server appears here as an
    ''' exception, not at Begin.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndMoveOutPointAllSettings(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.MoveOutPointAllSettingsResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndMoveOutPointAllSettings(result)
        Return retVal.Body.MoveOutPointAllSettingsResult
    End Function
    
    ''' <summary>
    ''' Index 0 must be csn and index 1 vsnStrList, in the order MoveOutPointAllSettingsAsync packs
    ''' them.
    ''' </summary>
    Private Function OnBeginMoveOutPointAllSettings(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim vsnStrList As String = CType(inValues(1),String)
        Return Me.BeginMoveOutPointAllSettings(csn, vsnStrList, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The one-element array lets the CompletedEventArgs read the result from index 0.
    ''' </summary>
    Private Function OnEndMoveOutPointAllSettings(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndMoveOutPointAllSettings(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises MoveOutPointAllSettingsCompleted only when something is subscribed.
    ''' </summary>
    Private Sub OnMoveOutPointAllSettingsCompleted(ByVal state As Object)
        If (Not (Me.MoveOutPointAllSettingsCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent MoveOutPointAllSettingsCompleted(Me, New VoiceBoxService.MainService.MoveOutPointAllSettingsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the call with no user state. Only the Completed event reports the outcome.
    ''' </summary>
    Public Sub MoveOutPointAllSettingsAsync(ByVal csn As Integer, ByVal vsnStrList As String)
        Me.MoveOutPointAllSettingsAsync(csn, vsnStrList, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Lazily creates and caches the begin, end and completion delegates, then starts the call
    ''' through InvokeAsync.
    ''' </summary>
    Public Sub MoveOutPointAllSettingsAsync(ByVal csn As Integer, ByVal vsnStrList As String, ByVal userState As Object)
        If (Me.onBeginMoveOutPointAllSettingsDelegate Is Nothing) Then
            Me.onBeginMoveOutPointAllSettingsDelegate = AddressOf Me.OnBeginMoveOutPointAllSettings
        End If
        If (Me.onEndMoveOutPointAllSettingsDelegate Is Nothing) Then
            Me.onEndMoveOutPointAllSettingsDelegate = AddressOf Me.OnEndMoveOutPointAllSettings
        End If
        If (Me.onMoveOutPointAllSettingsCompletedDelegate Is Nothing) Then
            Me.onMoveOutPointAllSettingsCompletedDelegate = AddressOf Me.OnMoveOutPointAllSettingsCompleted
        End If
        ' The packed order csn, vsnStrList must stay in step with OnBeginMoveOutPointAllSettings.
        MyBase.InvokeAsync(Me.onBeginMoveOutPointAllSettingsDelegate, New Object() {csn, vsnStrList}, Me.onEndMoveOutPointAllSettingsDelegate, Me.onMoveOutPointAllSettingsCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level implementation for MoveOutZoneAllSettings. It forwards to the channel without
    ''' change.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MoveOutZoneAllSettings(ByVal request As VoiceBoxService.MainService.MoveOutZoneAllSettingsRequest) As VoiceBoxService.MainService.MoveOutZoneAllSettingsResponse Implements VoiceBoxService.MainService.MainServiceSoap.MoveOutZoneAllSettings
        Return MyBase.Channel.MoveOutZoneAllSettings(request)
    End Function
    
    ''' <summary>
    ''' Blocking call with the same two inputs as the other *AllSettings operations. It returns the
    ''' String result from the response body.
    ''' </summary>
    Public Function MoveOutZoneAllSettings(ByVal csn As Integer, ByVal vsnStrList As String) As String
        Dim inValue As VoiceBoxService.MainService.MoveOutZoneAllSettingsRequest = New VoiceBoxService.MainService.MoveOutZoneAllSettingsRequest()
        inValue.Body = New VoiceBoxService.MainService.MoveOutZoneAllSettingsRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsnStrList = vsnStrList
        ' The cast to the interface reaches the Channel-forwarding implementation.
        Dim retVal As VoiceBoxService.MainService.MoveOutZoneAllSettingsResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).MoveOutZoneAllSettings(inValue)
        Return retVal.Body.MoveOutZoneAllSettingsResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginMoveOutZoneAllSettings(ByVal request As VoiceBoxService.MainService.MoveOutZoneAllSettingsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginMoveOutZoneAllSettings
        Return MyBase.Channel.BeginMoveOutZoneAllSettings(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the request and starts the call. The IAsyncResult must go to
    ''' EndMoveOutZoneAllSettings.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginMoveOutZoneAllSettings(ByVal csn As Integer, ByVal vsnStrList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.MoveOutZoneAllSettingsRequest = New VoiceBoxService.MainService.MoveOutZoneAllSettingsRequest()
        inValue.Body = New VoiceBoxService.MainService.MoveOutZoneAllSettingsRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsnStrList = vsnStrList
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginMoveOutZoneAllSettings(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Interface End member under a prefixed name. It returns the raw response message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndMoveOutZoneAllSettings(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.MoveOutZoneAllSettingsResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndMoveOutZoneAllSettings
        Return MyBase.Channel.EndMoveOutZoneAllSettings(result)
    End Function
    
    ''' <summary>
    ''' String-returning End. It completes the call and rethrows any error the call produced.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndMoveOutZoneAllSettings(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.MoveOutZoneAllSettingsResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndMoveOutZoneAllSettings(result)
        Return retVal.Body.MoveOutZoneAllSettingsResult
    End Function
    
    ''' <summary>
    ''' Reads csn from index 0 and vsnStrList from index 1, as packed by
    ''' MoveOutZoneAllSettingsAsync.
    ''' </summary>
    Private Function OnBeginMoveOutZoneAllSettings(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim vsnStrList As String = CType(inValues(1),String)
        Return Me.BeginMoveOutZoneAllSettings(csn, vsnStrList, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The String result is stored at index 0 of the array that InvokeAsync later exposes as
    ''' Results.
    ''' </summary>
    Private Function OnEndMoveOutZoneAllSettings(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndMoveOutZoneAllSettings(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Forwards Results, Error, Cancelled and UserState into
    ''' MoveOutZoneAllSettingsCompletedEventArgs when the event has a handler.
    ''' </summary>
    Private Sub OnMoveOutZoneAllSettingsCompleted(ByVal state As Object)
        If (Not (Me.MoveOutZoneAllSettingsCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent MoveOutZoneAllSettingsCompleted(Me, New VoiceBoxService.MainService.MoveOutZoneAllSettingsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the call with a null user state.
    ''' </summary>
    Public Sub MoveOutZoneAllSettingsAsync(ByVal csn As Integer, ByVal vsnStrList As String)
        Me.MoveOutZoneAllSettingsAsync(csn, vsnStrList, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Caches the three delegates, then starts the call through InvokeAsync.
    ''' </summary>
    Public Sub MoveOutZoneAllSettingsAsync(ByVal csn As Integer, ByVal vsnStrList As String, ByVal userState As Object)
        If (Me.onBeginMoveOutZoneAllSettingsDelegate Is Nothing) Then
            Me.onBeginMoveOutZoneAllSettingsDelegate = AddressOf Me.OnBeginMoveOutZoneAllSettings
        End If
        If (Me.onEndMoveOutZoneAllSettingsDelegate Is Nothing) Then
            Me.onEndMoveOutZoneAllSettingsDelegate = AddressOf Me.OnEndMoveOutZoneAllSettings
        End If
        If (Me.onMoveOutZoneAllSettingsCompletedDelegate Is Nothing) Then
            Me.onMoveOutZoneAllSettingsCompletedDelegate = AddressOf Me.OnMoveOutZoneAllSettingsCompleted
        End If
        ' Argument order {csn, vsnStrList} is the contract with OnBeginMoveOutZoneAllSettings.
        MyBase.InvokeAsync(Me.onBeginMoveOutZoneAllSettingsDelegate, New Object() {csn, vsnStrList}, Me.onEndMoveOutZoneAllSettingsDelegate, Me.onMoveOutZoneAllSettingsCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level MoveUsersToOther implementation. It hands the request to the channel
    ''' unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MoveUsersToOther(ByVal request As VoiceBoxService.MainService.MoveUsersToOtherRequest) As VoiceBoxService.MainService.MoveUsersToOtherResponse Implements VoiceBoxService.MainService.MainServiceSoap.MoveUsersToOther
        Return MyBase.Channel.MoveUsersToOther(request)
    End Function
    
    ''' <summary>
    ''' Blocking call whose request carries two Integers, csn and dstCsn, on either side of the
    ''' String centersnSrcStrList. It returns the String result.
    ''' </summary>
    Public Function MoveUsersToOther(ByVal csn As Integer, ByVal centersnSrcStrList As String, ByVal dstCsn As Integer) As String
        Dim inValue As VoiceBoxService.MainService.MoveUsersToOtherRequest = New VoiceBoxService.MainService.MoveUsersToOtherRequest()
        inValue.Body = New VoiceBoxService.MainService.MoveUsersToOtherRequestBody()
        inValue.Body.csn = csn
        inValue.Body.centersnSrcStrList = centersnSrcStrList
        ' All three fields, including dstCsn, must be set before sending. Otherwise the request
        ' goes out with whatever value the body starts with.
        inValue.Body.dstCsn = dstCsn
        Dim retVal As VoiceBoxService.MainService.MoveUsersToOtherResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).MoveUsersToOther(inValue)
        Return retVal.Body.MoveUsersToOtherResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginMoveUsersToOther(ByVal request As VoiceBoxService.MainService.MoveUsersToOtherRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginMoveUsersToOther
        Return MyBase.Channel.BeginMoveUsersToOther(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Begin with plain arguments. It fills the request in the same field order as the blocking
    ''' overload, and the IAsyncResult must go to EndMoveUsersToOther.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginMoveUsersToOther(ByVal csn As Integer, ByVal centersnSrcStrList As String, ByVal dstCsn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.MoveUsersToOtherRequest = New VoiceBoxService.MainService.MoveUsersToOtherRequest()
        inValue.Body = New VoiceBoxService.MainService.MoveUsersToOtherRequestBody()
        inValue.Body.csn = csn
        inValue.Body.centersnSrcStrList = centersnSrcStrList
        inValue.Body.dstCsn = dstCsn
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginMoveUsersToOther(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Interface End member. Its prefixed name lets the String overload below use the plain name
    ''' EndMoveUsersToOther.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndMoveUsersToOther(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.MoveUsersToOtherResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndMoveUsersToOther
        Return MyBase.Channel.EndMoveUsersToOther(result)
    End Function
    
    ''' <summary>
    ''' Completes the call and returns only MoveUsersToOtherResult. Any fault from the call is
    ''' rethrown here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndMoveUsersToOther(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.MoveUsersToOtherResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndMoveUsersToOther(result)
        Return retVal.Body.MoveUsersToOtherResult
    End Function
    
    ''' <summary>
    ''' The array mixes types: index 0 is the Integer csn, index 1 the String list, index 2 the
    ''' Integer dstCsn. For packed {5, "S", 9} this gives csn=5 and dstCsn=9; mixing up indexes 0
    ''' and 2 would silently swap source and destination.
    ''' </summary>
    Private Function OnBeginMoveUsersToOther(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim centersnSrcStrList As String = CType(inValues(1),String)
        Dim dstCsn As Integer = CType(inValues(2),Integer)
        Return Me.BeginMoveUsersToOther(csn, centersnSrcStrList, dstCsn, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the String result for InvokeAsync, which stores it as Results for the completion
    ''' handler.
    ''' </summary>
    Private Function OnEndMoveUsersToOther(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndMoveUsersToOther(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises MoveUsersToOtherCompleted with InvokeAsync's outcome, but only when a handler is
    ''' attached.
    ''' </summary>
    Private Sub OnMoveUsersToOtherCompleted(ByVal state As Object)
        If (Not (Me.MoveUsersToOtherCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent MoveUsersToOtherCompleted(Me, New VoiceBoxService.MainService.MoveUsersToOtherCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards to the four-argument overload with a null user state. The outcome arrives only
    ''' through MoveUsersToOtherCompleted.
    ''' </summary>
    Public Overloads Sub MoveUsersToOtherAsync(ByVal csn As Integer, ByVal centersnSrcStrList As String, ByVal dstCsn As Integer)
        Me.MoveUsersToOtherAsync(csn, centersnSrcStrList, dstCsn, CType(Nothing,Object))
    End Sub
    
End Class

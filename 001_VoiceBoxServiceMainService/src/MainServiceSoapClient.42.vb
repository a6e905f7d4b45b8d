' Wraps calls to the remote SOAP service for querying, fuzzy-querying, adding, updating and
' deleting store records and for querying vendors, each passing an integer csn plus one string.
' Every operation comes in a synchronous form, a Begin/End pair and, for the store operations, an
' event-based Async form. The path runs from a scalar overload, which builds a request object and
' its Body, through the MainServiceSoap interface to Channel, and back through an End overload
' that takes only Body's result string. The Async form lazily caches three delegates per operation
' in instance fields and hands them to ClientBase.InvokeAsync. That call then runs OnBegin, then
' OnEnd, then OnCompleted, which raises the matching Completed event.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginWuLiuStoreQueryByStoreId(ByVal csn As Integer, ByVal StoreID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Builds the wrapped request from scalar arguments, so callers of the Begin/End pattern
        ' never touch the request and Body types themselves.
        Dim inValue As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdRequest = New VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdRequest()
        ' Body is created before csn and StoreID are assigned; the assignments below write through
        ' Body and would fail on a Nothing body.
        inValue.Body = New VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdRequestBody()
        inValue.Body.csn = csn
        inValue.Body.StoreID = StoreID
        ' Calling through the MainServiceSoap interface reaches whichever member implements the
        ' contract's Begin method, not this scalar overload, which has the same name but a
        ' different signature.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginWuLiuStoreQueryByStoreId(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndWuLiuStoreQueryByStoreId(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndWuLiuStoreQueryByStoreId
        ' This is the interface implementation of EndWuLiuStoreQueryByStoreId under a separate
        ' name, because the public EndWuLiuStoreQueryByStoreId below returns String rather than
        ' the full response. It hands the IAsyncResult from the matching Begin call to Channel.
        Return Me.Channel.EndWuLiuStoreQueryByStoreId(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndWuLiuStoreQueryByStoreId(ByVal result As System.IAsyncResult) As String
        ' The cast to the interface routes this call to the response-returning implementation
        ' above instead of recursing into this String-returning method of the same name.
        Dim retVal As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndWuLiuStoreQueryByStoreId(result)
        ' Only the result string is passed back; the rest of the response envelope is dropped. A
        ' response whose Body is Nothing would raise NullReferenceException here.
        Return retVal.Body.WuLiuStoreQueryByStoreIdResult
    End Function
    
    ''' <summary>
    ''' InvokeAsync calls this with the array built in WuLiuStoreQueryByStoreIdAsync, so index 0
    ''' must hold csn and index 1 StoreID. For example, {5, "A01"} unpacks to csn = 5 and StoreID =
    ''' "A01" before the scalar Begin overload runs.
    ''' </summary>
    Private Function OnBeginWuLiuStoreQueryByStoreId(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim StoreID As String = CType(inValues(1),String)
        Return Me.BeginWuLiuStoreQueryByStoreId(csn, StoreID, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the single result string in a one-element array because InvokeAsync expects the end
    ''' step to return Object(). That array later reaches the Completed handler as e.Results.
    ''' </summary>
    Private Function OnEndWuLiuStoreQueryByStoreId(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndWuLiuStoreQueryByStoreId(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' InvokeAsync passes its InvokeAsyncCompletedEventArgs as state once the call has ended,
    ''' whether it succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub OnWuLiuStoreQueryByStoreIdCompleted(ByVal state As Object)
        ' Reads the event's backing field directly, so the typed event args are only built when at
        ' least one handler is attached.
        If (Not (Me.WuLiuStoreQueryByStoreIdCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Copies Results, Error, Cancelled and UserState unchanged into the typed args; on
            ' success Results(0) is the string that OnEndWuLiuStoreQueryByStoreId packed.
            RaiseEvent WuLiuStoreQueryByStoreIdCompleted(Me, New WuLiuStoreQueryByStoreIdCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub WuLiuStoreQueryByStoreIdAsync(ByVal csn As Integer, ByVal StoreID As String)
        ' Passing Nothing as userState means handlers of the Completed event receive Nothing in
        ' e.UserState.
        Me.WuLiuStoreQueryByStoreIdAsync(csn, StoreID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub WuLiuStoreQueryByStoreIdAsync(ByVal csn As Integer, ByVal StoreID As String, ByVal userState As Object)
        ' Each of the three delegates is created on first use and stored in a field, so later
        ' calls reuse the same delegate instances instead of allocating new ones.
        If (Me.onBeginWuLiuStoreQueryByStoreIdDelegate Is Nothing) Then
            Me.onBeginWuLiuStoreQueryByStoreIdDelegate = AddressOf Me.OnBeginWuLiuStoreQueryByStoreId
        End If
        If (Me.onEndWuLiuStoreQueryByStoreIdDelegate Is Nothing) Then
            Me.onEndWuLiuStoreQueryByStoreIdDelegate = AddressOf Me.OnEndWuLiuStoreQueryByStoreId
        End If
        If (Me.onWuLiuStoreQueryByStoreIdCompletedDelegate Is Nothing) Then
            Me.onWuLiuStoreQueryByStoreIdCompletedDelegate = AddressOf Me.OnWuLiuStoreQueryByStoreIdCompleted
        End If
        ' The object array {csn, StoreID} is the only path for arguments into
        ' OnBeginWuLiuStoreQueryByStoreId, so its order must stay in step with the indexes read
        ' there. The userState given here comes back unchanged as e.UserState.
        Me.InvokeAsync(Me.onBeginWuLiuStoreQueryByStoreIdDelegate, New Object() {csn, StoreID}, Me.onEndWuLiuStoreQueryByStoreIdDelegate, Me.onWuLiuStoreQueryByStoreIdCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function WuLiuStoreQueryByStoreIdLike(ByVal request As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdLikeRequest) As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdLikeResponse Implements VoiceBoxService.MainService.MainServiceSoap.WuLiuStoreQueryByStoreIdLike
        ' Message-level synchronous call: the caller supplies the full request and gets the full
        ' response straight from Channel.
        Return Me.Channel.WuLiuStoreQueryByStoreIdLike(request)
    End Function
    
    '''<remarks/>
    Public Function WuLiuStoreQueryByStoreIdLike(ByVal csn As Integer, ByVal StoreID As String) As String
        ' Synchronous convenience overload that blocks until the service replies. It builds the
        ' request the same way the Begin overloads do, with Body set before its fields.
        Dim inValue As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdLikeRequest = New VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdLikeRequest()
        inValue.Body = New VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdLikeRequestBody()
        inValue.Body.csn = csn
        inValue.Body.StoreID = StoreID
        ' Goes through the interface so the request-taking implementation above is chosen rather
        ' than this scalar overload.
        Dim retVal As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdLikeResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).WuLiuStoreQueryByStoreIdLike(inValue)
        Return retVal.Body.WuLiuStoreQueryByStoreIdLikeResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginWuLiuStoreQueryByStoreIdLike(ByVal request As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdLikeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginWuLiuStoreQueryByStoreIdLike
        ' Starts the asynchronous call on Channel; the IAsyncResult it returns must later be
        ' passed to EndWuLiuStoreQueryByStoreIdLike.
        Return Me.Channel.BeginWuLiuStoreQueryByStoreIdLike(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginWuLiuStoreQueryByStoreIdLike(ByVal csn As Integer, ByVal StoreID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same request construction as the synchronous overload, but the call is only started
        ' here; its result is read later by EndWuLiuStoreQueryByStoreIdLike.
        Dim inValue As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdLikeRequest = New VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdLikeRequest()
        inValue.Body = New VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdLikeRequestBody()
        inValue.Body.csn = csn
        inValue.Body.StoreID = StoreID
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginWuLiuStoreQueryByStoreIdLike(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndWuLiuStoreQueryByStoreIdLike(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdLikeResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndWuLiuStoreQueryByStoreIdLike
        ' Interface implementation under a separate name, kept apart from the String-returning
        ' EndWuLiuStoreQueryByStoreIdLike below.
        Return Me.Channel.EndWuLiuStoreQueryByStoreIdLike(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndWuLiuStoreQueryByStoreIdLike(ByVal result As System.IAsyncResult) As String
        ' The interface cast picks the response-returning implementation; calling
        ' EndWuLiuStoreQueryByStoreIdLike directly on Me would resolve to this same method.
        Dim retVal As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdLikeResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndWuLiuStoreQueryByStoreIdLike(result)
        Return retVal.Body.WuLiuStoreQueryByStoreIdLikeResult
    End Function
    
    ''' <summary>
    ''' Unpacks the {csn, StoreID} array built in WuLiuStoreQueryByStoreIdLikeAsync, in the same
    ''' index order.
    ''' </summary>
    Private Function OnBeginWuLiuStoreQueryByStoreIdLike(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim StoreID As String = CType(inValues(1),String)
        Return Me.BeginWuLiuStoreQueryByStoreIdLike(csn, StoreID, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The one-element array becomes e.Results, so handlers find the result string at index 0.
    ''' </summary>
    Private Function OnEndWuLiuStoreQueryByStoreIdLike(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndWuLiuStoreQueryByStoreIdLike(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Runs after the call ends and raises WuLiuStoreQueryByStoreIdLikeCompleted only when a
    ''' handler is attached, passing through any error or cancellation flag.
    ''' </summary>
    Private Sub OnWuLiuStoreQueryByStoreIdLikeCompleted(ByVal state As Object)
        If (Not (Me.WuLiuStoreQueryByStoreIdLikeCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent WuLiuStoreQueryByStoreIdLikeCompleted(Me, New WuLiuStoreQueryByStoreIdLikeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub WuLiuStoreQueryByStoreIdLikeAsync(ByVal csn As Integer, ByVal StoreID As String)
        Me.WuLiuStoreQueryByStoreIdLikeAsync(csn, StoreID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub WuLiuStoreQueryByStoreIdLikeAsync(ByVal csn As Integer, ByVal StoreID As String, ByVal userState As Object)
        ' The delegate fields are filled on first use, so only the first Async call per client
        ' instance allocates them.
        If (Me.onBeginWuLiuStoreQueryByStoreIdLikeDelegate Is Nothing) Then
            Me.onBeginWuLiuStoreQueryByStoreIdLikeDelegate = AddressOf Me.OnBeginWuLiuStoreQueryByStoreIdLike
        End If
        If (Me.onEndWuLiuStoreQueryByStoreIdLikeDelegate Is Nothing) Then
            Me.onEndWuLiuStoreQueryByStoreIdLikeDelegate = AddressOf Me.OnEndWuLiuStoreQueryByStoreIdLike
        End If
        If (Me.onWuLiuStoreQueryByStoreIdLikeCompletedDelegate Is Nothing) Then
            Me.onWuLiuStoreQueryByStoreIdLikeCompletedDelegate = AddressOf Me.OnWuLiuStoreQueryByStoreIdLikeCompleted
        End If
        ' Begin, end and completion callbacks run in that order under InvokeAsync; userState
        ' travels untouched to the Completed event args.
        Me.InvokeAsync(Me.onBeginWuLiuStoreQueryByStoreIdLikeDelegate, New Object() {csn, StoreID}, Me.onEndWuLiuStoreQueryByStoreIdLikeDelegate, Me.onWuLiuStoreQueryByStoreIdLikeCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function WuLiuStoreAdd(ByVal request As VoiceBoxService.MainService.WuLiuStoreAddRequest) As VoiceBoxService.MainService.WuLiuStoreAddResponse Implements VoiceBoxService.MainService.MainServiceSoap.WuLiuStoreAdd
        ' Sends a caller-built WuLiuStoreAddRequest as is; no Body is created here, so the caller
        ' must supply one.
        Return Me.Channel.WuLiuStoreAdd(request)
    End Function
    
    '''<remarks/>
    Public Function WuLiuStoreAdd(ByVal csn As Integer, ByVal StoreStr As String) As String
        ' The store data travels as a single string, StoreStr, next to csn; any structure within
        ' it is left to the service.
        Dim inValue As VoiceBoxService.MainService.WuLiuStoreAddRequest = New VoiceBoxService.MainService.WuLiuStoreAddRequest()
        inValue.Body = New VoiceBoxService.MainService.WuLiuStoreAddRequestBody()
        inValue.Body.csn = csn
        inValue.Body.StoreStr = StoreStr
        ' Blocks until the service answers, then the following line returns just the result string
        ' from the response body.
        Dim retVal As VoiceBoxService.MainService.WuLiuStoreAddResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).WuLiuStoreAdd(inValue)
        Return retVal.Body.WuLiuStoreAddResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginWuLiuStoreAdd(ByVal request As VoiceBoxService.MainService.WuLiuStoreAddRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginWuLiuStoreAdd
        ' Starts the add on Channel; finish it with an End call given the returned IAsyncResult.
        Return Me.Channel.BeginWuLiuStoreAdd(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginWuLiuStoreAdd(ByVal csn As Integer, ByVal StoreStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Builds the same request shape as the synchronous WuLiuStoreAdd overload before starting
        ' the call.
        Dim inValue As VoiceBoxService.MainService.WuLiuStoreAddRequest = New VoiceBoxService.MainService.WuLiuStoreAddRequest()
        inValue.Body = New VoiceBoxService.MainService.WuLiuStoreAddRequestBody()
        inValue.Body.csn = csn
        inValue.Body.StoreStr = StoreStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginWuLiuStoreAdd(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndWuLiuStoreAdd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.WuLiuStoreAddResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndWuLiuStoreAdd
        ' Forwards to Channel and returns the full response. The separate name lets the public
        ' EndWuLiuStoreAdd keep a String return type.
        Return Me.Channel.EndWuLiuStoreAdd(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndWuLiuStoreAdd(ByVal result As System.IAsyncResult) As String
        ' Unwraps WuLiuStoreAddResult from the response body that the interface implementation
        ' above returns.
        Dim retVal As VoiceBoxService.MainService.WuLiuStoreAddResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndWuLiuStoreAdd(result)
        Return retVal.Body.WuLiuStoreAddResult
    End Function
    
    ''' <summary>
    ''' Index 0 holds csn and index 1 StoreStr, matching the array built in WuLiuStoreAddAsync.
    ''' </summary>
    Private Function OnBeginWuLiuStoreAdd(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim StoreStr As String = CType(inValues(1),String)
        Return Me.BeginWuLiuStoreAdd(csn, StoreStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packs the result string so InvokeAsync can hand it to OnWuLiuStoreAddCompleted as e.Results.
    ''' </summary>
    Private Function OnEndWuLiuStoreAdd(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndWuLiuStoreAdd(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Turns the generic completion args into WuLiuStoreAddCompletedEventArgs and raises the event
    ''' only when a handler is attached.
    ''' </summary>
    Private Sub OnWuLiuStoreAddCompleted(ByVal state As Object)
        If (Not (Me.WuLiuStoreAddCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent WuLiuStoreAddCompleted(Me, New WuLiuStoreAddCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub WuLiuStoreAddAsync(ByVal csn As Integer, ByVal StoreStr As String)
        Me.WuLiuStoreAddAsync(csn, StoreStr, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub WuLiuStoreAddAsync(ByVal csn As Integer, ByVal StoreStr As String, ByVal userState As Object)
        ' Lazily caches the begin, end and completion delegates for the add operation, as the
        ' other Async methods do for theirs.
        If (Me.onBeginWuLiuStoreAddDelegate Is Nothing) Then
            Me.onBeginWuLiuStoreAddDelegate = AddressOf Me.OnBeginWuLiuStoreAdd
        End If
        If (Me.onEndWuLiuStoreAddDelegate Is Nothing) Then
            Me.onEndWuLiuStoreAddDelegate = AddressOf Me.OnEndWuLiuStoreAdd
        End If
        If (Me.onWuLiuStoreAddCompletedDelegate Is Nothing) Then
            Me.onWuLiuStoreAddCompletedDelegate = AddressOf Me.OnWuLiuStoreAddCompleted
        End If
        ' The argument array order {csn, StoreStr} must match the indexes read in
        ' OnBeginWuLiuStoreAdd.
        Me.InvokeAsync(Me.onBeginWuLiuStoreAddDelegate, New Object() {csn, StoreStr}, Me.onEndWuLiuStoreAddDelegate, Me.onWuLiuStoreAddCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function WuLiuStoreUpdate(ByVal request As VoiceBoxService.MainService.WuLiuStoreUpdateRequest) As VoiceBoxService.MainService.WuLiuStoreUpdateResponse Implements VoiceBoxService.MainService.MainServiceSoap.WuLiuStoreUpdate
        ' Message-level update call passed straight to Channel, with no change to the request.
        Return Me.Channel.WuLiuStoreUpdate(request)
    End Function
    
    '''<remarks/>
    Public Function WuLiuStoreUpdate(ByVal csn As Integer, ByVal Storetr As String) As String
        ' Same build-then-call shape as WuLiuStoreAdd, but the string is assigned to the body's
        ' Storetr member.
        Dim inValue As VoiceBoxService.MainService.WuLiuStoreUpdateRequest = New VoiceBoxService.MainService.WuLiuStoreUpdateRequest()
        inValue.Body = New VoiceBoxService.MainService.WuLiuStoreUpdateRequestBody()
        inValue.Body.csn = csn
        inValue.Body.Storetr = Storetr
        ' The interface cast sends this to the request-taking WuLiuStoreUpdate implementation
        ' rather than back into this overload.
        Dim retVal As VoiceBoxService.MainService.WuLiuStoreUpdateResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).WuLiuStoreUpdate(inValue)
        Return retVal.Body.WuLiuStoreUpdateResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginWuLiuStoreUpdate(ByVal request As VoiceBoxService.MainService.WuLiuStoreUpdateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginWuLiuStoreUpdate
        ' Starts the update on Channel; the matching End call needs the returned IAsyncResult.
        Return Me.Channel.BeginWuLiuStoreUpdate(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginWuLiuStoreUpdate(ByVal csn As Integer, ByVal Storetr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Builds the request with Body set first, then csn and Storetr, before starting the
        ' asynchronous call.
        Dim inValue As VoiceBoxService.MainService.WuLiuStoreUpdateRequest = New VoiceBoxService.MainService.WuLiuStoreUpdateRequest()
        inValue.Body = New VoiceBoxService.MainService.WuLiuStoreUpdateRequestBody()
        inValue.Body.csn = csn
        inValue.Body.Storetr = Storetr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginWuLiuStoreUpdate(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndWuLiuStoreUpdate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.WuLiuStoreUpdateResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndWuLiuStoreUpdate
        ' Returns the whole update response from Channel; EndWuLiuStoreUpdate below keeps only its
        ' result string.
        Return Me.Channel.EndWuLiuStoreUpdate(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndWuLiuStoreUpdate(ByVal result As System.IAsyncResult) As String
        ' Calls through the interface, so this reaches
        ' MainService_MainServiceSoap_EndWuLiuStoreUpdate and not itself.
        Dim retVal As VoiceBoxService.MainService.WuLiuStoreUpdateResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndWuLiuStoreUpdate(result)
        Return retVal.Body.WuLiuStoreUpdateResult
    End Function
    
    ''' <summary>
    ''' Unpacks {csn, Storetr} in the order WuLiuStoreUpdateAsync packed them.
    ''' </summary>
    Private Function OnBeginWuLiuStoreUpdate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim Storetr As String = CType(inValues(1),String)
        Return Me.BeginWuLiuStoreUpdate(csn, Storetr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The single-element array becomes e.Results for the Completed handler.
    ''' </summary>
    Private Function OnEndWuLiuStoreUpdate(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndWuLiuStoreUpdate(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises WuLiuStoreUpdateCompleted only when a handler is attached; errors and cancellation
    ''' reach the handler through the copied fields.
    ''' </summary>
    Private Sub OnWuLiuStoreUpdateCompleted(ByVal state As Object)
        If (Not (Me.WuLiuStoreUpdateCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent WuLiuStoreUpdateCompleted(Me, New WuLiuStoreUpdateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub WuLiuStoreUpdateAsync(ByVal csn As Integer, ByVal Storetr As String)
        Me.WuLiuStoreUpdateAsync(csn, Storetr, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub WuLiuStoreUpdateAsync(ByVal csn As Integer, ByVal Storetr As String, ByVal userState As Object)
        ' Delegates are created once per client instance and then reused by every later update
        ' call.
        If (Me.onBeginWuLiuStoreUpdateDelegate Is Nothing) Then
            Me.onBeginWuLiuStoreUpdateDelegate = AddressOf Me.OnBeginWuLiuStoreUpdate
        End If
        If (Me.onEndWuLiuStoreUpdateDelegate Is Nothing) Then
            Me.onEndWuLiuStoreUpdateDelegate = AddressOf Me.OnEndWuLiuStoreUpdate
        End If
        If (Me.onWuLiuStoreUpdateCompletedDelegate Is Nothing) Then
            Me.onWuLiuStoreUpdateCompletedDelegate = AddressOf Me.OnWuLiuStoreUpdateCompleted
        End If
        ' InvokeAsync drives OnBeginWuLiuStoreUpdate, OnEndWuLiuStoreUpdate and then
        ' OnWuLiuStoreUpdateCompleted with the given userState.
        Me.InvokeAsync(Me.onBeginWuLiuStoreUpdateDelegate, New Object() {csn, Storetr}, Me.onEndWuLiuStoreUpdateDelegate, Me.onWuLiuStoreUpdateCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function WuLiuStoreDelete(ByVal request As VoiceBoxService.MainService.WuLiuStoreDeleteRequest) As VoiceBoxService.MainService.WuLiuStoreDeleteResponse Implements VoiceBoxService.MainService.MainServiceSoap.WuLiuStoreDelete
        ' Message-level delete call forwarded unchanged to Channel.
        Return Me.Channel.WuLiuStoreDelete(request)
    End Function
    
    '''<remarks/>
    Public Function WuLiuStoreDelete(ByVal csn As Integer, ByVal Storetr As String) As String
        ' Delete takes the same csn and Storetr pair as update and fills the request body the same
        ' way.
        Dim inValue As VoiceBoxService.MainService.WuLiuStoreDeleteRequest = New VoiceBoxService.MainService.WuLiuStoreDeleteRequest()
        inValue.Body = New VoiceBoxService.MainService.WuLiuStoreDeleteRequestBody()
        inValue.Body.csn = csn
        inValue.Body.Storetr = Storetr
        ' Blocks until the service replies, then returns only WuLiuStoreDeleteResult from the
        ' response body.
        Dim retVal As VoiceBoxService.MainService.WuLiuStoreDeleteResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).WuLiuStoreDelete(inValue)
        Return retVal.Body.WuLiuStoreDeleteResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginWuLiuStoreDelete(ByVal request As VoiceBoxService.MainService.WuLiuStoreDeleteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginWuLiuStoreDelete
        ' Starts the delete on Channel; finish it through EndWuLiuStoreDelete with the returned
        ' IAsyncResult.
        Return Me.Channel.BeginWuLiuStoreDelete(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginWuLiuStoreDelete(ByVal csn As Integer, ByVal Storetr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Scalar Begin overload: builds the request, then starts the call through the interface.
        Dim inValue As VoiceBoxService.MainService.WuLiuStoreDeleteRequest = New VoiceBoxService.MainService.WuLiuStoreDeleteRequest()
        inValue.Body = New VoiceBoxService.MainService.WuLiuStoreDeleteRequestBody()
        inValue.Body.csn = csn
        inValue.Body.Storetr = Storetr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginWuLiuStoreDelete(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndWuLiuStoreDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.WuLiuStoreDeleteResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndWuLiuStoreDelete
        ' Named differently from the public EndWuLiuStoreDelete so both the response-returning and
        ' the String-returning forms can exist.
        Return Me.Channel.EndWuLiuStoreDelete(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndWuLiuStoreDelete(ByVal result As System.IAsyncResult) As String
        ' Reaches the implementation above through the interface and then takes the result string
        ' out of the body.
        Dim retVal As VoiceBoxService.MainService.WuLiuStoreDeleteResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndWuLiuStoreDelete(result)
        Return retVal.Body.WuLiuStoreDeleteResult
    End Function
    
    ''' <summary>
    ''' Reads csn from index 0 and Storetr from index 1 of the array built in WuLiuStoreDeleteAsync.
    ''' </summary>
    Private Function OnBeginWuLiuStoreDelete(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim Storetr As String = CType(inValues(1),String)
        Return Me.BeginWuLiuStoreDelete(csn, Storetr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the delete result so it reaches the Completed handler as e.Results(0).
    ''' </summary>
    Private Function OnEndWuLiuStoreDelete(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndWuLiuStoreDelete(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Skips building event args when no handler has subscribed to WuLiuStoreDeleteCompleted.
    ''' </summary>
    Private Sub OnWuLiuStoreDeleteCompleted(ByVal state As Object)
        If (Not (Me.WuLiuStoreDeleteCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent WuLiuStoreDeleteCompleted(Me, New WuLiuStoreDeleteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub WuLiuStoreDeleteAsync(ByVal csn As Integer, ByVal Storetr As String)
        Me.WuLiuStoreDeleteAsync(csn, Storetr, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub WuLiuStoreDeleteAsync(ByVal csn As Integer, ByVal Storetr As String, ByVal userState As Object)
        ' Lazily fills the three delete delegate fields before the first InvokeAsync call.
        If (Me.onBeginWuLiuStoreDeleteDelegate Is Nothing) Then
            Me.onBeginWuLiuStoreDeleteDelegate = AddressOf Me.OnBeginWuLiuStoreDelete
        End If
        If (Me.onEndWuLiuStoreDeleteDelegate Is Nothing) Then
            Me.onEndWuLiuStoreDeleteDelegate = AddressOf Me.OnEndWuLiuStoreDelete
        End If
        If (Me.onWuLiuStoreDeleteCompletedDelegate Is Nothing) Then
            Me.onWuLiuStoreDeleteCompletedDelegate = AddressOf Me.OnWuLiuStoreDeleteCompleted
        End If
        ' Keep the {csn, Storetr} order in step with OnBeginWuLiuStoreDelete, or the casts there
        ' will read the wrong values.
        Me.InvokeAsync(Me.onBeginWuLiuStoreDeleteDelegate, New Object() {csn, Storetr}, Me.onEndWuLiuStoreDeleteDelegate, Me.onWuLiuStoreDeleteCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function WuLiuVendorsQueryByVendorId(ByVal request As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdRequest) As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdResponse Implements VoiceBoxService.MainService.MainServiceSoap.WuLiuVendorsQueryByVendorId
        ' Message-level vendor query forwarded unchanged to Channel.
        Return Me.Channel.WuLiuVendorsQueryByVendorId(request)
    End Function
    
    '''<remarks/>
    Public Function WuLiuVendorsQueryByVendorId(ByVal csn As Integer, ByVal vendorID As String) As String
        ' Builds a vendor request from csn and vendorID, following the same Body-first order as
        ' the store operations.
        Dim inValue As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdRequest = New VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdRequest()
        inValue.Body = New VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vendorID = vendorID
        ' Blocks until the reply arrives; only WuLiuVendorsQueryByVendorIdResult from the body is
        ' returned.
        Dim retVal As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).WuLiuVendorsQueryByVendorId(inValue)
        Return retVal.Body.WuLiuVendorsQueryByVendorIdResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginWuLiuVendorsQueryByVendorId(ByVal request As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginWuLiuVendorsQueryByVendorId
        ' Starts the vendor query on Channel; the returned IAsyncResult must be passed to
        ' EndWuLiuVendorsQueryByVendorId.
        Return Me.Channel.BeginWuLiuVendorsQueryByVendorId(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginWuLiuVendorsQueryByVendorId(ByVal csn As Integer, ByVal vendorID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Scalar Begin overload that builds the vendor request before starting the asynchronous
        ' call through the interface.
        Dim inValue As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdRequest = New VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdRequest()
        inValue.Body = New VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vendorID = vendorID
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginWuLiuVendorsQueryByVendorId(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndWuLiuVendorsQueryByVendorId(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndWuLiuVendorsQueryByVendorId
        ' Returns the full vendor response; the separate name leaves
        ' EndWuLiuVendorsQueryByVendorId free to return String.
        Return Me.Channel.EndWuLiuVendorsQueryByVendorId(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndWuLiuVendorsQueryByVendorId(ByVal result As System.IAsyncResult) As String
        ' The interface cast reaches the response-returning implementation; the following line
        ' then unwraps the result string from its body.
        Dim retVal As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndWuLiuVendorsQueryByVendorId(result)
        Return retVal.Body.WuLiuVendorsQueryByVendorIdResult
    End Function
    
End Class

' Calls the remote MainServiceSoap operations for vendor lookup, vendor add, update and delete,
' and batch user addition through a WCF ClientBase proxy; each sends an Integer csn plus one
' string and returns one string. Each operation has four forms: a message-contract method that
' passes a request object to the channel, a typed synchronous method that builds that request, a
' Begin/End pair, and an event-based Async method. The Async form goes through InvokeAsync, which
' calls a private OnBegin adapter, then OnEnd, then OnCompleted to raise the Completed event. A
' Begin call must be finished by its own End call.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    Private Function OnBeginWuLiuVendorsQueryByVendorId(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' inValues is the array built in WuLiuVendorsQueryByVendorIdAsync as {csn, vendorID}, so
        ' index 0 is the csn and index 1 the vendor id; the two positions must stay in step with
        ' that array.
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim vendorID As String = CType(inValues(1),String)
        ' The IAsyncResult goes back to InvokeAsync, which keeps it and later hands it to the end
        ' delegate once the channel signals completion through the callback passed in here.
        Return Me.BeginWuLiuVendorsQueryByVendorId(csn, vendorID, callback, asyncState)
    End Function
    
    Private Function OnEndWuLiuVendorsQueryByVendorId(ByVal result As System.IAsyncResult) As Object()
        ' InvokeAsync calls this after the Begin operation completes; if the remote call failed,
        ' the End call throws here and InvokeAsync reports that exception through the Error of the
        ' completed arguments instead of letting it escape.
        Dim retVal As String = Me.EndWuLiuVendorsQueryByVendorId(result)
        ' The one-element array becomes the Results of the InvokeAsyncCompletedEventArgs that
        ' InvokeAsync passes to OnWuLiuVendorsQueryByVendorIdCompleted, so the string result sits
        ' at index 0.
        Return New Object() {retVal}
    End Function
    
    Private Sub OnWuLiuVendorsQueryByVendorIdCompleted(ByVal state As Object)
        ' WuLiuVendorsQueryByVendorIdCompletedEvent is the backing field Visual Basic creates for
        ' the event; it is Nothing while no handler is attached, and then no event arguments are
        ' built at all.
        If (Not (Me.WuLiuVendorsQueryByVendorIdCompletedEvent) Is Nothing) Then
            ' InvokeAsync passes its completion arguments as a plain Object, so they are cast back
            ' to recover Results, Error, Cancelled and UserState.
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Handlers receive an operation-specific arguments type carrying the same four values;
            ' InvokeAsync posts this callback through the synchronization context captured when
            ' the Async call started, so handlers normally run on that context.
            RaiseEvent WuLiuVendorsQueryByVendorIdCompleted(Me, New WuLiuVendorsQueryByVendorIdCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub WuLiuVendorsQueryByVendorIdAsync(ByVal csn As Integer, ByVal vendorID As String)
        ' Passes Nothing as the user state, so completions started through this overload all
        ' report UserState as Nothing and cannot be told apart by it.
        Me.WuLiuVendorsQueryByVendorIdAsync(csn, vendorID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub WuLiuVendorsQueryByVendorIdAsync(ByVal csn As Integer, ByVal vendorID As String, ByVal userState As Object)
        ' The three adapter delegates are created on the first Async call and stored on the
        ' instance, so later calls on the same client reuse them rather than creating new
        ' delegates.
        If (Me.onBeginWuLiuVendorsQueryByVendorIdDelegate Is Nothing) Then
            Me.onBeginWuLiuVendorsQueryByVendorIdDelegate = AddressOf Me.OnBeginWuLiuVendorsQueryByVendorId
        End If
        If (Me.onEndWuLiuVendorsQueryByVendorIdDelegate Is Nothing) Then
            Me.onEndWuLiuVendorsQueryByVendorIdDelegate = AddressOf Me.OnEndWuLiuVendorsQueryByVendorId
        End If
        If (Me.onWuLiuVendorsQueryByVendorIdCompletedDelegate Is Nothing) Then
            Me.onWuLiuVendorsQueryByVendorIdCompletedDelegate = AddressOf Me.OnWuLiuVendorsQueryByVendorIdCompleted
        End If
        ' Example: WuLiuVendorsQueryByVendorIdAsync(7, "A1", tag) packs {7, "A1"}; OnBegin unpacks
        ' csn 7 and vendorID "A1" and starts the call, OnEnd wraps the returned string s as {s},
        ' and OnCompleted raises the event with Results {s} and UserState tag.
        Me.InvokeAsync(Me.onBeginWuLiuVendorsQueryByVendorIdDelegate, New Object() {csn, vendorID}, Me.onEndWuLiuVendorsQueryByVendorIdDelegate, Me.onWuLiuVendorsQueryByVendorIdCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function WuLiuVendorsQueryByVendorIdLike(ByVal request As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdLikeRequest) As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdLikeResponse Implements VoiceBoxService.MainService.MainServiceSoap.WuLiuVendorsQueryByVendorIdLike
        ' Message-contract form: the request travels unchanged to the channel. The typed overload
        ' below reaches this method through its interface cast.
        Return MyBase.Channel.WuLiuVendorsQueryByVendorIdLike(request)
    End Function
    
    '''<remarks/>
    Public Function WuLiuVendorsQueryByVendorIdLike(ByVal csn As Integer, ByVal vendorID As String) As String
        ' A new request object is built per call; nothing is shared between calls apart from the
        ' channel.
        Dim inValue As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdLikeRequest = New VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdLikeRequest()
        ' Body must be created before its fields are set, because the next two lines dereference
        ' inValue.Body.
        inValue.Body = New VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdLikeRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vendorID = vendorID
        ' Casting Me to MainServiceSoap selects the interface member, which is the
        ' message-contract method above, rather than this same-named typed overload.
        Dim retVal As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdLikeResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).WuLiuVendorsQueryByVendorIdLike(inValue)
        ' Only the result string is taken from the response body; it is returned as received, with
        ' no parsing or checking here.
        Return retVal.Body.WuLiuVendorsQueryByVendorIdLikeResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginWuLiuVendorsQueryByVendorIdLike(ByVal request As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdLikeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginWuLiuVendorsQueryByVendorIdLike
        ' Starts the call without blocking; the callback and asyncState are handed to the channel
        ' untouched, and the returned IAsyncResult is what the matching End method needs.
        Return MyBase.Channel.BeginWuLiuVendorsQueryByVendorIdLike(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginWuLiuVendorsQueryByVendorIdLike(ByVal csn As Integer, ByVal vendorID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdLikeRequest = New VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdLikeRequest()
        inValue.Body = New VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdLikeRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vendorID = vendorID
        ' The caller must later pass the returned IAsyncResult to
        ' EndWuLiuVendorsQueryByVendorIdLike to get the string result and to see any exception
        ' from the call.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginWuLiuVendorsQueryByVendorIdLike(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndWuLiuVendorsQueryByVendorIdLike(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdLikeResponse
        ' Returns the whole response message; the channel's End call surfaces any fault or
        ' communication failure of the operation as an exception here.
        Return MyBase.Channel.EndWuLiuVendorsQueryByVendorIdLike(result)
    End Function
    
    Private Function VoiceBoxService_MainService_MainServiceSoap_EndWuLiuVendorsQueryByVendorIdLike(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdLikeResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndWuLiuVendorsQueryByVendorIdLike
        ' The interface End member and the public string-returning End have the same name and
        ' parameters and differ only in return type, so the interface member lives under this
        ' private name and forwards to the public response-returning method.
        Return Me.MainService_MainServiceSoap_EndWuLiuVendorsQueryByVendorIdLike(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndWuLiuVendorsQueryByVendorIdLike(ByVal result As System.IAsyncResult) As String
        ' The interface cast reaches the private implementation just above, which in turn calls
        ' the channel, so the response type and the string result come from the same End call.
        Dim retVal As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdLikeResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndWuLiuVendorsQueryByVendorIdLike(result)
        ' Unwraps the single result field so that callers of the Begin/End pair get the same
        ' string the synchronous form returns.
        Return retVal.Body.WuLiuVendorsQueryByVendorIdLikeResult
    End Function
    
    Private Function OnBeginWuLiuVendorsQueryByVendorIdLike(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Positions match the {csn, vendorID} array built in WuLiuVendorsQueryByVendorIdLikeAsync;
        ' this adapter has the shape InvokeAsync expects for its begin delegate.
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim vendorID As String = CType(inValues(1),String)
        ' Reuses the typed Begin overload, so the Async path builds its request exactly as a
        ' direct Begin call does.
        Return Me.BeginWuLiuVendorsQueryByVendorIdLike(csn, vendorID, callback, asyncState)
    End Function
    
    Private Function OnEndWuLiuVendorsQueryByVendorIdLike(ByVal result As System.IAsyncResult) As Object()
        ' Exceptions from the End call are not caught here; InvokeAsync catches them and reports
        ' them as the Error of the completion arguments.
        Dim retVal As String = Me.EndWuLiuVendorsQueryByVendorIdLike(result)
        ' Wrapping the string in an array matches the Object() that InvokeAsync expects from an
        ' end delegate.
        Return New Object() {retVal}
    End Function
    
    Private Sub OnWuLiuVendorsQueryByVendorIdLikeCompleted(ByVal state As Object)
        ' Skips building event arguments when no handler is attached to
        ' WuLiuVendorsQueryByVendorIdLikeCompleted.
        If (Not (Me.WuLiuVendorsQueryByVendorIdLikeCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Handlers should check Error and Cancelled before reading Results, since the
            ' arguments are built the same way whether or not the call succeeded.
            RaiseEvent WuLiuVendorsQueryByVendorIdLikeCompleted(Me, New WuLiuVendorsQueryByVendorIdLikeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub WuLiuVendorsQueryByVendorIdLikeAsync(ByVal csn As Integer, ByVal vendorID As String)
        ' Forwards with Nothing as user state, so handlers see UserState Nothing for calls started
        ' this way.
        Me.WuLiuVendorsQueryByVendorIdLikeAsync(csn, vendorID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub WuLiuVendorsQueryByVendorIdLikeAsync(ByVal csn As Integer, ByVal vendorID As String, ByVal userState As Object)
        ' Lazily fills the cached delegate fields for this operation; each field is assigned only
        ' while it is still Nothing.
        If (Me.onBeginWuLiuVendorsQueryByVendorIdLikeDelegate Is Nothing) Then
            Me.onBeginWuLiuVendorsQueryByVendorIdLikeDelegate = AddressOf Me.OnBeginWuLiuVendorsQueryByVendorIdLike
        End If
        If (Me.onEndWuLiuVendorsQueryByVendorIdLikeDelegate Is Nothing) Then
            Me.onEndWuLiuVendorsQueryByVendorIdLikeDelegate = AddressOf Me.OnEndWuLiuVendorsQueryByVendorIdLike
        End If
        If (Me.onWuLiuVendorsQueryByVendorIdLikeCompletedDelegate Is Nothing) Then
            Me.onWuLiuVendorsQueryByVendorIdLikeCompletedDelegate = AddressOf Me.OnWuLiuVendorsQueryByVendorIdLikeCompleted
        End If
        ' Example: WuLiuVendorsQueryByVendorIdLikeAsync(3, "X", Nothing) passes {3, "X"} to
        ' OnBeginWuLiuVendorsQueryByVendorIdLike, and the result string arrives in the Completed
        ' event's Results at index 0.
        Me.InvokeAsync(Me.onBeginWuLiuVendorsQueryByVendorIdLikeDelegate, New Object() {csn, vendorID}, Me.onEndWuLiuVendorsQueryByVendorIdLikeDelegate, Me.onWuLiuVendorsQueryByVendorIdLikeCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function WuLiuVendorsAdd(ByVal request As VoiceBoxService.MainService.WuLiuVendorsAddRequest) As VoiceBoxService.MainService.WuLiuVendorsAddResponse Implements VoiceBoxService.MainService.MainServiceSoap.WuLiuVendorsAdd
        ' Message-contract form of the add operation; the request object is sent to the channel as
        ' given.
        Return MyBase.Channel.WuLiuVendorsAdd(request)
    End Function
    
    '''<remarks/>
    Public Function WuLiuVendorsAdd(ByVal csn As Integer, ByVal vendorStr As String) As String
        ' The add request carries csn and vendorStr; vendorStr is sent exactly as the caller
        ' supplied it.
        Dim inValue As VoiceBoxService.MainService.WuLiuVendorsAddRequest = New VoiceBoxService.MainService.WuLiuVendorsAddRequest()
        inValue.Body = New VoiceBoxService.MainService.WuLiuVendorsAddRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vendorStr = vendorStr
        ' Routes through the interface member so the call reaches the channel by way of the
        ' message-contract method.
        Dim retVal As VoiceBoxService.MainService.WuLiuVendorsAddResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).WuLiuVendorsAdd(inValue)
        ' The add operation's reply is a single string, returned without interpretation here.
        Return retVal.Body.WuLiuVendorsAddResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginWuLiuVendorsAdd(ByVal request As VoiceBoxService.MainService.WuLiuVendorsAddRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginWuLiuVendorsAdd
        ' Starts the add call asynchronously; completion is signalled through callback and the
        ' returned IAsyncResult.
        Return MyBase.Channel.BeginWuLiuVendorsAdd(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginWuLiuVendorsAdd(ByVal csn As Integer, ByVal vendorStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.WuLiuVendorsAddRequest = New VoiceBoxService.MainService.WuLiuVendorsAddRequest()
        inValue.Body = New VoiceBoxService.MainService.WuLiuVendorsAddRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vendorStr = vendorStr
        ' The returned IAsyncResult must be passed to EndWuLiuVendorsAdd on this same client to
        ' finish the call.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginWuLiuVendorsAdd(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndWuLiuVendorsAdd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.WuLiuVendorsAddResponse
        ' Returns the full add response; any failure of the remote call is raised here as an
        ' exception.
        Return MyBase.Channel.EndWuLiuVendorsAdd(result)
    End Function
    
    Private Function VoiceBoxService_MainService_MainServiceSoap_EndWuLiuVendorsAdd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.WuLiuVendorsAddResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndWuLiuVendorsAdd
        ' Private name for the interface End member, needed because the public EndWuLiuVendorsAdd
        ' returns String rather than the response type.
        Return Me.MainService_MainServiceSoap_EndWuLiuVendorsAdd(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndWuLiuVendorsAdd(ByVal result As System.IAsyncResult) As String
        ' Goes through the interface so the same End path serves both the response-returning and
        ' the string-returning forms.
        Dim retVal As VoiceBoxService.MainService.WuLiuVendorsAddResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndWuLiuVendorsAdd(result)
        Return retVal.Body.WuLiuVendorsAddResult
    End Function
    
    Private Function OnBeginWuLiuVendorsAdd(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Index 0 holds csn and index 1 vendorStr, as packed by WuLiuVendorsAddAsync.
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim vendorStr As String = CType(inValues(1),String)
        ' Returns the channel's IAsyncResult so InvokeAsync can hand it to OnEndWuLiuVendorsAdd on
        ' completion.
        Return Me.BeginWuLiuVendorsAdd(csn, vendorStr, callback, asyncState)
    End Function
    
    Private Function OnEndWuLiuVendorsAdd(ByVal result As System.IAsyncResult) As Object()
        ' A failed add raises its exception here, and InvokeAsync carries it to the Completed
        ' handler as Error.
        Dim retVal As String = Me.EndWuLiuVendorsAdd(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnWuLiuVendorsAddCompleted(ByVal state As Object)
        ' No handler attached means the completion is dropped without building arguments.
        If (Not (Me.WuLiuVendorsAddCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Copies the four completion values into WuLiuVendorsAddCompletedEventArgs for the
            ' handlers.
            RaiseEvent WuLiuVendorsAddCompleted(Me, New WuLiuVendorsAddCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub WuLiuVendorsAddAsync(ByVal csn As Integer, ByVal vendorStr As String)
        ' Convenience overload that supplies Nothing as the user state.
        Me.WuLiuVendorsAddAsync(csn, vendorStr, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub WuLiuVendorsAddAsync(ByVal csn As Integer, ByVal vendorStr As String, ByVal userState As Object)
        ' Delegates are cached per client instance after the first add started through the Async
        ' form.
        If (Me.onBeginWuLiuVendorsAddDelegate Is Nothing) Then
            Me.onBeginWuLiuVendorsAddDelegate = AddressOf Me.OnBeginWuLiuVendorsAdd
        End If
        If (Me.onEndWuLiuVendorsAddDelegate Is Nothing) Then
            Me.onEndWuLiuVendorsAddDelegate = AddressOf Me.OnEndWuLiuVendorsAdd
        End If
        If (Me.onWuLiuVendorsAddCompletedDelegate Is Nothing) Then
            Me.onWuLiuVendorsAddCompletedDelegate = AddressOf Me.OnWuLiuVendorsAddCompleted
        End If
        ' Example: WuLiuVendorsAddAsync(5, s, tag) starts one add with csn 5 and vendorStr s; its
        ' Completed event later carries the reply string in Results and tag in UserState.
        Me.InvokeAsync(Me.onBeginWuLiuVendorsAddDelegate, New Object() {csn, vendorStr}, Me.onEndWuLiuVendorsAddDelegate, Me.onWuLiuVendorsAddCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function WuLiuVendorsUpdate(ByVal request As VoiceBoxService.MainService.WuLiuVendorsUpdateRequest) As VoiceBoxService.MainService.WuLiuVendorsUpdateResponse Implements VoiceBoxService.MainService.MainServiceSoap.WuLiuVendorsUpdate
        ' Message-contract form of the update operation, forwarded to the channel unchanged.
        Return MyBase.Channel.WuLiuVendorsUpdate(request)
    End Function
    
    '''<remarks/>
    Public Function WuLiuVendorsUpdate(ByVal csn As Integer, ByVal vendorStr As String) As String
        ' Update uses the same request shape as add, csn plus vendorStr, but its own request and
        ' body types.
        Dim inValue As VoiceBoxService.MainService.WuLiuVendorsUpdateRequest = New VoiceBoxService.MainService.WuLiuVendorsUpdateRequest()
        inValue.Body = New VoiceBoxService.MainService.WuLiuVendorsUpdateRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vendorStr = vendorStr
        ' Interface cast reaches the message-contract WuLiuVendorsUpdate rather than recursing
        ' into this overload.
        Dim retVal As VoiceBoxService.MainService.WuLiuVendorsUpdateResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).WuLiuVendorsUpdate(inValue)
        ' Returns the update reply string as received from the response body.
        Return retVal.Body.WuLiuVendorsUpdateResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginWuLiuVendorsUpdate(ByVal request As VoiceBoxService.MainService.WuLiuVendorsUpdateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginWuLiuVendorsUpdate
        ' Starts the update asynchronously; EndWuLiuVendorsUpdate must be called with the returned
        ' IAsyncResult.
        Return MyBase.Channel.BeginWuLiuVendorsUpdate(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginWuLiuVendorsUpdate(ByVal csn As Integer, ByVal vendorStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.WuLiuVendorsUpdateRequest = New VoiceBoxService.MainService.WuLiuVendorsUpdateRequest()
        inValue.Body = New VoiceBoxService.MainService.WuLiuVendorsUpdateRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vendorStr = vendorStr
        ' callback and asyncState pass through to the channel, which hands asyncState back through
        ' the IAsyncResult.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginWuLiuVendorsUpdate(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndWuLiuVendorsUpdate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.WuLiuVendorsUpdateResponse
        ' Surfaces the full update response, or the exception of a failed update.
        Return MyBase.Channel.EndWuLiuVendorsUpdate(result)
    End Function
    
    Private Function VoiceBoxService_MainService_MainServiceSoap_EndWuLiuVendorsUpdate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.WuLiuVendorsUpdateResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndWuLiuVendorsUpdate
        ' Exists only to satisfy the interface End member under a name that does not clash with
        ' the string-returning EndWuLiuVendorsUpdate.
        Return Me.MainService_MainServiceSoap_EndWuLiuVendorsUpdate(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndWuLiuVendorsUpdate(ByVal result As System.IAsyncResult) As String
        ' The interface call ends the operation; after this the IAsyncResult has been consumed.
        Dim retVal As VoiceBoxService.MainService.WuLiuVendorsUpdateResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndWuLiuVendorsUpdate(result)
        Return retVal.Body.WuLiuVendorsUpdateResult
    End Function
    
    Private Function OnBeginWuLiuVendorsUpdate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Values unpacked in the order {csn, vendorStr} used by WuLiuVendorsUpdateAsync.
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim vendorStr As String = CType(inValues(1),String)
        Return Me.BeginWuLiuVendorsUpdate(csn, vendorStr, callback, asyncState)
    End Function
    
    Private Function OnEndWuLiuVendorsUpdate(ByVal result As System.IAsyncResult) As Object()
        ' End call for the update; InvokeAsync reports any exception it raises as the completion
        ' Error.
        Dim retVal As String = Me.EndWuLiuVendorsUpdate(result)
        ' One-element array so the reply string appears at Results index 0.
        Return New Object() {retVal}
    End Function
    
    Private Sub OnWuLiuVendorsUpdateCompleted(ByVal state As Object)
        ' The update event's backing field is tested so arguments are built only when someone
        ' listens.
        If (Not (Me.WuLiuVendorsUpdateCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Handlers receive the update result, error, cancellation flag and user state
            ' together.
            RaiseEvent WuLiuVendorsUpdateCompleted(Me, New WuLiuVendorsUpdateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub WuLiuVendorsUpdateAsync(ByVal csn As Integer, ByVal vendorStr As String)
        ' Starts an update with no user state.
        Me.WuLiuVendorsUpdateAsync(csn, vendorStr, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub WuLiuVendorsUpdateAsync(ByVal csn As Integer, ByVal vendorStr As String, ByVal userState As Object)
        ' Cached update delegates are created once and then reused by every later
        ' WuLiuVendorsUpdateAsync call.
        If (Me.onBeginWuLiuVendorsUpdateDelegate Is Nothing) Then
            Me.onBeginWuLiuVendorsUpdateDelegate = AddressOf Me.OnBeginWuLiuVendorsUpdate
        End If
        If (Me.onEndWuLiuVendorsUpdateDelegate Is Nothing) Then
            Me.onEndWuLiuVendorsUpdateDelegate = AddressOf Me.OnEndWuLiuVendorsUpdate
        End If
        If (Me.onWuLiuVendorsUpdateCompletedDelegate Is Nothing) Then
            Me.onWuLiuVendorsUpdateCompletedDelegate = AddressOf Me.OnWuLiuVendorsUpdateCompleted
        End If
        ' Hands InvokeAsync the packed {csn, vendorStr} array together with the begin, end and
        ' completed adapters for the update operation.
        Me.InvokeAsync(Me.onBeginWuLiuVendorsUpdateDelegate, New Object() {csn, vendorStr}, Me.onEndWuLiuVendorsUpdateDelegate, Me.onWuLiuVendorsUpdateCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function WuLiuVendorsDelete(ByVal request As VoiceBoxService.MainService.WuLiuVendorsDeleteRequest) As VoiceBoxService.MainService.WuLiuVendorsDeleteResponse Implements VoiceBoxService.MainService.MainServiceSoap.WuLiuVendorsDelete
        ' Message-contract form of the delete operation.
        Return MyBase.Channel.WuLiuVendorsDelete(request)
    End Function
    
    '''<remarks/>
    Public Function WuLiuVendorsDelete(ByVal csn As Integer, ByVal vendorStr As String) As String
        ' Delete also takes csn and vendorStr, packed into its own request and body types.
        Dim inValue As VoiceBoxService.MainService.WuLiuVendorsDeleteRequest = New VoiceBoxService.MainService.WuLiuVendorsDeleteRequest()
        inValue.Body = New VoiceBoxService.MainService.WuLiuVendorsDeleteRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vendorStr = vendorStr
        ' Interface cast reaches the channel-forwarding delete method.
        Dim retVal As VoiceBoxService.MainService.WuLiuVendorsDeleteResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).WuLiuVendorsDelete(inValue)
        ' Returns the delete reply string unchanged.
        Return retVal.Body.WuLiuVendorsDeleteResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginWuLiuVendorsDelete(ByVal request As VoiceBoxService.MainService.WuLiuVendorsDeleteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginWuLiuVendorsDelete
        ' Begins the delete on the channel; the caller finishes it with EndWuLiuVendorsDelete.
        Return MyBase.Channel.BeginWuLiuVendorsDelete(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginWuLiuVendorsDelete(ByVal csn As Integer, ByVal vendorStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.WuLiuVendorsDeleteRequest = New VoiceBoxService.MainService.WuLiuVendorsDeleteRequest()
        inValue.Body = New VoiceBoxService.MainService.WuLiuVendorsDeleteRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vendorStr = vendorStr
        ' The IAsyncResult identifies this particular delete call when it is ended.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginWuLiuVendorsDelete(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndWuLiuVendorsDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.WuLiuVendorsDeleteResponse
        ' Full delete response, or an exception if the delete call failed.
        Return MyBase.Channel.EndWuLiuVendorsDelete(result)
    End Function
    
    Private Function VoiceBoxService_MainService_MainServiceSoap_EndWuLiuVendorsDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.WuLiuVendorsDeleteResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndWuLiuVendorsDelete
        ' Satisfies the interface End member under a separate name, delegating to the public
        ' response-returning method.
        Return Me.MainService_MainServiceSoap_EndWuLiuVendorsDelete(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndWuLiuVendorsDelete(ByVal result As System.IAsyncResult) As String
        ' The same End path serves both the response form and the string form of delete.
        Dim retVal As VoiceBoxService.MainService.WuLiuVendorsDeleteResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndWuLiuVendorsDelete(result)
        Return retVal.Body.WuLiuVendorsDeleteResult
    End Function
    
    Private Function OnBeginWuLiuVendorsDelete(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Reads csn and vendorStr from the positions used by WuLiuVendorsDeleteAsync.
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim vendorStr As String = CType(inValues(1),String)
        Return Me.BeginWuLiuVendorsDelete(csn, vendorStr, callback, asyncState)
    End Function
    
    Private Function OnEndWuLiuVendorsDelete(ByVal result As System.IAsyncResult) As Object()
        ' Failures of the delete surface here and reach handlers through Error.
        Dim retVal As String = Me.EndWuLiuVendorsDelete(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnWuLiuVendorsDeleteCompleted(ByVal state As Object)
        ' No handler attached means nothing further happens for this completion.
        If (Not (Me.WuLiuVendorsDeleteCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Builds WuLiuVendorsDeleteCompletedEventArgs from the generic completion values.
            RaiseEvent WuLiuVendorsDeleteCompleted(Me, New WuLiuVendorsDeleteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub WuLiuVendorsDeleteAsync(ByVal csn As Integer, ByVal vendorStr As String)
        ' Starts a delete with no user state.
        Me.WuLiuVendorsDeleteAsync(csn, vendorStr, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub WuLiuVendorsDeleteAsync(ByVal csn As Integer, ByVal vendorStr As String, ByVal userState As Object)
        ' Cached delete delegates are created only while their fields are still Nothing.
        If (Me.onBeginWuLiuVendorsDeleteDelegate Is Nothing) Then
            Me.onBeginWuLiuVendorsDeleteDelegate = AddressOf Me.OnBeginWuLiuVendorsDelete
        End If
        If (Me.onEndWuLiuVendorsDeleteDelegate Is Nothing) Then
            Me.onEndWuLiuVendorsDeleteDelegate = AddressOf Me.OnEndWuLiuVendorsDelete
        End If
        If (Me.onWuLiuVendorsDeleteCompletedDelegate Is Nothing) Then
            Me.onWuLiuVendorsDeleteCompletedDelegate = AddressOf Me.OnWuLiuVendorsDeleteCompleted
        End If
        ' One delete call per invocation, with the arguments packed as {csn, vendorStr}.
        Me.InvokeAsync(Me.onBeginWuLiuVendorsDeleteDelegate, New Object() {csn, vendorStr}, Me.onEndWuLiuVendorsDeleteDelegate, Me.onWuLiuVendorsDeleteCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function AddUsersBatch(ByVal request As VoiceBoxService.MainService.AddUsersBatchRequest) As VoiceBoxService.MainService.AddUsersBatchResponse Implements VoiceBoxService.MainService.MainServiceSoap.AddUsersBatch
        ' Message-contract form of the batch user add, forwarded to the channel as given.
        Return MyBase.Channel.AddUsersBatch(request)
    End Function
    
    '''<remarks/>
    Public Function AddUsersBatch(ByVal csn As Integer, ByVal urlStr As String) As String
        ' The batch request carries csn and urlStr; urlStr is passed on without any checking here.
        Dim inValue As VoiceBoxService.MainService.AddUsersBatchRequest = New VoiceBoxService.MainService.AddUsersBatchRequest()
        inValue.Body = New VoiceBoxService.MainService.AddUsersBatchRequestBody()
        inValue.Body.csn = csn
        inValue.Body.urlStr = urlStr
        ' The interface cast reaches the message-contract AddUsersBatch and then the channel.
        Dim retVal As VoiceBoxService.MainService.AddUsersBatchResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).AddUsersBatch(inValue)
        ' Returns the batch reply string from the response body.
        Return retVal.Body.AddUsersBatchResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginAddUsersBatch(ByVal request As VoiceBoxService.MainService.AddUsersBatchRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginAddUsersBatch
        ' Begins the batch call; EndAddUsersBatch finishes it.
        Return MyBase.Channel.BeginAddUsersBatch(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginAddUsersBatch(ByVal csn As Integer, ByVal urlStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.AddUsersBatchRequest = New VoiceBoxService.MainService.AddUsersBatchRequest()
        inValue.Body = New VoiceBoxService.MainService.AddUsersBatchRequestBody()
        inValue.Body.csn = csn
        inValue.Body.urlStr = urlStr
        ' The returned IAsyncResult must go to EndAddUsersBatch on this same client.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginAddUsersBatch(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndAddUsersBatch(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.AddUsersBatchResponse
        ' Full batch response, or the exception of a failed call.
        Return MyBase.Channel.EndAddUsersBatch(result)
    End Function
    
    Private Function VoiceBoxService_MainService_MainServiceSoap_EndAddUsersBatch(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.AddUsersBatchResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndAddUsersBatch
        ' Private name for the interface End member, because the public EndAddUsersBatch returns
        ' String.
        Return Me.MainService_MainServiceSoap_EndAddUsersBatch(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndAddUsersBatch(ByVal result As System.IAsyncResult) As String
        ' The interface End call consumes the IAsyncResult from BeginAddUsersBatch.
        Dim retVal As VoiceBoxService.MainService.AddUsersBatchResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndAddUsersBatch(result)
        Return retVal.Body.AddUsersBatchResult
    End Function
    
    Private Function OnBeginAddUsersBatch(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Index 0 is csn and index 1 urlStr, matching the array that the Async form passes to
        ' InvokeAsync.
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim urlStr As String = CType(inValues(1),String)
        ' Starts the batch through the typed Begin overload so the request is built exactly as for
        ' a direct Begin call.
        Return Me.BeginAddUsersBatch(csn, urlStr, callback, asyncState)
    End Function
    
    Private Function OnEndAddUsersBatch(ByVal result As System.IAsyncResult) As Object()
        ' Exceptions from the batch call surface here and are reported as Error.
        Dim retVal As String = Me.EndAddUsersBatch(result)
        ' Wraps the reply string so that it lands at Results index 0.
        Return New Object() {retVal}
    End Function
    
    Private Sub OnAddUsersBatchCompleted(ByVal state As Object)
        ' Skips building event arguments when AddUsersBatchCompleted has no handler.
        If (Not (Me.AddUsersBatchCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Handlers receive the batch result together with error, cancellation and user state.
            RaiseEvent AddUsersBatchCompleted(Me, New AddUsersBatchCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddUsersBatchAsync(ByVal csn As Integer, ByVal urlStr As String)
        ' Starts a batch call with Nothing as user state, so completions from this overload carry
        ' no caller tag.
        Me.AddUsersBatchAsync(csn, urlStr, Nothing)
    End Sub
    
End Class

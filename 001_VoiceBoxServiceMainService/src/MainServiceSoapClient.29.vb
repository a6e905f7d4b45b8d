' Wraps a set of remote SOAP operations behind three calling styles each: a blocking call, a
' Begin/End pair and an event-based ...Async method. The blocking call packs plain arguments into
' a request message and returns only the string result. Every typed call is routed through the
' contract interface to ClientBase's Channel, so all three styles end up on the same channel. The
' event-based path hands ClientBase.InvokeAsync three delegates per operation: an OnBegin method
' that unpacks an object array into the Begin overload, an OnEnd method that wraps the End result
' in a one-element array, and an On...Completed method that raises the operation's own event.
' Those delegates are cached in per-operation fields on first use, and the array built in each
' ...Async method must keep the positions its OnBegin method reads.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Begin step handed to InvokeAsync. It reads the single argument from index 0 of the array
    ''' packed in GetAllVehicleRegInfoNoZipPublicAsync and starts the call through the typed Begin
    ''' overload. The callback and asyncState come from ClientBase and are passed on unchanged so
    ''' the base class can finish the operation itself.
    ''' </summary>
    Private Function OnBeginGetAllVehicleRegInfoNoZipPublic(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' With Option Strict On the Object element needs an explicit CType; a boxed Integer placed
        ' at index 0 unboxes directly back to csn.
        Dim csn As Integer = CType(inValues(0),Integer)
        Return Me.BeginGetAllVehicleRegInfoNoZipPublic(csn, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End step for InvokeAsync: it finishes the call and returns the string result as element 0 of
    ''' an object array, which the base class hands to the completed handler as e.Results.
    ''' </summary>
    Private Function OnEndGetAllVehicleRegInfoNoZipPublic(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetAllVehicleRegInfoNoZipPublic(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Runs when InvokeAsync reports completion; state is the base class's
    ''' InvokeAsyncCompletedEventArgs carrying Results, Error, Cancelled and the caller's UserState.
    ''' </summary>
    Private Sub OnGetAllVehicleRegInfoNoZipPublicCompleted(ByVal state As Object)
        ' The implicit event backing field is Nothing while nobody has subscribed, so in that case
        ' the state is neither cast nor rewrapped and the result is simply dropped.
        If (Not (Me.GetAllVehicleRegInfoNoZipPublicCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through unchanged, so a failed call
            ' reaches subscribers through the Error property rather than as a thrown exception.
            RaiseEvent GetAllVehicleRegInfoNoZipPublicCompleted(Me, New GetAllVehicleRegInfoNoZipPublicCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without a user token; subscribers receive Nothing as UserState.
    ''' </summary>
    Public Sub GetAllVehicleRegInfoNoZipPublicAsync(ByVal csn As Integer)
        Me.GetAllVehicleRegInfoNoZipPublicAsync(csn, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the event-based call: it fills the three delegate fields on first use, then lets
    ''' ClientBase.InvokeAsync run Begin, End and the completion handler. The result arrives through
    ''' the GetAllVehicleRegInfoNoZipPublicCompleted event, not as a return value.
    ''' </summary>
    Public Sub GetAllVehicleRegInfoNoZipPublicAsync(ByVal csn As Integer, ByVal userState As Object)
        ' Each delegate field is filled once and reused by later calls on this client instance, so
        ' repeated calls do not create new delegates.
        If (Me.onBeginGetAllVehicleRegInfoNoZipPublicDelegate Is Nothing) Then
            Me.onBeginGetAllVehicleRegInfoNoZipPublicDelegate = AddressOf Me.OnBeginGetAllVehicleRegInfoNoZipPublic
        End If
        If (Me.onEndGetAllVehicleRegInfoNoZipPublicDelegate Is Nothing) Then
            Me.onEndGetAllVehicleRegInfoNoZipPublicDelegate = AddressOf Me.OnEndGetAllVehicleRegInfoNoZipPublic
        End If
        If (Me.onGetAllVehicleRegInfoNoZipPublicCompletedDelegate Is Nothing) Then
            Me.onGetAllVehicleRegInfoNoZipPublicCompletedDelegate = AddressOf Me.OnGetAllVehicleRegInfoNoZipPublicCompleted
        End If
        ' The one-element array {csn} is what OnBeginGetAllVehicleRegInfoNoZipPublic reads at
        ' index 0. userState comes back untouched in the completed event, which lets a caller tell
        ' overlapping calls apart.
        MyBase.InvokeAsync(Me.onBeginGetAllVehicleRegInfoNoZipPublicDelegate, New Object() {csn}, Me.onEndGetAllVehicleRegInfoNoZipPublicDelegate, Me.onGetAllVehicleRegInfoNoZipPublicCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level contract member that forwards the whole request object to the channel and
    ''' returns the whole response. The Advanced attribute lets editors hide it in favour of the
    ''' plain-argument overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function VehicleRegInfoInsert(ByVal request As VoiceBoxService.MainService.VehicleRegInfoInsertRequest) As VoiceBoxService.MainService.VehicleRegInfoInsertResponse Implements VoiceBoxService.MainService.MainServiceSoap.VehicleRegInfoInsert
        Return MyBase.Channel.VehicleRegInfoInsert(request)
    End Function
    
    ''' <summary>
    ''' Blocking call with plain arguments. It builds a request whose Body holds csn and viStr,
    ''' sends it through the contract method above, and returns only the string result taken from
    ''' the response Body.
    ''' </summary>
    Public Function VehicleRegInfoInsert(ByVal csn As Integer, ByVal viStr As String) As String
        Dim inValue As VoiceBoxService.MainService.VehicleRegInfoInsertRequest = New VoiceBoxService.MainService.VehicleRegInfoInsertRequest()
        ' The Body object must exist before its fields are assigned, because csn and viStr are
        ' members of the body and not of the request wrapper.
        inValue.Body = New VoiceBoxService.MainService.VehicleRegInfoInsertRequestBody()
        inValue.Body.csn = csn
        inValue.Body.viStr = viStr
        ' The cast to the contract interface dispatches to the Implements method, which is the one
        ' that forwards to Channel.
        Dim retVal As VoiceBoxService.MainService.VehicleRegInfoInsertResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).VehicleRegInfoInsert(inValue)
        Return retVal.Body.VehicleRegInfoInsertResult
    End Function
    
    ''' <summary>
    ''' Begin half of the message-level contract. It returns the channel's IAsyncResult, which must
    ''' later be given to the matching End call to obtain the response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginVehicleRegInfoInsert(ByVal request As VoiceBoxService.MainService.VehicleRegInfoInsertRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginVehicleRegInfoInsert
        Return MyBase.Channel.BeginVehicleRegInfoInsert(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Begin overload with plain arguments. It builds the same request as the blocking
    ''' VehicleRegInfoInsert and starts it through the contract's Begin method, and
    ''' EndVehicleRegInfoInsert below finishes it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginVehicleRegInfoInsert(ByVal csn As Integer, ByVal viStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.VehicleRegInfoInsertRequest = New VoiceBoxService.MainService.VehicleRegInfoInsertRequest()
        inValue.Body = New VoiceBoxService.MainService.VehicleRegInfoInsertRequestBody()
        inValue.Body.csn = csn
        inValue.Body.viStr = viStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginVehicleRegInfoInsert(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The contract's End method carries a distinct name because the public EndVehicleRegInfoInsert
    ''' takes the same IAsyncResult parameter and differs only in return type, which Visual Basic
    ''' does not allow as an overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndVehicleRegInfoInsert(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.VehicleRegInfoInsertResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndVehicleRegInfoInsert
        Return MyBase.Channel.EndVehicleRegInfoInsert(result)
    End Function
    
    ''' <summary>
    ''' Finishes a call started by either Begin overload and returns only the string result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndVehicleRegInfoInsert(ByVal result As System.IAsyncResult) As String
        ' The interface cast is required here: without it the name would resolve to this same
        ' method and recurse instead of reaching the channel.
        Dim retVal As VoiceBoxService.MainService.VehicleRegInfoInsertResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndVehicleRegInfoInsert(result)
        Return retVal.Body.VehicleRegInfoInsertResult
    End Function
    
    ''' <summary>
    ''' Unpacks the two-element array from VehicleRegInfoInsertAsync. Index 0 must hold csn and
    ''' index 1 viStr, matching the order {csn, viStr} used there.
    ''' </summary>
    Private Function OnBeginVehicleRegInfoInsert(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        ' CType of Nothing to String yields Nothing, so a Nothing viStr reaches the request body
        ' unchanged.
        Dim viStr As String = CType(inValues(1),String)
        Return Me.BeginVehicleRegInfoInsert(csn, viStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the string result as the single element of the Results array that InvokeAsync passes
    ''' to OnVehicleRegInfoInsertCompleted.
    ''' </summary>
    Private Function OnEndVehicleRegInfoInsert(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndVehicleRegInfoInsert(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Converts the base completion args into VehicleRegInfoInsertCompletedEventArgs, and does so
    ''' only when the event has subscribers.
    ''' </summary>
    Private Sub OnVehicleRegInfoInsertCompleted(ByVal state As Object)
        If (Not (Me.VehicleRegInfoInsertCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent VehicleRegInfoInsertCompleted(Me, New VehicleRegInfoInsertCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards with Nothing as the user token.
    ''' </summary>
    Public Sub VehicleRegInfoInsertAsync(ByVal csn As Integer, ByVal viStr As String)
        Me.VehicleRegInfoInsertAsync(csn, viStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based insert: it prepares the cached delegates and starts the call, and the outcome
    ''' arrives through VehicleRegInfoInsertCompleted. For example, calling with csn 5 and viStr "x"
    ''' packs {5, "x"}, which OnBeginVehicleRegInfoInsert reads back as csn 5 and viStr "x".
    ''' </summary>
    Public Sub VehicleRegInfoInsertAsync(ByVal csn As Integer, ByVal viStr As String, ByVal userState As Object)
        If (Me.onBeginVehicleRegInfoInsertDelegate Is Nothing) Then
            Me.onBeginVehicleRegInfoInsertDelegate = AddressOf Me.OnBeginVehicleRegInfoInsert
        End If
        If (Me.onEndVehicleRegInfoInsertDelegate Is Nothing) Then
            Me.onEndVehicleRegInfoInsertDelegate = AddressOf Me.OnEndVehicleRegInfoInsert
        End If
        If (Me.onVehicleRegInfoInsertCompletedDelegate Is Nothing) Then
            Me.onVehicleRegInfoInsertCompletedDelegate = AddressOf Me.OnVehicleRegInfoInsertCompleted
        End If
        ' The argument order here is shared with OnBeginVehicleRegInfoInsert, so adding a
        ' parameter means extending both this array and the index reads there.
        MyBase.InvokeAsync(Me.onBeginVehicleRegInfoInsertDelegate, New Object() {csn, viStr}, Me.onEndVehicleRegInfoInsertDelegate, Me.onVehicleRegInfoInsertCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level update: it passes the request straight to the channel and returns the full
    ''' response object.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function VehicleRegInfoUpdate(ByVal request As VoiceBoxService.MainService.VehicleRegInfoUpdateRequest) As VoiceBoxService.MainService.VehicleRegInfoUpdateResponse Implements VoiceBoxService.MainService.MainServiceSoap.VehicleRegInfoUpdate
        Return MyBase.Channel.VehicleRegInfoUpdate(request)
    End Function
    
    ''' <summary>
    ''' Blocking update with plain arguments. It has the same shape as the insert call, but uses the
    ''' update request and body types and returns VehicleRegInfoUpdateResult.
    ''' </summary>
    Public Function VehicleRegInfoUpdate(ByVal csn As Integer, ByVal viStr As String) As String
        Dim inValue As VoiceBoxService.MainService.VehicleRegInfoUpdateRequest = New VoiceBoxService.MainService.VehicleRegInfoUpdateRequest()
        inValue.Body = New VoiceBoxService.MainService.VehicleRegInfoUpdateRequestBody()
        inValue.Body.csn = csn
        inValue.Body.viStr = viStr
        ' Routed through the interface so the call reaches the Implements method and, from there,
        ' Channel.
        Dim retVal As VoiceBoxService.MainService.VehicleRegInfoUpdateResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).VehicleRegInfoUpdate(inValue)
        Return retVal.Body.VehicleRegInfoUpdateResult
    End Function
    
    ''' <summary>
    ''' Message-level Begin for the update. The IAsyncResult it returns belongs to the channel and
    ''' must be finished by the update's End method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginVehicleRegInfoUpdate(ByVal request As VoiceBoxService.MainService.VehicleRegInfoUpdateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginVehicleRegInfoUpdate
        Return MyBase.Channel.BeginVehicleRegInfoUpdate(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Plain-argument Begin for the update. It builds the request just as the blocking overload
    ''' does, so both paths send identical bodies for the same csn and viStr.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginVehicleRegInfoUpdate(ByVal csn As Integer, ByVal viStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.VehicleRegInfoUpdateRequest = New VoiceBoxService.MainService.VehicleRegInfoUpdateRequest()
        inValue.Body = New VoiceBoxService.MainService.VehicleRegInfoUpdateRequestBody()
        inValue.Body.csn = csn
        inValue.Body.viStr = viStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginVehicleRegInfoUpdate(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Given a separate name because the public String-returning EndVehicleRegInfoUpdate has the
    ''' same parameter list and differs only in return type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndVehicleRegInfoUpdate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.VehicleRegInfoUpdateResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndVehicleRegInfoUpdate
        Return MyBase.Channel.EndVehicleRegInfoUpdate(result)
    End Function
    
    ''' <summary>
    ''' Completes an update started by either Begin overload; the interface cast avoids resolving to
    ''' this method again.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndVehicleRegInfoUpdate(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.VehicleRegInfoUpdateResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndVehicleRegInfoUpdate(result)
        Return retVal.Body.VehicleRegInfoUpdateResult
    End Function
    
    ''' <summary>
    ''' Reads csn from index 0 and viStr from index 1 of the array packed in
    ''' VehicleRegInfoUpdateAsync; the two orders must stay in step.
    ''' </summary>
    Private Function OnBeginVehicleRegInfoUpdate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim viStr As String = CType(inValues(1),String)
        Return Me.BeginVehicleRegInfoUpdate(csn, viStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The one-element array returned here becomes e.Results in OnVehicleRegInfoUpdateCompleted.
    ''' </summary>
    Private Function OnEndVehicleRegInfoUpdate(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndVehicleRegInfoUpdate(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises VehicleRegInfoUpdateCompleted only when a handler is attached, carrying over error,
    ''' cancellation and user token from the base args.
    ''' </summary>
    Private Sub OnVehicleRegInfoUpdateCompleted(ByVal state As Object)
        If (Not (Me.VehicleRegInfoUpdateCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent VehicleRegInfoUpdateCompleted(Me, New VehicleRegInfoUpdateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards with Nothing as the user token.
    ''' </summary>
    Public Sub VehicleRegInfoUpdateAsync(ByVal csn As Integer, ByVal viStr As String)
        Me.VehicleRegInfoUpdateAsync(csn, viStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based update. It caches the three update delegates on first use and hands them with
    ''' the packed arguments to InvokeAsync, so the result comes back only through the completed
    ''' event.
    ''' </summary>
    Public Sub VehicleRegInfoUpdateAsync(ByVal csn As Integer, ByVal viStr As String, ByVal userState As Object)
        If (Me.onBeginVehicleRegInfoUpdateDelegate Is Nothing) Then
            Me.onBeginVehicleRegInfoUpdateDelegate = AddressOf Me.OnBeginVehicleRegInfoUpdate
        End If
        If (Me.onEndVehicleRegInfoUpdateDelegate Is Nothing) Then
            Me.onEndVehicleRegInfoUpdateDelegate = AddressOf Me.OnEndVehicleRegInfoUpdate
        End If
        If (Me.onVehicleRegInfoUpdateCompletedDelegate Is Nothing) Then
            Me.onVehicleRegInfoUpdateCompletedDelegate = AddressOf Me.OnVehicleRegInfoUpdateCompleted
        End If
        ' {csn, viStr} must keep the order read by OnBeginVehicleRegInfoUpdate.
        MyBase.InvokeAsync(Me.onBeginVehicleRegInfoUpdateDelegate, New Object() {csn, viStr}, Me.onEndVehicleRegInfoUpdateDelegate, Me.onVehicleRegInfoUpdateCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level delete, passed directly to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function VehicleRegInfoDelete(ByVal request As VoiceBoxService.MainService.VehicleRegInfoDeleteRequest) As VoiceBoxService.MainService.VehicleRegInfoDeleteResponse Implements VoiceBoxService.MainService.MainServiceSoap.VehicleRegInfoDelete
        Return MyBase.Channel.VehicleRegInfoDelete(request)
    End Function
    
    ''' <summary>
    ''' Blocking delete with plain arguments. It fills a fresh request body with csn and viStr and
    ''' returns VehicleRegInfoDeleteResult from the response body.
    ''' </summary>
    Public Function VehicleRegInfoDelete(ByVal csn As Integer, ByVal viStr As String) As String
        Dim inValue As VoiceBoxService.MainService.VehicleRegInfoDeleteRequest = New VoiceBoxService.MainService.VehicleRegInfoDeleteRequest()
        inValue.Body = New VoiceBoxService.MainService.VehicleRegInfoDeleteRequestBody()
        inValue.Body.csn = csn
        inValue.Body.viStr = viStr
        Dim retVal As VoiceBoxService.MainService.VehicleRegInfoDeleteResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).VehicleRegInfoDelete(inValue)
        Return retVal.Body.VehicleRegInfoDeleteResult
    End Function
    
    ''' <summary>
    ''' Message-level Begin for the delete; its IAsyncResult is completed through the contract's End
    ''' method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginVehicleRegInfoDelete(ByVal request As VoiceBoxService.MainService.VehicleRegInfoDeleteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginVehicleRegInfoDelete
        Return MyBase.Channel.BeginVehicleRegInfoDelete(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Plain-argument Begin for the delete. It builds the request body exactly as the blocking
    ''' delete does and starts it through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginVehicleRegInfoDelete(ByVal csn As Integer, ByVal viStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.VehicleRegInfoDeleteRequest = New VoiceBoxService.MainService.VehicleRegInfoDeleteRequest()
        inValue.Body = New VoiceBoxService.MainService.VehicleRegInfoDeleteRequestBody()
        inValue.Body.csn = csn
        inValue.Body.viStr = viStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginVehicleRegInfoDelete(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Distinct name for the contract's End method, since the String-returning
    ''' EndVehicleRegInfoDelete takes the same parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndVehicleRegInfoDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.VehicleRegInfoDeleteResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndVehicleRegInfoDelete
        Return MyBase.Channel.EndVehicleRegInfoDelete(result)
    End Function
    
    ''' <summary>
    ''' Returns only the string result of a finished delete; the interface cast reaches the contract
    ''' method rather than this one.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndVehicleRegInfoDelete(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.VehicleRegInfoDeleteResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndVehicleRegInfoDelete(result)
        Return retVal.Body.VehicleRegInfoDeleteResult
    End Function
    
    ''' <summary>
    ''' Index 0 is csn and index 1 is viStr, the order packed by VehicleRegInfoDeleteAsync.
    ''' </summary>
    Private Function OnBeginVehicleRegInfoDelete(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim viStr As String = CType(inValues(1),String)
        Return Me.BeginVehicleRegInfoDelete(csn, viStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the delete result for InvokeAsync as a one-element Results array.
    ''' </summary>
    Private Function OnEndVehicleRegInfoDelete(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndVehicleRegInfoDelete(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Converts the base completion args into VehicleRegInfoDeleteCompletedEventArgs, and only when
    ''' the event has subscribers.
    ''' </summary>
    Private Sub OnVehicleRegInfoDeleteCompleted(ByVal state As Object)
        If (Not (Me.VehicleRegInfoDeleteCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent VehicleRegInfoDeleteCompleted(Me, New VehicleRegInfoDeleteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards with Nothing as the user token.
    ''' </summary>
    Public Sub VehicleRegInfoDeleteAsync(ByVal csn As Integer, ByVal viStr As String)
        Me.VehicleRegInfoDeleteAsync(csn, viStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based delete. It fills the delete delegate fields on first use and starts the call
    ''' through InvokeAsync, with the result reported by VehicleRegInfoDeleteCompleted.
    ''' </summary>
    Public Sub VehicleRegInfoDeleteAsync(ByVal csn As Integer, ByVal viStr As String, ByVal userState As Object)
        If (Me.onBeginVehicleRegInfoDeleteDelegate Is Nothing) Then
            Me.onBeginVehicleRegInfoDeleteDelegate = AddressOf Me.OnBeginVehicleRegInfoDelete
        End If
        If (Me.onEndVehicleRegInfoDeleteDelegate Is Nothing) Then
            Me.onEndVehicleRegInfoDeleteDelegate = AddressOf Me.OnEndVehicleRegInfoDelete
        End If
        If (Me.onVehicleRegInfoDeleteCompletedDelegate Is Nothing) Then
            Me.onVehicleRegInfoDeleteCompletedDelegate = AddressOf Me.OnVehicleRegInfoDeleteCompleted
        End If
        ' {csn, viStr} here must match the index reads in OnBeginVehicleRegInfoDelete.
        MyBase.InvokeAsync(Me.onBeginVehicleRegInfoDeleteDelegate, New Object() {csn, viStr}, Me.onEndVehicleRegInfoDeleteDelegate, Me.onVehicleRegInfoDeleteCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level lookup by terminal id, passed straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetAccAlertSetByTerminalid(ByVal request As VoiceBoxService.MainService.GetAccAlertSetByTerminalidRequest) As VoiceBoxService.MainService.GetAccAlertSetByTerminalidResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetAccAlertSetByTerminalid
        Return MyBase.Channel.GetAccAlertSetByTerminalid(request)
    End Function
    
    ''' <summary>
    ''' Blocking lookup with plain arguments. Its second body field is terminalid rather than viStr,
    ''' and it returns GetAccAlertSetByTerminalidResult from the response body.
    ''' </summary>
    Public Function GetAccAlertSetByTerminalid(ByVal csn As Integer, ByVal terminalid As String) As String
        Dim inValue As VoiceBoxService.MainService.GetAccAlertSetByTerminalidRequest = New VoiceBoxService.MainService.GetAccAlertSetByTerminalidRequest()
        inValue.Body = New VoiceBoxService.MainService.GetAccAlertSetByTerminalidRequestBody()
        inValue.Body.csn = csn
        inValue.Body.terminalid = terminalid
        Dim retVal As VoiceBoxService.MainService.GetAccAlertSetByTerminalidResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetAccAlertSetByTerminalid(inValue)
        Return retVal.Body.GetAccAlertSetByTerminalidResult
    End Function
    
    ''' <summary>
    ''' Message-level Begin for the lookup; the channel's IAsyncResult is finished by the contract's
    ''' End method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetAccAlertSetByTerminalid(ByVal request As VoiceBoxService.MainService.GetAccAlertSetByTerminalidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetAccAlertSetByTerminalid
        Return MyBase.Channel.BeginGetAccAlertSetByTerminalid(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Plain-argument Begin for the lookup. It builds the same request body as the blocking
    ''' overload and starts it through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetAccAlertSetByTerminalid(ByVal csn As Integer, ByVal terminalid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetAccAlertSetByTerminalidRequest = New VoiceBoxService.MainService.GetAccAlertSetByTerminalidRequest()
        inValue.Body = New VoiceBoxService.MainService.GetAccAlertSetByTerminalidRequestBody()
        inValue.Body.csn = csn
        inValue.Body.terminalid = terminalid
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetAccAlertSetByTerminalid(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Separately named because the String-returning EndGetAccAlertSetByTerminalid has the same
    ''' parameter list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetAccAlertSetByTerminalid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetAccAlertSetByTerminalidResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetAccAlertSetByTerminalid
        Return MyBase.Channel.EndGetAccAlertSetByTerminalid(result)
    End Function
    
    ''' <summary>
    ''' Finishes a lookup started by either Begin overload and returns only its string result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetAccAlertSetByTerminalid(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetAccAlertSetByTerminalidResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetAccAlertSetByTerminalid(result)
        Return retVal.Body.GetAccAlertSetByTerminalidResult
    End Function
    
    ''' <summary>
    ''' Reads csn at index 0 and terminalid at index 1, the order packed by
    ''' GetAccAlertSetByTerminalidAsync.
    ''' </summary>
    Private Function OnBeginGetAccAlertSetByTerminalid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim terminalid As String = CType(inValues(1),String)
        Return Me.BeginGetAccAlertSetByTerminalid(csn, terminalid, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Places the lookup result at index 0 of the Results array handed to the completed handler.
    ''' </summary>
    Private Function OnEndGetAccAlertSetByTerminalid(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetAccAlertSetByTerminalid(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetAccAlertSetByTerminalidCompleted only when a handler is attached, passing the base
    ''' result, error, cancellation flag and user token through.
    ''' </summary>
    Private Sub OnGetAccAlertSetByTerminalidCompleted(ByVal state As Object)
        If (Not (Me.GetAccAlertSetByTerminalidCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetAccAlertSetByTerminalidCompleted(Me, New GetAccAlertSetByTerminalidCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards with Nothing as the user token.
    ''' </summary>
    Public Sub GetAccAlertSetByTerminalidAsync(ByVal csn As Integer, ByVal terminalid As String)
        Me.GetAccAlertSetByTerminalidAsync(csn, terminalid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based lookup. It caches the three lookup delegates on first use and lets InvokeAsync
    ''' drive Begin, End and completion.
    ''' </summary>
    Public Sub GetAccAlertSetByTerminalidAsync(ByVal csn As Integer, ByVal terminalid As String, ByVal userState As Object)
        If (Me.onBeginGetAccAlertSetByTerminalidDelegate Is Nothing) Then
            Me.onBeginGetAccAlertSetByTerminalidDelegate = AddressOf Me.OnBeginGetAccAlertSetByTerminalid
        End If
        If (Me.onEndGetAccAlertSetByTerminalidDelegate Is Nothing) Then
            Me.onEndGetAccAlertSetByTerminalidDelegate = AddressOf Me.OnEndGetAccAlertSetByTerminalid
        End If
        If (Me.onGetAccAlertSetByTerminalidCompletedDelegate Is Nothing) Then
            Me.onGetAccAlertSetByTerminalidCompletedDelegate = AddressOf Me.OnGetAccAlertSetByTerminalidCompleted
        End If
        ' {csn, terminalid} must keep the order read by OnBeginGetAccAlertSetByTerminalid.
        MyBase.InvokeAsync(Me.onBeginGetAccAlertSetByTerminalidDelegate, New Object() {csn, terminalid}, Me.onEndGetAccAlertSetByTerminalidDelegate, Me.onGetAccAlertSetByTerminalidCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level call carrying three values, passed directly to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function AddFiveDataWithDetail(ByVal request As VoiceBoxService.MainService.AddFiveDataWithDetailRequest) As VoiceBoxService.MainService.AddFiveDataWithDetailResponse Implements VoiceBoxService.MainService.MainServiceSoap.AddFiveDataWithDetail
        Return MyBase.Channel.AddFiveDataWithDetail(request)
    End Function
    
    ''' <summary>
    ''' Blocking call with three plain arguments. It fills csn, fdStr and fdeListStr into a fresh
    ''' body and returns AddFiveDataWithDetailResult.
    ''' </summary>
    Public Function AddFiveDataWithDetail(ByVal csn As Integer, ByVal fdStr As String, ByVal fdeListStr As String) As String
        Dim inValue As VoiceBoxService.MainService.AddFiveDataWithDetailRequest = New VoiceBoxService.MainService.AddFiveDataWithDetailRequest()
        inValue.Body = New VoiceBoxService.MainService.AddFiveDataWithDetailRequestBody()
        inValue.Body.csn = csn
        inValue.Body.fdStr = fdStr
        inValue.Body.fdeListStr = fdeListStr
        Dim retVal As VoiceBoxService.MainService.AddFiveDataWithDetailResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).AddFiveDataWithDetail(inValue)
        Return retVal.Body.AddFiveDataWithDetailResult
    End Function
    
    ''' <summary>
    ''' Message-level Begin for the three-value call; its IAsyncResult is completed through the
    ''' contract's End method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginAddFiveDataWithDetail(ByVal request As VoiceBoxService.MainService.AddFiveDataWithDetailRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginAddFiveDataWithDetail
        Return MyBase.Channel.BeginAddFiveDataWithDetail(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Plain-argument Begin with three values. It builds the request exactly as the blocking
    ''' overload does before starting it through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginAddFiveDataWithDetail(ByVal csn As Integer, ByVal fdStr As String, ByVal fdeListStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.AddFiveDataWithDetailRequest = New VoiceBoxService.MainService.AddFiveDataWithDetailRequest()
        inValue.Body = New VoiceBoxService.MainService.AddFiveDataWithDetailRequestBody()
        inValue.Body.csn = csn
        inValue.Body.fdStr = fdStr
        inValue.Body.fdeListStr = fdeListStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginAddFiveDataWithDetail(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Distinct name because the String-returning EndAddFiveDataWithDetail takes the same
    ''' IAsyncResult parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndAddFiveDataWithDetail(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.AddFiveDataWithDetailResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndAddFiveDataWithDetail
        Return MyBase.Channel.EndAddFiveDataWithDetail(result)
    End Function
    
    ''' <summary>
    ''' Completes the three-value call and returns its string result; the interface cast reaches the
    ''' contract method rather than this one.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndAddFiveDataWithDetail(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.AddFiveDataWithDetailResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndAddFiveDataWithDetail(result)
        Return retVal.Body.AddFiveDataWithDetailResult
    End Function
    
    ''' <summary>
    ''' Reads three positions: csn at 0, fdStr at 1 and fdeListStr at 2. For example, an array {7,
    ''' "a", "b"} starts the call with csn 7, fdStr "a" and fdeListStr "b".
    ''' </summary>
    Private Function OnBeginAddFiveDataWithDetail(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim fdStr As String = CType(inValues(1),String)
        Dim fdeListStr As String = CType(inValues(2),String)
        Return Me.BeginAddFiveDataWithDetail(csn, fdStr, fdeListStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the result as the single Results element for the completed handler.
    ''' </summary>
    Private Function OnEndAddFiveDataWithDetail(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndAddFiveDataWithDetail(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Converts the base completion args into AddFiveDataWithDetailCompletedEventArgs, and only
    ''' when the event has subscribers.
    ''' </summary>
    Private Sub OnAddFiveDataWithDetailCompleted(ByVal state As Object)
        If (Not (Me.AddFiveDataWithDetailCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent AddFiveDataWithDetailCompleted(Me, New AddFiveDataWithDetailCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards the three arguments with Nothing as the user token, so subscribers receive Nothing
    ''' as UserState.
    ''' </summary>
    Public Sub AddFiveDataWithDetailAsync(ByVal csn As Integer, ByVal fdStr As String, ByVal fdeListStr As String)
        Me.AddFiveDataWithDetailAsync(csn, fdStr, fdeListStr, Nothing)
    End Sub
    
End Class

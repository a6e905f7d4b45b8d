' Client-side members that turn plain arguments into SOAP request wrappers, send them over the WCF
' channel held by ClientBase, and unwrap the single string each reply carries. Each operation here
' comes in up to three styles: a blocking call, a Begin/End pair in the IAsyncResult pattern, and
' an event-based Async method driven by ClientBase.InvokeAsync. The flattened overloads build a
' request, then cast Me to MainServiceSoap so the call lands on the interface-implementing member,
' which is the one that touches Channel. In the event-based path the arguments travel boxed in an
' Object array to a private OnBegin method, and the reply comes back through OnEnd as a
' one-element array. A Completed method then raises the public event, using delegates that are
' cached in instance fields and created on first use.
Option Strict On
Option Explicit On


Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Event-based start of the departure/destination query: it returns at once, and the outcome
    ''' arrives later through the matching Completed event, carrying userState unchanged so a caller
    ''' can tell overlapping calls apart.
    ''' </summary>
    Public Sub HistoryRoadinfoByDepDestAsync(ByVal csn As Integer, ByVal departure As String, ByVal destination As String, ByVal sortRule As Integer, ByVal userState As Object)
        ' Each of the three delegates is built only when its field is still Nothing, so the first
        ' call creates them and later calls on the same client reuse the same instances.
        If (Me.onBeginHistoryRoadinfoByDepDestDelegate Is Nothing) Then
            Me.onBeginHistoryRoadinfoByDepDestDelegate = AddressOf Me.OnBeginHistoryRoadinfoByDepDest
        End If
        If (Me.onEndHistoryRoadinfoByDepDestDelegate Is Nothing) Then
            Me.onEndHistoryRoadinfoByDepDestDelegate = AddressOf Me.OnEndHistoryRoadinfoByDepDest
        End If
        If (Me.onHistoryRoadinfoByDepDestCompletedDelegate Is Nothing) Then
            Me.onHistoryRoadinfoByDepDestCompletedDelegate = AddressOf Me.OnHistoryRoadinfoByDepDestCompleted
        End If
        ' The four values are boxed into the array in a fixed order (csn, departure, destination,
        ' sortRule); the begin delegate reads them back by position, so this order and that
        ' method's indexes must change together.
        MyBase.InvokeAsync(Me.onBeginHistoryRoadinfoByDepDestDelegate, New Object() {csn, departure, destination, sortRule}, Me.onEndHistoryRoadinfoByDepDestDelegate, Me.onHistoryRoadinfoByDepDestCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface implementation of the blocking call: it hands the ready-made request wrapper
    ''' straight to the channel and returns the raw response wrapper, so any fault or communication
    ''' exception from the channel reaches the caller unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function HistoryRoadinfoListNoData(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoListNoDataRequest) As VoiceBoxService.MainService.HistoryRoadinfoListNoDataResponse Implements VoiceBoxService.MainService.MainServiceSoap.HistoryRoadinfoListNoData
        Return MyBase.Channel.HistoryRoadinfoListNoData(request)
    End Function
    
    ''' <summary>
    ''' Convenience form of the blocking call: it builds a request with a fresh body, copies the
    ''' four arguments into it, and returns only the result string from the reply.
    ''' </summary>
    Public Function HistoryRoadinfoListNoData(ByVal csn As Integer, ByVal departureName As String, ByVal destinationsName As String, ByVal vt As Integer) As String
        Dim inValue As VoiceBoxService.MainService.HistoryRoadinfoListNoDataRequest = New VoiceBoxService.MainService.HistoryRoadinfoListNoDataRequest()
        inValue.Body = New VoiceBoxService.MainService.HistoryRoadinfoListNoDataRequestBody()
        inValue.Body.csn = csn
        inValue.Body.departureName = departureName
        inValue.Body.destinationsName = destinationsName
        inValue.Body.vt = vt
        ' Casting to the interface makes the call dispatch to the Implements-marked overload that
        ' takes the request object, instead of resolving to this overload by name.
        Dim retVal As VoiceBoxService.MainService.HistoryRoadinfoListNoDataResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).HistoryRoadinfoListNoData(inValue)
        ' Only the result string is kept; the rest of the response wrapper is discarded.
        Return retVal.Body.HistoryRoadinfoListNoDataResult
    End Function
    
    ''' <summary>
    ''' Begin half of the asynchronous pair in request form; the IAsyncResult it returns must later
    ''' be given to an End method for this same operation to get the reply or the exception.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginHistoryRoadinfoListNoData(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoListNoDataRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginHistoryRoadinfoListNoData
        Return MyBase.Channel.BeginHistoryRoadinfoListNoData(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flattened Begin: it builds the same request as the blocking overload and starts it without
    ''' waiting, so the IAsyncResult pairs with either EndHistoryRoadinfoListNoData (string) or the
    ''' interface End (response wrapper).
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginHistoryRoadinfoListNoData(ByVal csn As Integer, ByVal departureName As String, ByVal destinationsName As String, ByVal vt As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.HistoryRoadinfoListNoDataRequest = New VoiceBoxService.MainService.HistoryRoadinfoListNoDataRequest()
        inValue.Body = New VoiceBoxService.MainService.HistoryRoadinfoListNoDataRequestBody()
        inValue.Body.csn = csn
        inValue.Body.departureName = departureName
        inValue.Body.destinationsName = destinationsName
        inValue.Body.vt = vt
        ' The interface cast routes to the request-form Begin above, which is the member that
        ' reaches Channel.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginHistoryRoadinfoListNoData(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the whole response wrapper; the string-returning End below reaches it through the
    ''' interface cast rather than by this name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndHistoryRoadinfoListNoData(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.HistoryRoadinfoListNoDataResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndHistoryRoadinfoListNoData
        Return MyBase.Channel.EndHistoryRoadinfoListNoData(result)
    End Function
    
    ''' <summary>
    ''' End counterpart for callers who want the string: it finishes the call started by either
    ''' Begin overload and rethrows any failure the channel recorded for it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndHistoryRoadinfoListNoData(ByVal result As System.IAsyncResult) As String
        ' The interface cast dispatches to the wrapper-returning End; calling
        ' EndHistoryRoadinfoListNoData by name here would resolve to this method again.
        Dim retVal As VoiceBoxService.MainService.HistoryRoadinfoListNoDataResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndHistoryRoadinfoListNoData(result)
        Return retVal.Body.HistoryRoadinfoListNoDataResult
    End Function
    
    ''' <summary>
    ''' Begin delegate for InvokeAsync: it unpacks the boxed array in the order
    ''' HistoryRoadinfoListNoDataAsync filled it. For example, a call with (5, "A", "B", 2) gives
    ''' inValues = {5, "A", "B", 2}, so csn = 5, departureName = "A", destinationsName = "B" and vt
    ''' = 2 before the flattened Begin runs.
    ''' </summary>
    Private Function OnBeginHistoryRoadinfoListNoData(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' CType unboxes each element; an element of another type, or an array shorter than four,
        ' throws here before any request is sent.
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim departureName As String = CType(inValues(1),String)
        Dim destinationsName As String = CType(inValues(2),String)
        Dim vt As Integer = CType(inValues(3),Integer)
        Return Me.BeginHistoryRoadinfoListNoData(csn, departureName, destinationsName, vt, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End delegate for InvokeAsync: the string reply is wrapped as the only element of an array,
    ''' so the Results the event args receive hold it at index 0.
    ''' </summary>
    Private Function OnEndHistoryRoadinfoListNoData(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndHistoryRoadinfoListNoData(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback passed to InvokeAsync. It reads the event's implicit backing field, and
    ''' when no handler is attached, the reply and any error are dropped with nothing raised.
    ''' </summary>
    Private Sub OnHistoryRoadinfoListNoDataCompleted(ByVal state As Object)
        If (Not (Me.HistoryRoadinfoListNoDataCompletedEvent) Is Nothing) Then
            ' ClientBase passes its own completed-args object as state; this cast recovers it so
            ' its parts can be copied into the operation-specific args type.
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through as they are, so a failure
            ' caught by InvokeAsync reaches the handler through Error rather than as a thrown
            ' exception.
            RaiseEvent HistoryRoadinfoListNoDataCompleted(Me, New HistoryRoadinfoListNoDataCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shorthand that passes Nothing as userState, leaving handlers with no token to tell
    ''' concurrent calls apart.
    ''' </summary>
    Public Sub HistoryRoadinfoListNoDataAsync(ByVal csn As Integer, ByVal departureName As String, ByVal destinationsName As String, ByVal vt As Integer)
        Me.HistoryRoadinfoListNoDataAsync(csn, departureName, destinationsName, vt, Nothing)
    End Sub
    
    ''' <summary>
    ''' Main event-based entry: it returns at once, and the result is delivered by raising
    ''' HistoryRoadinfoListNoDataCompleted once the call finishes.
    ''' </summary>
    Public Sub HistoryRoadinfoListNoDataAsync(ByVal csn As Integer, ByVal departureName As String, ByVal destinationsName As String, ByVal vt As Integer, ByVal userState As Object)
        ' Delegates are created lazily on first use and kept in fields, so repeated calls on one
        ' client reuse them.
        If (Me.onBeginHistoryRoadinfoListNoDataDelegate Is Nothing) Then
            Me.onBeginHistoryRoadinfoListNoDataDelegate = AddressOf Me.OnBeginHistoryRoadinfoListNoData
        End If
        If (Me.onEndHistoryRoadinfoListNoDataDelegate Is Nothing) Then
            Me.onEndHistoryRoadinfoListNoDataDelegate = AddressOf Me.OnEndHistoryRoadinfoListNoData
        End If
        If (Me.onHistoryRoadinfoListNoDataCompletedDelegate Is Nothing) Then
            Me.onHistoryRoadinfoListNoDataCompletedDelegate = AddressOf Me.OnHistoryRoadinfoListNoDataCompleted
        End If
        ' The array order csn, departureName, destinationsName, vt must match the indexes 0 to 3
        ' that OnBeginHistoryRoadinfoListNoData reads; swapping two entries of the same type would
        ' go unnoticed and send the wrong values.
        MyBase.InvokeAsync(Me.onBeginHistoryRoadinfoListNoDataDelegate, New Object() {csn, departureName, destinationsName, vt}, Me.onEndHistoryRoadinfoListNoDataDelegate, Me.onHistoryRoadinfoListNoDataCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface implementation of the blocking lookup by sn; it passes the request wrapper to the
    ''' channel unchanged and returns the raw response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function HistoryRoadinfoBySn(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoBySnRequest) As VoiceBoxService.MainService.HistoryRoadinfoBySnResponse Implements VoiceBoxService.MainService.MainServiceSoap.HistoryRoadinfoBySn
        Return MyBase.Channel.HistoryRoadinfoBySn(request)
    End Function
    
    ''' <summary>
    ''' Blocking convenience form: it builds a request from the two integers and returns only the
    ''' result string.
    ''' </summary>
    Public Function HistoryRoadinfoBySn(ByVal csn As Integer, ByVal sn As Integer) As String
        Dim inValue As VoiceBoxService.MainService.HistoryRoadinfoBySnRequest = New VoiceBoxService.MainService.HistoryRoadinfoBySnRequest()
        inValue.Body = New VoiceBoxService.MainService.HistoryRoadinfoBySnRequestBody()
        inValue.Body.csn = csn
        inValue.Body.sn = sn
        ' The interface cast selects the request-form overload above, which performs the channel
        ' call.
        Dim retVal As VoiceBoxService.MainService.HistoryRoadinfoBySnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).HistoryRoadinfoBySn(inValue)
        Return retVal.Body.HistoryRoadinfoBySnResult
    End Function
    
    ''' <summary>
    ''' Begin half in request form; its IAsyncResult must be finished by an End method of this same
    ''' operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginHistoryRoadinfoBySn(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoBySnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginHistoryRoadinfoBySn
        Return MyBase.Channel.BeginHistoryRoadinfoBySn(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flattened Begin: it builds the request from csn and sn and starts the call without blocking.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginHistoryRoadinfoBySn(ByVal csn As Integer, ByVal sn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.HistoryRoadinfoBySnRequest = New VoiceBoxService.MainService.HistoryRoadinfoBySnRequest()
        inValue.Body = New VoiceBoxService.MainService.HistoryRoadinfoBySnRequestBody()
        inValue.Body.csn = csn
        inValue.Body.sn = sn
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginHistoryRoadinfoBySn(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wrapper-returning End reached through the interface; the string End below goes through it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndHistoryRoadinfoBySn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.HistoryRoadinfoBySnResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndHistoryRoadinfoBySn
        Return MyBase.Channel.EndHistoryRoadinfoBySn(result)
    End Function
    
    ''' <summary>
    ''' String End: it finishes a call started by either Begin overload and unwraps the result,
    ''' rethrowing any failure recorded for the call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndHistoryRoadinfoBySn(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.HistoryRoadinfoBySnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndHistoryRoadinfoBySn(result)
        Return retVal.Body.HistoryRoadinfoBySnResult
    End Function
    
    ''' <summary>
    ''' Unpacks the two-element array built by HistoryRoadinfoBySnAsync: index 0 is csn and index 1
    ''' is sn, so a call with (7, 42) begins a request with csn = 7 and sn = 42.
    ''' </summary>
    Private Function OnBeginHistoryRoadinfoBySn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim sn As Integer = CType(inValues(1),Integer)
        Return Me.BeginHistoryRoadinfoBySn(csn, sn, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the string reply as a one-element array, which becomes the Results of the completed
    ''' args.
    ''' </summary>
    Private Function OnEndHistoryRoadinfoBySn(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndHistoryRoadinfoBySn(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises HistoryRoadinfoBySnCompleted only when a handler is attached; otherwise the outcome,
    ''' including any error, is discarded.
    ''' </summary>
    Private Sub OnHistoryRoadinfoBySnCompleted(ByVal state As Object)
        If (Not (Me.HistoryRoadinfoBySnCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent HistoryRoadinfoBySnCompleted(Me, New HistoryRoadinfoBySnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the lookup with Nothing as userState.
    ''' </summary>
    Public Sub HistoryRoadinfoBySnAsync(ByVal csn As Integer, ByVal sn As Integer)
        Me.HistoryRoadinfoBySnAsync(csn, sn, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based lookup by sn; delegates are built once per client and the call completes through
    ''' the event, not a return value.
    ''' </summary>
    Public Sub HistoryRoadinfoBySnAsync(ByVal csn As Integer, ByVal sn As Integer, ByVal userState As Object)
        If (Me.onBeginHistoryRoadinfoBySnDelegate Is Nothing) Then
            Me.onBeginHistoryRoadinfoBySnDelegate = AddressOf Me.OnBeginHistoryRoadinfoBySn
        End If
        If (Me.onEndHistoryRoadinfoBySnDelegate Is Nothing) Then
            Me.onEndHistoryRoadinfoBySnDelegate = AddressOf Me.OnEndHistoryRoadinfoBySn
        End If
        If (Me.onHistoryRoadinfoBySnCompletedDelegate Is Nothing) Then
            Me.onHistoryRoadinfoBySnCompletedDelegate = AddressOf Me.OnHistoryRoadinfoBySnCompleted
        End If
        ' Packs {csn, sn} in the order OnBeginHistoryRoadinfoBySn reads them back by index.
        MyBase.InvokeAsync(Me.onBeginHistoryRoadinfoBySnDelegate, New Object() {csn, sn}, Me.onEndHistoryRoadinfoBySnDelegate, Me.onHistoryRoadinfoBySnCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface implementation of the delete by sn; the request wrapper goes to the channel
    ''' unchanged, and channel exceptions propagate to the caller.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function HistoryRoadinfoDeleteBySn(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoDeleteBySnRequest) As VoiceBoxService.MainService.HistoryRoadinfoDeleteBySnResponse Implements VoiceBoxService.MainService.MainServiceSoap.HistoryRoadinfoDeleteBySn
        Return MyBase.Channel.HistoryRoadinfoDeleteBySn(request)
    End Function
    
    ''' <summary>
    ''' Blocking convenience form of the delete: it fills a request with csn and sn and returns the
    ''' server's result string as is, with no local interpretation of it.
    ''' </summary>
    Public Function HistoryRoadinfoDeleteBySn(ByVal csn As Integer, ByVal sn As Integer) As String
        Dim inValue As VoiceBoxService.MainService.HistoryRoadinfoDeleteBySnRequest = New VoiceBoxService.MainService.HistoryRoadinfoDeleteBySnRequest()
        inValue.Body = New VoiceBoxService.MainService.HistoryRoadinfoDeleteBySnRequestBody()
        inValue.Body.csn = csn
        inValue.Body.sn = sn
        ' The interface cast reaches the request-form overload above, where the channel call
        ' happens.
        Dim retVal As VoiceBoxService.MainService.HistoryRoadinfoDeleteBySnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).HistoryRoadinfoDeleteBySn(inValue)
        Return retVal.Body.HistoryRoadinfoDeleteBySnResult
    End Function
    
    ''' <summary>
    ''' Begin half in request form; the IAsyncResult must go back to an End method of this
    ''' operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginHistoryRoadinfoDeleteBySn(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoDeleteBySnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginHistoryRoadinfoDeleteBySn
        Return MyBase.Channel.BeginHistoryRoadinfoDeleteBySn(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flattened Begin for the delete; the request is built the same way as in the blocking form.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginHistoryRoadinfoDeleteBySn(ByVal csn As Integer, ByVal sn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.HistoryRoadinfoDeleteBySnRequest = New VoiceBoxService.MainService.HistoryRoadinfoDeleteBySnRequest()
        inValue.Body = New VoiceBoxService.MainService.HistoryRoadinfoDeleteBySnRequestBody()
        inValue.Body.csn = csn
        inValue.Body.sn = sn
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginHistoryRoadinfoDeleteBySn(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wrapper-returning End that the string End below reaches through the interface cast.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndHistoryRoadinfoDeleteBySn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.HistoryRoadinfoDeleteBySnResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndHistoryRoadinfoDeleteBySn
        Return MyBase.Channel.EndHistoryRoadinfoDeleteBySn(result)
    End Function
    
    ''' <summary>
    ''' Finishes an asynchronous delete and returns its result string; a failure recorded for the
    ''' call is rethrown here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndHistoryRoadinfoDeleteBySn(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.HistoryRoadinfoDeleteBySnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndHistoryRoadinfoDeleteBySn(result)
        Return retVal.Body.HistoryRoadinfoDeleteBySnResult
    End Function
    
    ''' <summary>
    ''' Reads csn from index 0 and sn from index 1 of the array built by
    ''' HistoryRoadinfoDeleteBySnAsync.
    ''' </summary>
    Private Function OnBeginHistoryRoadinfoDeleteBySn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim sn As Integer = CType(inValues(1),Integer)
        Return Me.BeginHistoryRoadinfoDeleteBySn(csn, sn, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The single string reply is wrapped in an array so InvokeAsync can hand it on as Results.
    ''' </summary>
    Private Function OnEndHistoryRoadinfoDeleteBySn(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndHistoryRoadinfoDeleteBySn(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises HistoryRoadinfoDeleteBySnCompleted only when a handler is attached, copying the four
    ''' completed-args parts unchanged.
    ''' </summary>
    Private Sub OnHistoryRoadinfoDeleteBySnCompleted(ByVal state As Object)
        If (Not (Me.HistoryRoadinfoDeleteBySnCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent HistoryRoadinfoDeleteBySnCompleted(Me, New HistoryRoadinfoDeleteBySnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the delete with Nothing as userState.
    ''' </summary>
    Public Sub HistoryRoadinfoDeleteBySnAsync(ByVal csn As Integer, ByVal sn As Integer)
        Me.HistoryRoadinfoDeleteBySnAsync(csn, sn, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based delete; each delegate field is filled only on the first call, and the outcome
    ''' arrives through the Completed event.
    ''' </summary>
    Public Sub HistoryRoadinfoDeleteBySnAsync(ByVal csn As Integer, ByVal sn As Integer, ByVal userState As Object)
        If (Me.onBeginHistoryRoadinfoDeleteBySnDelegate Is Nothing) Then
            Me.onBeginHistoryRoadinfoDeleteBySnDelegate = AddressOf Me.OnBeginHistoryRoadinfoDeleteBySn
        End If
        If (Me.onEndHistoryRoadinfoDeleteBySnDelegate Is Nothing) Then
            Me.onEndHistoryRoadinfoDeleteBySnDelegate = AddressOf Me.OnEndHistoryRoadinfoDeleteBySn
        End If
        If (Me.onHistoryRoadinfoDeleteBySnCompletedDelegate Is Nothing) Then
            Me.onHistoryRoadinfoDeleteBySnCompletedDelegate = AddressOf Me.OnHistoryRoadinfoDeleteBySnCompleted
        End If
        ' The order {csn, sn} must agree with the indexes used in
        ' OnBeginHistoryRoadinfoDeleteBySn.
        MyBase.InvokeAsync(Me.onBeginHistoryRoadinfoDeleteBySnDelegate, New Object() {csn, sn}, Me.onEndHistoryRoadinfoDeleteBySnDelegate, Me.onHistoryRoadinfoDeleteBySnCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface implementation of the advice query by departure and destination; it passes the
    ''' wrapper straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function HistoryRoadinfoQueryAdviseByDepDes(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseByDepDesRequest) As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseByDepDesResponse Implements VoiceBoxService.MainService.MainServiceSoap.HistoryRoadinfoQueryAdviseByDepDes
        Return MyBase.Channel.HistoryRoadinfoQueryAdviseByDepDes(request)
    End Function
    
    ''' <summary>
    ''' Blocking convenience form: it copies three arguments into a new request body and returns the
    ''' result string.
    ''' </summary>
    Public Function HistoryRoadinfoQueryAdviseByDepDes(ByVal csn As Integer, ByVal departureName As String, ByVal destinationsName As String) As String
        Dim inValue As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseByDepDesRequest = New VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseByDepDesRequest()
        inValue.Body = New VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseByDepDesRequestBody()
        inValue.Body.csn = csn
        inValue.Body.departureName = departureName
        inValue.Body.destinationsName = destinationsName
        ' The interface cast dispatches to the request-form overload rather than to this one.
        Dim retVal As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseByDepDesResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).HistoryRoadinfoQueryAdviseByDepDes(inValue)
        Return retVal.Body.HistoryRoadinfoQueryAdviseByDepDesResult
    End Function
    
    ''' <summary>
    ''' Begin half in request form; its IAsyncResult must be finished by this operation's End.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginHistoryRoadinfoQueryAdviseByDepDes(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseByDepDesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginHistoryRoadinfoQueryAdviseByDepDes
        Return MyBase.Channel.BeginHistoryRoadinfoQueryAdviseByDepDes(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flattened Begin taking the same three values as the blocking form.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginHistoryRoadinfoQueryAdviseByDepDes(ByVal csn As Integer, ByVal departureName As String, ByVal destinationsName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseByDepDesRequest = New VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseByDepDesRequest()
        inValue.Body = New VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseByDepDesRequestBody()
        inValue.Body.csn = csn
        inValue.Body.departureName = departureName
        inValue.Body.destinationsName = destinationsName
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginHistoryRoadinfoQueryAdviseByDepDes(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wrapper-returning End that the string End below reaches through the interface cast.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndHistoryRoadinfoQueryAdviseByDepDes(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseByDepDesResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndHistoryRoadinfoQueryAdviseByDepDes
        Return MyBase.Channel.EndHistoryRoadinfoQueryAdviseByDepDes(result)
    End Function
    
    ''' <summary>
    ''' Finishes the asynchronous advice query, returns the unwrapped string, and rethrows any
    ''' failure recorded for the call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndHistoryRoadinfoQueryAdviseByDepDes(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseByDepDesResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndHistoryRoadinfoQueryAdviseByDepDes(result)
        Return retVal.Body.HistoryRoadinfoQueryAdviseByDepDesResult
    End Function
    
    ''' <summary>
    ''' Unpacks the three-element array from HistoryRoadinfoQueryAdviseByDepDesAsync: index 0 is
    ''' csn, 1 is departureName and 2 is destinationsName. For example, {3, "X", "Y"} begins a
    ''' request with csn = 3.
    ''' </summary>
    Private Function OnBeginHistoryRoadinfoQueryAdviseByDepDes(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        ' Both names are strings, so swapping them in the array would still cast cleanly and would
        ' send departure and destination reversed.
        Dim departureName As String = CType(inValues(1),String)
        Dim destinationsName As String = CType(inValues(2),String)
        Return Me.BeginHistoryRoadinfoQueryAdviseByDepDes(csn, departureName, destinationsName, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the reply as a one-element array for the Results of the completed args.
    ''' </summary>
    Private Function OnEndHistoryRoadinfoQueryAdviseByDepDes(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndHistoryRoadinfoQueryAdviseByDepDes(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises HistoryRoadinfoQueryAdviseByDepDesCompleted only when a handler is attached; with
    ''' none, the result is dropped.
    ''' </summary>
    Private Sub OnHistoryRoadinfoQueryAdviseByDepDesCompleted(ByVal state As Object)
        If (Not (Me.HistoryRoadinfoQueryAdviseByDepDesCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent HistoryRoadinfoQueryAdviseByDepDesCompleted(Me, New HistoryRoadinfoQueryAdviseByDepDesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the query with Nothing as userState.
    ''' </summary>
    Public Sub HistoryRoadinfoQueryAdviseByDepDesAsync(ByVal csn As Integer, ByVal departureName As String, ByVal destinationsName As String)
        Me.HistoryRoadinfoQueryAdviseByDepDesAsync(csn, departureName, destinationsName, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based advice query; the delegates are created lazily and cached, and the outcome
    ''' arrives through the Completed event.
    ''' </summary>
    Public Sub HistoryRoadinfoQueryAdviseByDepDesAsync(ByVal csn As Integer, ByVal departureName As String, ByVal destinationsName As String, ByVal userState As Object)
        If (Me.onBeginHistoryRoadinfoQueryAdviseByDepDesDelegate Is Nothing) Then
            Me.onBeginHistoryRoadinfoQueryAdviseByDepDesDelegate = AddressOf Me.OnBeginHistoryRoadinfoQueryAdviseByDepDes
        End If
        If (Me.onEndHistoryRoadinfoQueryAdviseByDepDesDelegate Is Nothing) Then
            Me.onEndHistoryRoadinfoQueryAdviseByDepDesDelegate = AddressOf Me.OnEndHistoryRoadinfoQueryAdviseByDepDes
        End If
        If (Me.onHistoryRoadinfoQueryAdviseByDepDesCompletedDelegate Is Nothing) Then
            Me.onHistoryRoadinfoQueryAdviseByDepDesCompletedDelegate = AddressOf Me.OnHistoryRoadinfoQueryAdviseByDepDesCompleted
        End If
        ' Array order csn, departureName, destinationsName must match the indexes read in
        ' OnBeginHistoryRoadinfoQueryAdviseByDepDes.
        MyBase.InvokeAsync(Me.onBeginHistoryRoadinfoQueryAdviseByDepDesDelegate, New Object() {csn, departureName, destinationsName}, Me.onEndHistoryRoadinfoQueryAdviseByDepDesDelegate, Me.onHistoryRoadinfoQueryAdviseByDepDesCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface implementation of the ZenriRen advice query; the request wrapper goes to the
    ''' channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function HistoryRoadinfoQueryAdviseForZenriRen(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseForZenriRenRequest) As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseForZenriRenResponse Implements VoiceBoxService.MainService.MainServiceSoap.HistoryRoadinfoQueryAdviseForZenriRen
        Return MyBase.Channel.HistoryRoadinfoQueryAdviseForZenriRen(request)
    End Function
    
    ''' <summary>
    ''' Blocking convenience form: it adds categoryType to the three values the other advice query
    ''' sends and returns the result string.
    ''' </summary>
    Public Function HistoryRoadinfoQueryAdviseForZenriRen(ByVal csn As Integer, ByVal departureName As String, ByVal destinationsName As String, ByVal categoryType As Integer) As String
        Dim inValue As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseForZenriRenRequest = New VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseForZenriRenRequest()
        inValue.Body = New VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseForZenriRenRequestBody()
        inValue.Body.csn = csn
        inValue.Body.departureName = departureName
        inValue.Body.destinationsName = destinationsName
        inValue.Body.categoryType = categoryType
        ' The interface cast dispatches to the request-form overload, which performs the channel
        ' call.
        Dim retVal As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseForZenriRenResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).HistoryRoadinfoQueryAdviseForZenriRen(inValue)
        ' Only the result string is returned; the response wrapper is discarded.
        Return retVal.Body.HistoryRoadinfoQueryAdviseForZenriRenResult
    End Function
    
    ''' <summary>
    ''' Begin half in request form; it returns the channel's IAsyncResult unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginHistoryRoadinfoQueryAdviseForZenriRen(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseForZenriRenRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginHistoryRoadinfoQueryAdviseForZenriRen
        Return MyBase.Channel.BeginHistoryRoadinfoQueryAdviseForZenriRen(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Begin form with categoryType. The IAsyncResult must go to
    ''' EndHistoryRoadinfoQueryAdviseForZenriRen to collect the string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginHistoryRoadinfoQueryAdviseForZenriRen(ByVal csn As Integer, ByVal departureName As String, ByVal destinationsName As String, ByVal categoryType As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' A fresh request and body are built for each call, so separate Begin calls share no
        ' request state.
        Dim inValue As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseForZenriRenRequest = New VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseForZenriRenRequest()
        inValue.Body = New VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseForZenriRenRequestBody()
        inValue.Body.csn = csn
        inValue.Body.departureName = departureName
        inValue.Body.destinationsName = destinationsName
        inValue.Body.categoryType = categoryType
        ' The interface cast routes to the request-form Begin, which reaches Channel.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginHistoryRoadinfoQueryAdviseForZenriRen(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Named apart from EndHistoryRoadinfoQueryAdviseForZenriRen because the two differ only in
    ''' return type, which Visual Basic cannot overload on.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndHistoryRoadinfoQueryAdviseForZenriRen(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseForZenriRenResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndHistoryRoadinfoQueryAdviseForZenriRen
        ' Finishes the channel call and returns the whole response wrapper.
        Return MyBase.Channel.EndHistoryRoadinfoQueryAdviseForZenriRen(result)
    End Function
    
    ''' <summary>
    ''' String-returning End for this query: it completes a call started by either Begin overload
    ''' and rethrows any failure recorded for it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndHistoryRoadinfoQueryAdviseForZenriRen(ByVal result As System.IAsyncResult) As String
        ' The cast reaches
        ' MainService_MainServiceSoap_EndHistoryRoadinfoQueryAdviseForZenriRen. Calling the
        ' class member of this name would recurse into this method.
        Dim retVal As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseForZenriRenResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndHistoryRoadinfoQueryAdviseForZenriRen(result)
        ' Unwraps the result string from the response body.
        Return retVal.Body.HistoryRoadinfoQueryAdviseForZenriRenResult
    End Function
    
End Class

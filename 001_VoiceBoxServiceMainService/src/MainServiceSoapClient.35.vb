' Client-side proxy for a SOAP service that exposes a zone-settings query and a family of move-in
' and move-out settings calls, each in several call styles. For each operation, an
' interface-implementing method passes a wrapped request message straight to the WCF channel. A
' convenience overload takes plain arguments, fills the request Body and routes through that
' interface method, and Begin/End pairs follow the IAsyncResult pattern, with the End side
' unwrapping the string result from the response Body. The event-based Async methods give
' ClientBase.InvokeAsync three cached delegates: an OnBegin adapter that unpacks a positional
' Object array, an OnEnd adapter that packs the string result into a one-element array, and an
' OnCompleted handler that raises the matching Completed event. The argument order in each Async
' array must stay in step with the indexes its OnBegin adapter reads.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Interface implementation that the plain-argument Begin overload reaches; it forwards the
    ''' already-built message contract to the channel unchanged, so callback and asyncState reach
    ''' the channel exactly as given, and the returned IAsyncResult must later go to the matching
    ''' End method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetZoneSettings(ByVal request As VoiceBoxService.MainService.GetZoneSettingsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements MainServiceSoap.BeginGetZoneSettings
        Return MyBase.Channel.BeginGetZoneSettings(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Convenience form of the begin call: wraps csn and vsn in a new request and Body, then calls
    ''' through the interface so the message-based overload above does the channel work.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetZoneSettings(ByVal csn As Integer, ByVal vsn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetZoneSettingsRequest = New VoiceBoxService.MainService.GetZoneSettingsRequest()
        inValue.Body = New VoiceBoxService.MainService.GetZoneSettingsRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsn = vsn
        ' The cast to the service interface dispatches to the message-based implementation, which
        ' calls the channel; the IAsyncResult it returns is what the caller passes to
        ' EndGetZoneSettings.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetZoneSettings(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Implements the interface's EndGetZoneSettings under a different name because the public
    ''' EndGetZoneSettings below has the same parameter list but returns String, and Visual Basic
    ''' cannot overload on return type alone; this one yields the full response message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetZoneSettings(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetZoneSettingsResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetZoneSettings
        Return MyBase.Channel.EndGetZoneSettings(result)
    End Function
    
    ''' <summary>
    ''' Finishes a call started by either BeginGetZoneSettings overload and returns only the string
    ''' from the response Body; an exception thrown by the channel's end call propagates out of here
    ''' to the caller.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetZoneSettings(ByVal result As System.IAsyncResult) As String
        ' Going through the interface reaches the renamed implementation; calling
        ' Me.EndGetZoneSettings(result) here would resolve to this same String-returning method
        ' and recurse.
        Dim retVal As VoiceBoxService.MainService.GetZoneSettingsResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetZoneSettings(result)
        Return retVal.Body.GetZoneSettingsResult
    End Function
    
    ''' <summary>
    ''' Begin adapter for InvokeAsync: inValues is the array built in GetZoneSettingsAsync, read by
    ''' position, so index 0 is csn and index 1 is vsn. For GetZoneSettingsAsync(7, 3) the array is
    ''' {7, 3}, giving csn 7 and vsn 3; since both are Integer, reordering the array without
    ''' changing these indexes would swap the values silently.
    ''' </summary>
    Private Function OnBeginGetZoneSettings(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim vsn As Integer = CType(inValues(1),Integer)
        Return Me.BeginGetZoneSettings(csn, vsn, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End adapter for InvokeAsync, which expects an Object array, so the single string result is
    ''' wrapped as element 0; this array becomes e.Results in the completed handler.
    ''' </summary>
    Private Function OnEndGetZoneSettings(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetZoneSettings(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion handler passed to InvokeAsync; state arrives as the InvokeAsyncCompletedEventArgs
    ''' that ClientBase builds after the End adapter has run or failed.
    ''' </summary>
    Private Sub OnGetZoneSettingsCompleted(ByVal state As Object)
        ' GetZoneSettingsCompletedEvent is the hidden backing field Visual Basic generates for the
        ' event; when nobody has subscribed the check is false and the result is dropped without
        ' building event args.
        If (Not (Me.GetZoneSettingsCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into the operation-specific args;
            ' when the call failed, Error carries the exception captured by InvokeAsync instead of
            ' it being thrown to the caller.
            RaiseEvent GetZoneSettingsCompleted(Me, New VoiceBoxService.MainService.GetZoneSettingsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shortcut that starts the event-based call with no user state, so handlers see UserState as
    ''' Nothing.
    ''' </summary>
    Public Overloads Sub GetZoneSettingsAsync(ByVal csn As Integer, ByVal vsn As Integer)
        Me.GetZoneSettingsAsync(csn, vsn, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based entry point: returns without waiting and delivers the string result only through
    ''' the GetZoneSettingsCompleted event.
    ''' </summary>
    Public Overloads Sub GetZoneSettingsAsync(ByVal csn As Integer, ByVal vsn As Integer, ByVal userState As Object)
        ' Each delegate is created on first use and kept in a field, so later calls reuse the same
        ' instances instead of allocating new ones.
        If (Me.onBeginGetZoneSettingsDelegate Is Nothing) Then
            Me.onBeginGetZoneSettingsDelegate = AddressOf Me.OnBeginGetZoneSettings
        End If
        If (Me.onEndGetZoneSettingsDelegate Is Nothing) Then
            Me.onEndGetZoneSettingsDelegate = AddressOf Me.OnEndGetZoneSettings
        End If
        If (Me.onGetZoneSettingsCompletedDelegate Is Nothing) Then
            Me.onGetZoneSettingsCompletedDelegate = AddressOf Me.OnGetZoneSettingsCompleted
        End If
        ' InvokeAsync calls the Begin adapter with {csn, vsn}, calls the End adapter when the
        ' channel finishes, then posts the completed handler through the synchronization context
        ' captured at this call, so subscribers run on that context, such as a UI thread, when one
        ' exists.
        MyBase.InvokeAsync(Me.onBeginGetZoneSettingsDelegate, New Object() {csn, vsn}, Me.onEndGetZoneSettingsDelegate, Me.onGetZoneSettingsCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Synchronous interface implementation: sends the wrapped request on the channel and blocks
    ''' until the response message arrives or the channel throws.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MoveInLineSettings(ByVal request As VoiceBoxService.MainService.MoveInLineSettingsRequest) As VoiceBoxService.MainService.MoveInLineSettingsResponse Implements VoiceBoxService.MainService.MainServiceSoap.MoveInLineSettings
        Return MyBase.Channel.MoveInLineSettings(request)
    End Function
    
    ''' <summary>
    ''' Plain-argument synchronous form: copies csn, vsnStrList and mapStr into a new request Body
    ''' unchanged, so any format the service expects in the two strings must already be applied by
    ''' the caller, and returns just the result string from the response Body.
    ''' </summary>
    Public Function MoveInLineSettings(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String) As String
        Dim inValue As VoiceBoxService.MainService.MoveInLineSettingsRequest = New VoiceBoxService.MainService.MoveInLineSettingsRequest()
        inValue.Body = New VoiceBoxService.MainService.MoveInLineSettingsRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsnStrList = vsnStrList
        inValue.Body.mapStr = mapStr
        Dim retVal As VoiceBoxService.MainService.MoveInLineSettingsResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).MoveInLineSettings(inValue)
        Return retVal.Body.MoveInLineSettingsResult
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart of the message-based call; the returned IAsyncResult must be handed
    ''' to the matching MoveInLineSettings end method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginMoveInLineSettings(ByVal request As VoiceBoxService.MainService.MoveInLineSettingsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements MainServiceSoap.BeginMoveInLineSettings
        Return MyBase.Channel.BeginMoveInLineSettings(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the same request as the synchronous plain-argument form, then starts it through the
    ''' interface; callback runs when the channel completes and asyncState comes back on the
    ''' IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginMoveInLineSettings(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.MoveInLineSettingsRequest = New VoiceBoxService.MainService.MoveInLineSettingsRequest()
        inValue.Body = New VoiceBoxService.MainService.MoveInLineSettingsRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsnStrList = vsnStrList
        inValue.Body.mapStr = mapStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginMoveInLineSettings(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed implementation of the interface's end method, kept distinct from the
    ''' String-returning EndMoveInLineSettings below because the two share a parameter list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndMoveInLineSettings(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.MoveInLineSettingsResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndMoveInLineSettings
        Return MyBase.Channel.EndMoveInLineSettings(result)
    End Function
    
    ''' <summary>
    ''' Unwraps MoveInLineSettingsResult after the interface end call; calling
    ''' Me.EndMoveInLineSettings here instead would resolve to this same method and recurse.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndMoveInLineSettings(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.MoveInLineSettingsResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndMoveInLineSettings(result)
        Return retVal.Body.MoveInLineSettingsResult
    End Function
    
    ''' <summary>
    ''' Begin adapter reading the three-element array from MoveInLineSettingsAsync: index 0 is csn,
    ''' index 1 vsnStrList, index 2 mapStr. For an array {12, s1, s2} it starts
    ''' BeginMoveInLineSettings(12, s1, s2, ...); CType throws InvalidCastException if an element
    ''' cannot convert to the declared type.
    ''' </summary>
    Private Function OnBeginMoveInLineSettings(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim vsnStrList As String = CType(inValues(1),String)
        Dim mapStr As String = CType(inValues(2),String)
        Return Me.BeginMoveInLineSettings(csn, vsnStrList, mapStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packs the string result into a one-element array so the completed args expose it as
    ''' Results(0).
    ''' </summary>
    Private Function OnEndMoveInLineSettings(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndMoveInLineSettings(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Runs after InvokeAsync finishes; raises MoveInLineSettingsCompleted only when a handler is
    ''' attached, otherwise the outcome, including any error, is discarded.
    ''' </summary>
    Private Sub OnMoveInLineSettingsCompleted(ByVal state As Object)
        If (Not (Me.MoveInLineSettingsCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent MoveInLineSettingsCompleted(Me, New VoiceBoxService.MainService.MoveInLineSettingsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload with no user state; handlers receive Nothing as UserState.
    ''' </summary>
    Public Overloads Sub MoveInLineSettingsAsync(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String)
        Me.MoveInLineSettingsAsync(csn, vsnStrList, mapStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates and caches the three delegates on first use, then queues the call; the array order
    ''' here must match the indexes OnBeginMoveInLineSettings reads.
    ''' </summary>
    Public Overloads Sub MoveInLineSettingsAsync(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String, ByVal userState As Object)
        If (Me.onBeginMoveInLineSettingsDelegate Is Nothing) Then
            Me.onBeginMoveInLineSettingsDelegate = AddressOf Me.OnBeginMoveInLineSettings
        End If
        If (Me.onEndMoveInLineSettingsDelegate Is Nothing) Then
            Me.onEndMoveInLineSettingsDelegate = AddressOf Me.OnEndMoveInLineSettings
        End If
        If (Me.onMoveInLineSettingsCompletedDelegate Is Nothing) Then
            Me.onMoveInLineSettingsCompletedDelegate = AddressOf Me.OnMoveInLineSettingsCompleted
        End If
        ' The userState object is carried through unchanged to the completed event args, which
        ' lets a handler tell apart several calls that are in flight at once.
        MyBase.InvokeAsync(Me.onBeginMoveInLineSettingsDelegate, New Object() {csn, vsnStrList, mapStr}, Me.onEndMoveInLineSettingsDelegate, Me.onMoveInLineSettingsCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the message contract to the channel and returns the raw response; the
    ''' plain-argument overload below unwraps the string instead.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MoveInPointSettings(ByVal request As VoiceBoxService.MainService.MoveInPointSettingsRequest) As VoiceBoxService.MainService.MoveInPointSettingsResponse Implements VoiceBoxService.MainService.MainServiceSoap.MoveInPointSettings
        Return MyBase.Channel.MoveInPointSettings(request)
    End Function
    
    ''' <summary>
    ''' Same shape as MoveInLineSettings but with its own request, Body and result types; csn,
    ''' vsnStrList and mapStr pass through untouched.
    ''' </summary>
    Public Function MoveInPointSettings(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String) As String
        Dim inValue As VoiceBoxService.MainService.MoveInPointSettingsRequest = New VoiceBoxService.MainService.MoveInPointSettingsRequest()
        inValue.Body = New VoiceBoxService.MainService.MoveInPointSettingsRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsnStrList = vsnStrList
        inValue.Body.mapStr = mapStr
        ' The call blocks the current thread until the service replies or the channel throws, for
        ' example on a timeout or fault.
        Dim retVal As VoiceBoxService.MainService.MoveInPointSettingsResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).MoveInPointSettings(inValue)
        Return retVal.Body.MoveInPointSettingsResult
    End Function
    
    ''' <summary>
    ''' Starts the message-based asynchronous call on the channel, passing callback and asyncState
    ''' straight through.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginMoveInPointSettings(ByVal request As VoiceBoxService.MainService.MoveInPointSettingsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements MainServiceSoap.BeginMoveInPointSettings
        Return MyBase.Channel.BeginMoveInPointSettings(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the arguments in a new request and starts it through the interface, returning the
    ''' IAsyncResult for EndMoveInPointSettings.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginMoveInPointSettings(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.MoveInPointSettingsRequest = New VoiceBoxService.MainService.MoveInPointSettingsRequest()
        inValue.Body = New VoiceBoxService.MainService.MoveInPointSettingsRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsnStrList = vsnStrList
        inValue.Body.mapStr = mapStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginMoveInPointSettings(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Interface end method under a distinct name; it returns the whole response message rather
    ''' than its result string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndMoveInPointSettings(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.MoveInPointSettingsResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndMoveInPointSettings
        Return MyBase.Channel.EndMoveInPointSettings(result)
    End Function
    
    ''' <summary>
    ''' Completes the call and returns MoveInPointSettingsResult; it must receive the IAsyncResult
    ''' from a BeginMoveInPointSettings overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndMoveInPointSettings(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.MoveInPointSettingsResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndMoveInPointSettings(result)
        Return retVal.Body.MoveInPointSettingsResult
    End Function
    
    ''' <summary>
    ''' Rebuilds the three typed arguments from the InvokeAsync Object array in the order csn,
    ''' vsnStrList, mapStr.
    ''' </summary>
    Private Function OnBeginMoveInPointSettings(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim vsnStrList As String = CType(inValues(1),String)
        Dim mapStr As String = CType(inValues(2),String)
        Return Me.BeginMoveInPointSettings(csn, vsnStrList, mapStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' InvokeAsync requires an Object array from its end delegate, so the result string sits alone
    ''' at index 0.
    ''' </summary>
    Private Function OnEndMoveInPointSettings(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndMoveInPointSettings(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Converts ClientBase's generic completed args into MoveInPointSettingsCompletedEventArgs and
    ''' raises the event, but only when at least one handler is attached.
    ''' </summary>
    Private Sub OnMoveInPointSettingsCompleted(ByVal state As Object)
        If (Not (Me.MoveInPointSettingsCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent MoveInPointSettingsCompleted(Me, New VoiceBoxService.MainService.MoveInPointSettingsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Delegates to the four-argument form with Nothing as user state.
    ''' </summary>
    Public Overloads Sub MoveInPointSettingsAsync(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String)
        Me.MoveInPointSettingsAsync(csn, vsnStrList, mapStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily creates the begin, end and completed delegates and passes them with the argument
    ''' array to InvokeAsync.
    ''' </summary>
    Public Overloads Sub MoveInPointSettingsAsync(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String, ByVal userState As Object)
        If (Me.onBeginMoveInPointSettingsDelegate Is Nothing) Then
            Me.onBeginMoveInPointSettingsDelegate = AddressOf Me.OnBeginMoveInPointSettings
        End If
        If (Me.onEndMoveInPointSettingsDelegate Is Nothing) Then
            Me.onEndMoveInPointSettingsDelegate = AddressOf Me.OnEndMoveInPointSettings
        End If
        If (Me.onMoveInPointSettingsCompletedDelegate Is Nothing) Then
            Me.onMoveInPointSettingsCompletedDelegate = AddressOf Me.OnMoveInPointSettingsCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginMoveInPointSettingsDelegate, New Object() {csn, vsnStrList, mapStr}, Me.onEndMoveInPointSettingsDelegate, Me.onMoveInPointSettingsCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Synchronous message-level call for the zone variant; returns the response message unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MoveInZoneSettings(ByVal request As VoiceBoxService.MainService.MoveInZoneSettingsRequest) As VoiceBoxService.MainService.MoveInZoneSettingsResponse Implements VoiceBoxService.MainService.MainServiceSoap.MoveInZoneSettings
        Return MyBase.Channel.MoveInZoneSettings(request)
    End Function
    
    ''' <summary>
    ''' Builds a MoveInZoneSettings request from the three arguments, sends it through the interface
    ''' implementation above and returns only the result string from the Body.
    ''' </summary>
    Public Function MoveInZoneSettings(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String) As String
        Dim inValue As VoiceBoxService.MainService.MoveInZoneSettingsRequest = New VoiceBoxService.MainService.MoveInZoneSettingsRequest()
        inValue.Body = New VoiceBoxService.MainService.MoveInZoneSettingsRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsnStrList = vsnStrList
        inValue.Body.mapStr = mapStr
        Dim retVal As VoiceBoxService.MainService.MoveInZoneSettingsResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).MoveInZoneSettings(inValue)
        Return retVal.Body.MoveInZoneSettingsResult
    End Function
    
    ''' <summary>
    ''' Asynchronous message-level start for the zone variant, forwarded to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginMoveInZoneSettings(ByVal request As VoiceBoxService.MainService.MoveInZoneSettingsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements MainServiceSoap.BeginMoveInZoneSettings
        Return MyBase.Channel.BeginMoveInZoneSettings(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Plain-argument asynchronous start; fills the request Body with the same fields as the
    ''' synchronous form.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginMoveInZoneSettings(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.MoveInZoneSettingsRequest = New VoiceBoxService.MainService.MoveInZoneSettingsRequest()
        inValue.Body = New VoiceBoxService.MainService.MoveInZoneSettingsRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsnStrList = vsnStrList
        inValue.Body.mapStr = mapStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginMoveInZoneSettings(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Distinctly named interface end method returning the full response message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndMoveInZoneSettings(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.MoveInZoneSettingsResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndMoveInZoneSettings
        Return MyBase.Channel.EndMoveInZoneSettings(result)
    End Function
    
    ''' <summary>
    ''' Ends the zone variant and unwraps MoveInZoneSettingsResult; going through the interface
    ''' avoids recursing into this method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndMoveInZoneSettings(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.MoveInZoneSettingsResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndMoveInZoneSettings(result)
        Return retVal.Body.MoveInZoneSettingsResult
    End Function
    
    ''' <summary>
    ''' InvokeAsync begin adapter: index 0 is csn, 1 vsnStrList, 2 mapStr, matching the array built
    ''' in MoveInZoneSettingsAsync.
    ''' </summary>
    Private Function OnBeginMoveInZoneSettings(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim vsnStrList As String = CType(inValues(1),String)
        Dim mapStr As String = CType(inValues(2),String)
        Return Me.BeginMoveInZoneSettings(csn, vsnStrList, mapStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the result string as the sole element of the array that becomes e.Results.
    ''' </summary>
    Private Function OnEndMoveInZoneSettings(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndMoveInZoneSettings(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises MoveInZoneSettingsCompleted with the results, error, cancellation flag and user state
    ''' when there is a subscriber.
    ''' </summary>
    Private Sub OnMoveInZoneSettingsCompleted(ByVal state As Object)
        If (Not (Me.MoveInZoneSettingsCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent MoveInZoneSettingsCompleted(Me, New VoiceBoxService.MainService.MoveInZoneSettingsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload with no user state.
    ''' </summary>
    Public Overloads Sub MoveInZoneSettingsAsync(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String)
        Me.MoveInZoneSettingsAsync(csn, vsnStrList, mapStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the adapter delegates on first call and hands the arguments to InvokeAsync;
    ''' completion is reported only through MoveInZoneSettingsCompleted.
    ''' </summary>
    Public Overloads Sub MoveInZoneSettingsAsync(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String, ByVal userState As Object)
        If (Me.onBeginMoveInZoneSettingsDelegate Is Nothing) Then
            Me.onBeginMoveInZoneSettingsDelegate = AddressOf Me.OnBeginMoveInZoneSettings
        End If
        If (Me.onEndMoveInZoneSettingsDelegate Is Nothing) Then
            Me.onEndMoveInZoneSettingsDelegate = AddressOf Me.OnEndMoveInZoneSettings
        End If
        If (Me.onMoveInZoneSettingsCompletedDelegate Is Nothing) Then
            Me.onMoveInZoneSettingsCompletedDelegate = AddressOf Me.OnMoveInZoneSettingsCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginMoveInZoneSettingsDelegate, New Object() {csn, vsnStrList, mapStr}, Me.onEndMoveInZoneSettingsDelegate, Me.onMoveInZoneSettingsCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Synchronous message-level call for the move-out line variant, forwarded to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MoveOutLineSettings(ByVal request As VoiceBoxService.MainService.MoveOutLineSettingsRequest) As VoiceBoxService.MainService.MoveOutLineSettingsResponse Implements VoiceBoxService.MainService.MainServiceSoap.MoveOutLineSettings
        Return MyBase.Channel.MoveOutLineSettings(request)
    End Function
    
    ''' <summary>
    ''' Wraps csn, vsnStrList and mapStr into the move-out line request and returns the result
    ''' string from the response Body; a channel failure surfaces here as an exception.
    ''' </summary>
    Public Function MoveOutLineSettings(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String) As String
        Dim inValue As VoiceBoxService.MainService.MoveOutLineSettingsRequest = New VoiceBoxService.MainService.MoveOutLineSettingsRequest()
        inValue.Body = New VoiceBoxService.MainService.MoveOutLineSettingsRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsnStrList = vsnStrList
        inValue.Body.mapStr = mapStr
        Dim retVal As VoiceBoxService.MainService.MoveOutLineSettingsResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).MoveOutLineSettings(inValue)
        Return retVal.Body.MoveOutLineSettingsResult
    End Function
    
    ''' <summary>
    ''' Forwards the prebuilt request to the channel's asynchronous begin method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginMoveOutLineSettings(ByVal request As VoiceBoxService.MainService.MoveOutLineSettingsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements MainServiceSoap.BeginMoveOutLineSettings
        Return MyBase.Channel.BeginMoveOutLineSettings(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the request from plain arguments and starts it through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginMoveOutLineSettings(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.MoveOutLineSettingsRequest = New VoiceBoxService.MainService.MoveOutLineSettingsRequest()
        inValue.Body = New VoiceBoxService.MainService.MoveOutLineSettingsRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsnStrList = vsnStrList
        inValue.Body.mapStr = mapStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginMoveOutLineSettings(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Interface end method under its own name because the public EndMoveOutLineSettings has the
    ''' same parameter list but returns String.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndMoveOutLineSettings(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.MoveOutLineSettingsResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndMoveOutLineSettings
        Return MyBase.Channel.EndMoveOutLineSettings(result)
    End Function
    
    ''' <summary>
    ''' Unwraps MoveOutLineSettingsResult from the response produced by the interface end method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndMoveOutLineSettings(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.MoveOutLineSettingsResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndMoveOutLineSettings(result)
        Return retVal.Body.MoveOutLineSettingsResult
    End Function
    
    ''' <summary>
    ''' Reads the positional arguments that MoveOutLineSettingsAsync packed, in the order csn,
    ''' vsnStrList, mapStr.
    ''' </summary>
    Private Function OnBeginMoveOutLineSettings(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim vsnStrList As String = CType(inValues(1),String)
        Dim mapStr As String = CType(inValues(2),String)
        Return Me.BeginMoveOutLineSettings(csn, vsnStrList, mapStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the result so InvokeAsync can hand it to the completed handler as Results(0).
    ''' </summary>
    Private Function OnEndMoveOutLineSettings(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndMoveOutLineSettings(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises MoveOutLineSettingsCompleted only when a handler exists, passing on the outcome
    ''' captured by InvokeAsync.
    ''' </summary>
    Private Sub OnMoveOutLineSettingsCompleted(ByVal state As Object)
        If (Not (Me.MoveOutLineSettingsCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent MoveOutLineSettingsCompleted(Me, New VoiceBoxService.MainService.MoveOutLineSettingsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the call without user state.
    ''' </summary>
    Public Overloads Sub MoveOutLineSettingsAsync(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String)
        Me.MoveOutLineSettingsAsync(csn, vsnStrList, mapStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates each adapter delegate once, then queues the call; the array order must match what
    ''' OnBeginMoveOutLineSettings reads.
    ''' </summary>
    Public Overloads Sub MoveOutLineSettingsAsync(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String, ByVal userState As Object)
        If (Me.onBeginMoveOutLineSettingsDelegate Is Nothing) Then
            Me.onBeginMoveOutLineSettingsDelegate = AddressOf Me.OnBeginMoveOutLineSettings
        End If
        If (Me.onEndMoveOutLineSettingsDelegate Is Nothing) Then
            Me.onEndMoveOutLineSettingsDelegate = AddressOf Me.OnEndMoveOutLineSettings
        End If
        If (Me.onMoveOutLineSettingsCompletedDelegate Is Nothing) Then
            Me.onMoveOutLineSettingsCompletedDelegate = AddressOf Me.OnMoveOutLineSettingsCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginMoveOutLineSettingsDelegate, New Object() {csn, vsnStrList, mapStr}, Me.onEndMoveOutLineSettingsDelegate, Me.onMoveOutLineSettingsCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Synchronous message-level call for the move-out point variant.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MoveOutPointSettings(ByVal request As VoiceBoxService.MainService.MoveOutPointSettingsRequest) As VoiceBoxService.MainService.MoveOutPointSettingsResponse Implements VoiceBoxService.MainService.MainServiceSoap.MoveOutPointSettings
        Return MyBase.Channel.MoveOutPointSettings(request)
    End Function
    
    ''' <summary>
    ''' Plain-argument form: fills the request Body, sends it through the interface and returns
    ''' MoveOutPointSettingsResult.
    ''' </summary>
    Public Function MoveOutPointSettings(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String) As String
        Dim inValue As VoiceBoxService.MainService.MoveOutPointSettingsRequest = New VoiceBoxService.MainService.MoveOutPointSettingsRequest()
        inValue.Body = New VoiceBoxService.MainService.MoveOutPointSettingsRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsnStrList = vsnStrList
        inValue.Body.mapStr = mapStr
        Dim retVal As VoiceBoxService.MainService.MoveOutPointSettingsResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).MoveOutPointSettings(inValue)
        Return retVal.Body.MoveOutPointSettingsResult
    End Function
    
    ''' <summary>
    ''' Forwards the prebuilt request to the channel's begin method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginMoveOutPointSettings(ByVal request As VoiceBoxService.MainService.MoveOutPointSettingsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements MainServiceSoap.BeginMoveOutPointSettings
        Return MyBase.Channel.BeginMoveOutPointSettings(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the move-out point request from plain arguments and starts it through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginMoveOutPointSettings(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.MoveOutPointSettingsRequest = New VoiceBoxService.MainService.MoveOutPointSettingsRequest()
        inValue.Body = New VoiceBoxService.MainService.MoveOutPointSettingsRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsnStrList = vsnStrList
        inValue.Body.mapStr = mapStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginMoveOutPointSettings(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Interface end method with a distinct name, returning the full response message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndMoveOutPointSettings(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.MoveOutPointSettingsResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndMoveOutPointSettings
        Return MyBase.Channel.EndMoveOutPointSettings(result)
    End Function
    
    ''' <summary>
    ''' Completes a BeginMoveOutPointSettings call and returns only the result string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndMoveOutPointSettings(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.MoveOutPointSettingsResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndMoveOutPointSettings(result)
        Return retVal.Body.MoveOutPointSettingsResult
    End Function
    
    ''' <summary>
    ''' Begin adapter that unpacks csn, vsnStrList and mapStr from an Object array by position and
    ''' starts the plain-argument begin call.
    ''' </summary>
    Private Function OnBeginMoveOutPointSettings(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim vsnStrList As String = CType(inValues(1),String)
        Dim mapStr As String = CType(inValues(2),String)
        Return Me.BeginMoveOutPointSettings(csn, vsnStrList, mapStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End adapter returning the result string as a one-element Object array, the form
    ''' ClientBase.InvokeAsync expects from its end delegate.
    ''' </summary>
    Private Function OnEndMoveOutPointSettings(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndMoveOutPointSettings(result)
        Return New Object() {retVal}
    End Function
    
End Class

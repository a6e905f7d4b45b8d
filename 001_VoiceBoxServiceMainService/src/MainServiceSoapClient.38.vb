' Wraps a SOAP service contract for a client: all six operations here take an integer csn plus one
' string and return a string. The plain synchronous call packs the two arguments into a request
' object's Body, sends it through the base class Channel via the interface method that takes the
' whole request, and unwraps the single string from the response Body. The Begin/End pair does the
' same packing and unwrapping around the channel's asynchronous calls, so End must receive the
' IAsyncResult from the matching Begin. The Async method hands ClientBase.InvokeAsync three lazily
' cached delegates (begin, end, completed), which unpack an object array, wrap the result in a
' one-element array and raise the operation's Completed event.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.ServiceModel


Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Request-level form of the carrier search; it implements the contract member and forwards the
    ''' request unchanged to the channel, which ClientBase creates on first use of Channel.
    ''' EditorBrowsable Advanced hides it from IntelliSense by default, steering callers to the
    ''' csn/carrier overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FiveDataSearchCarrier(ByVal request As VoiceBoxService.MainService.FiveDataSearchCarrierRequest) As VoiceBoxService.MainService.FiveDataSearchCarrierResponse Implements VoiceBoxService.MainService.MainServiceSoap.FiveDataSearchCarrier
        Return MyBase.Channel.FiveDataSearchCarrier(request)
    End Function
    
    ''' <summary>
    ''' Convenience overload that builds the request envelope itself. For example, csn 7 and carrier
    ''' "X" give a request whose Body has csn = 7 and carrier = "X", and the call returns only the
    ''' result string, not the response wrapper.
    ''' </summary>
    Public Function FiveDataSearchCarrier(ByVal csn As Integer, ByVal carrier As String) As String
        Dim inValue As VoiceBoxService.MainService.FiveDataSearchCarrierRequest = New VoiceBoxService.MainService.FiveDataSearchCarrierRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataSearchCarrierRequestBody()
        inValue.Body.csn = csn
        inValue.Body.carrier = carrier
        ' Casting Me to the contract interface makes the call resolve to the request-level
        ' implementation above, so every synchronous path reaches the channel through one member.
        Dim retVal As VoiceBoxService.MainService.FiveDataSearchCarrierResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).FiveDataSearchCarrier(inValue)
        ' A response whose Body is Nothing would throw a NullReferenceException here rather than
        ' return Nothing, so callers see transport faults as exceptions, not as empty results.
        Return retVal.Body.FiveDataSearchCarrierResult
    End Function
    
    ''' <summary>
    ''' Starts the carrier search on the channel without blocking. The returned IAsyncResult must
    ''' later be passed to the End member for this same operation, and callback runs when the
    ''' channel completes.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataSearchCarrier(ByVal request As VoiceBoxService.MainService.FiveDataSearchCarrierRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginFiveDataSearchCarrier
        Return MyBase.Channel.BeginFiveDataSearchCarrier(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the same request as the synchronous overload, then starts it asynchronously.
    ''' OnBeginFiveDataSearchCarrier also uses this overload, so the event-based path and the manual
    ''' Begin/End path share one way of packing the request.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataSearchCarrier(ByVal csn As Integer, ByVal carrier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.FiveDataSearchCarrierRequest = New VoiceBoxService.MainService.FiveDataSearchCarrierRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataSearchCarrierRequestBody()
        inValue.Body.csn = csn
        inValue.Body.carrier = carrier
        ' The interface cast selects the request-level Begin above; without it, overload
        ' resolution would still find that member, but the cast keeps the route identical to the
        ' synchronous one.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginFiveDataSearchCarrier(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' This name differs from EndFiveDataSearchCarrier because both members take one IAsyncResult.
    ''' Visual Basic cannot overload on return type alone, so the contract's End is implemented
    ''' under this prefixed name and the short name returns the plain string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndFiveDataSearchCarrier(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataSearchCarrierResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndFiveDataSearchCarrier
        Return MyBase.Channel.EndFiveDataSearchCarrier(result)
    End Function
    
    ''' <summary>
    ''' Finishes a call started by either Begin overload. It blocks until the channel completes,
    ''' rethrows any fault from the call, and unwraps the response Body to the result string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndFiveDataSearchCarrier(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.FiveDataSearchCarrierResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndFiveDataSearchCarrier(result)
        Return retVal.Body.FiveDataSearchCarrierResult
    End Function
    
    ''' <summary>
    ''' Begin delegate for InvokeAsync. It receives the object array built in
    ''' FiveDataSearchCarrierAsync and turns it back into typed arguments.
    ''' </summary>
    Private Function OnBeginFiveDataSearchCarrier(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Index order must match the array built in FiveDataSearchCarrierAsync: slot 0 is csn and
        ' slot 1 is carrier. Swapping either side makes the Integer conversion fail at run time.
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim carrier As String = CType(inValues(1),String)
        Return Me.BeginFiveDataSearchCarrier(csn, carrier, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End delegate for InvokeAsync. ClientBase stores the returned array as the Results of the
    ''' completed-event arguments, so the string goes in slot 0. An exception thrown by End is
    ''' reported there as Error instead.
    ''' </summary>
    Private Function OnEndFiveDataSearchCarrier(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndFiveDataSearchCarrier(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completed delegate. InvokeAsync posts it back through the synchronization context captured
    ''' when the call started, so on a UI thread the event is raised on that thread.
    ''' </summary>
    Private Sub OnFiveDataSearchCarrierCompleted(ByVal state As Object)
        ' The check reads the event's backing field, so when nobody has subscribed the cast and
        ' the event-args allocation are skipped.
        If (Not (Me.FiveDataSearchCarrierCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged. When Error is
            ' set, Results comes from no successful End call, so handlers should check Error
            ' before reading the result.
            RaiseEvent FiveDataSearchCarrierCompleted(Me, New VoiceBoxService.MainService.FiveDataSearchCarrierCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as userState. Concurrent calls made this way cannot be told apart in the
    ''' Completed handler.
    ''' </summary>
    Public Overloads Sub FiveDataSearchCarrierAsync(ByVal csn As Integer, ByVal carrier As String)
        Me.FiveDataSearchCarrierAsync(csn, carrier, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based entry point. It returns at once, and the outcome arrives only through
    ''' FiveDataSearchCarrierCompleted, which must be subscribed before the call for the result to
    ''' be seen.
    ''' </summary>
    Public Overloads Sub FiveDataSearchCarrierAsync(ByVal csn As Integer, ByVal carrier As String, ByVal userState As Object)
        ' The three delegates are created on the first call and reused by later calls on this
        ' client instance, so repeated calls do not allocate new delegates.
        If (Me.onBeginFiveDataSearchCarrierDelegate Is Nothing) Then
            Me.onBeginFiveDataSearchCarrierDelegate = AddressOf Me.OnBeginFiveDataSearchCarrier
        End If
        If (Me.onEndFiveDataSearchCarrierDelegate Is Nothing) Then
            Me.onEndFiveDataSearchCarrierDelegate = AddressOf Me.OnEndFiveDataSearchCarrier
        End If
        If (Me.onFiveDataSearchCarrierCompletedDelegate Is Nothing) Then
            Me.onFiveDataSearchCarrierCompletedDelegate = AddressOf Me.OnFiveDataSearchCarrierCompleted
        End If
        ' Trace: csn 7 and "X" become {7, "X"}. InvokeAsync calls the begin delegate, which calls
        ' BeginFiveDataSearchCarrier(7, "X", …). On completion, the end delegate yields {result},
        ' and the completed delegate raises the event with userState.
        MyBase.InvokeAsync(Me.onBeginFiveDataSearchCarrierDelegate, New Object() {csn, carrier}, Me.onEndFiveDataSearchCarrierDelegate, Me.onFiveDataSearchCarrierCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Request-level receiver-name/project search, forwarded unchanged to the channel, and the
    ''' member that the contract maps FiveDataSearchRcvNameProject onto.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FiveDataSearchRcvNameProject(ByVal request As VoiceBoxService.MainService.FiveDataSearchRcvNameProjectRequest) As VoiceBoxService.MainService.FiveDataSearchRcvNameProjectResponse Implements VoiceBoxService.MainService.MainServiceSoap.FiveDataSearchRcvNameProject
        Return MyBase.Channel.FiveDataSearchRcvNameProject(request)
    End Function
    
    ''' <summary>
    ''' Same pattern as the carrier search, but the string travels in Body.proj. A csn of 3 with
    ''' proj "P" produces a request carrying exactly those two values.
    ''' </summary>
    Public Function FiveDataSearchRcvNameProject(ByVal csn As Integer, ByVal proj As String) As String
        Dim inValue As VoiceBoxService.MainService.FiveDataSearchRcvNameProjectRequest = New VoiceBoxService.MainService.FiveDataSearchRcvNameProjectRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataSearchRcvNameProjectRequestBody()
        inValue.Body.csn = csn
        inValue.Body.proj = proj
        ' The interface cast routes through the request-level member so the channel sees one
        ' request object, and the next line unwraps FiveDataSearchRcvNameProjectResult from the
        ' response Body.
        Dim retVal As VoiceBoxService.MainService.FiveDataSearchRcvNameProjectResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).FiveDataSearchRcvNameProject(inValue)
        Return retVal.Body.FiveDataSearchRcvNameProjectResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataSearchRcvNameProject(ByVal request As VoiceBoxService.MainService.FiveDataSearchRcvNameProjectRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginFiveDataSearchRcvNameProject
        Return MyBase.Channel.BeginFiveDataSearchRcvNameProject(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packs csn and proj into a new request for each call. Requests are not shared between calls,
    ''' so overlapping Begin calls do not overwrite each other's arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataSearchRcvNameProject(ByVal csn As Integer, ByVal proj As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.FiveDataSearchRcvNameProjectRequest = New VoiceBoxService.MainService.FiveDataSearchRcvNameProjectRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataSearchRcvNameProjectRequestBody()
        inValue.Body.csn = csn
        inValue.Body.proj = proj
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginFiveDataSearchRcvNameProject(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed name for the contract's End, needed because EndFiveDataSearchRcvNameProject has the
    ''' same single IAsyncResult parameter and differs only in returning a String.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndFiveDataSearchRcvNameProject(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataSearchRcvNameProjectResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndFiveDataSearchRcvNameProject
        Return MyBase.Channel.EndFiveDataSearchRcvNameProject(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndFiveDataSearchRcvNameProject(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.FiveDataSearchRcvNameProjectResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndFiveDataSearchRcvNameProject(result)
        Return retVal.Body.FiveDataSearchRcvNameProjectResult
    End Function
    
    ''' <summary>
    ''' Slot 0 is csn and slot 1 is proj, matching the array built in
    ''' FiveDataSearchRcvNameProjectAsync.
    ''' </summary>
    Private Function OnBeginFiveDataSearchRcvNameProject(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim proj As String = CType(inValues(1),String)
        Return Me.BeginFiveDataSearchRcvNameProject(csn, proj, callback, asyncState)
    End Function
    
    Private Function OnEndFiveDataSearchRcvNameProject(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndFiveDataSearchRcvNameProject(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Skips all work when FiveDataSearchRcvNameProjectCompleted has no handlers. Otherwise it
    ''' copies the base completion arguments into the operation-specific event args type.
    ''' </summary>
    Private Sub OnFiveDataSearchRcvNameProjectCompleted(ByVal state As Object)
        If (Not (Me.FiveDataSearchRcvNameProjectCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent FiveDataSearchRcvNameProjectCompleted(Me, New VoiceBoxService.MainService.FiveDataSearchRcvNameProjectCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shorthand with no user state. It suits callers that never run two receiver-name/project
    ''' searches at once.
    ''' </summary>
    Public Overloads Sub FiveDataSearchRcvNameProjectAsync(ByVal csn As Integer, ByVal proj As String)
        Me.FiveDataSearchRcvNameProjectAsync(csn, proj, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based form. The delegates are cached in fields specific to this operation, so they
    ''' never mix with the other operations' callbacks.
    ''' </summary>
    Public Overloads Sub FiveDataSearchRcvNameProjectAsync(ByVal csn As Integer, ByVal proj As String, ByVal userState As Object)
        If (Me.onBeginFiveDataSearchRcvNameProjectDelegate Is Nothing) Then
            Me.onBeginFiveDataSearchRcvNameProjectDelegate = AddressOf Me.OnBeginFiveDataSearchRcvNameProject
        End If
        If (Me.onEndFiveDataSearchRcvNameProjectDelegate Is Nothing) Then
            Me.onEndFiveDataSearchRcvNameProjectDelegate = AddressOf Me.OnEndFiveDataSearchRcvNameProject
        End If
        If (Me.onFiveDataSearchRcvNameProjectCompletedDelegate Is Nothing) Then
            Me.onFiveDataSearchRcvNameProjectCompletedDelegate = AddressOf Me.OnFiveDataSearchRcvNameProjectCompleted
        End If
        ' Arguments go in as {csn, proj}. The end delegate wraps the string in a one-element
        ' array, which becomes the completed event's Results.
        MyBase.InvokeAsync(Me.onBeginFiveDataSearchRcvNameProjectDelegate, New Object() {csn, proj}, Me.onEndFiveDataSearchRcvNameProjectDelegate, Me.onFiveDataSearchRcvNameProjectCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Request-level category-code search. Like its siblings, it is the only member in its group
    ''' that touches Channel synchronously.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FiveDataSearchCategoryCode(ByVal request As VoiceBoxService.MainService.FiveDataSearchCategoryCodeRequest) As VoiceBoxService.MainService.FiveDataSearchCategoryCodeResponse Implements VoiceBoxService.MainService.MainServiceSoap.FiveDataSearchCategoryCode
        Return MyBase.Channel.FiveDataSearchCategoryCode(request)
    End Function
    
    ''' <summary>
    ''' The string argument is sent as Body.categoryCode, while the delete, update and add
    ''' operations below name their string field categoryStr.
    ''' </summary>
    Public Function FiveDataSearchCategoryCode(ByVal csn As Integer, ByVal categoryCode As String) As String
        Dim inValue As VoiceBoxService.MainService.FiveDataSearchCategoryCodeRequest = New VoiceBoxService.MainService.FiveDataSearchCategoryCodeRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataSearchCategoryCodeRequestBody()
        inValue.Body.csn = csn
        ' Both Body fields are set before the call. The request is then sent as built, with csn
        ' and categoryCode in their own fields.
        inValue.Body.categoryCode = categoryCode
        Dim retVal As VoiceBoxService.MainService.FiveDataSearchCategoryCodeResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).FiveDataSearchCategoryCode(inValue)
        Return retVal.Body.FiveDataSearchCategoryCodeResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataSearchCategoryCode(ByVal request As VoiceBoxService.MainService.FiveDataSearchCategoryCodeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginFiveDataSearchCategoryCode
        Return MyBase.Channel.BeginFiveDataSearchCategoryCode(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Async counterpart of the category-code search. The callback and asyncState pass through
    ''' untouched to the channel's Begin call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataSearchCategoryCode(ByVal csn As Integer, ByVal categoryCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.FiveDataSearchCategoryCodeRequest = New VoiceBoxService.MainService.FiveDataSearchCategoryCodeRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataSearchCategoryCodeRequestBody()
        inValue.Body.csn = csn
        inValue.Body.categoryCode = categoryCode
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginFiveDataSearchCategoryCode(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Implements the contract's End under a distinct name so that the short
    ''' EndFiveDataSearchCategoryCode can return just the result string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndFiveDataSearchCategoryCode(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataSearchCategoryCodeResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndFiveDataSearchCategoryCode
        Return MyBase.Channel.EndFiveDataSearchCategoryCode(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndFiveDataSearchCategoryCode(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.FiveDataSearchCategoryCodeResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndFiveDataSearchCategoryCode(result)
        Return retVal.Body.FiveDataSearchCategoryCodeResult
    End Function
    
    ''' <summary>
    ''' Unpacks {csn, categoryCode} in the order FiveDataSearchCategoryCodeAsync built them, then
    ''' delegates to the typed Begin overload.
    ''' </summary>
    Private Function OnBeginFiveDataSearchCategoryCode(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim categoryCode As String = CType(inValues(1),String)
        Return Me.BeginFiveDataSearchCategoryCode(csn, categoryCode, callback, asyncState)
    End Function
    
    Private Function OnEndFiveDataSearchCategoryCode(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndFiveDataSearchCategoryCode(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises FiveDataSearchCategoryCodeCompleted only when a handler exists, copying error,
    ''' cancellation and user state from the base arguments.
    ''' </summary>
    Private Sub OnFiveDataSearchCategoryCodeCompleted(ByVal state As Object)
        If (Not (Me.FiveDataSearchCategoryCodeCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent FiveDataSearchCategoryCodeCompleted(Me, New VoiceBoxService.MainService.FiveDataSearchCategoryCodeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub FiveDataSearchCategoryCodeAsync(ByVal csn As Integer, ByVal categoryCode As String)
        Me.FiveDataSearchCategoryCodeAsync(csn, categoryCode, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Lazily fills the three category-code delegate fields, then starts the call. Each field is
    ''' assigned only while it is still Nothing.
    ''' </summary>
    Public Overloads Sub FiveDataSearchCategoryCodeAsync(ByVal csn As Integer, ByVal categoryCode As String, ByVal userState As Object)
        If (Me.onBeginFiveDataSearchCategoryCodeDelegate Is Nothing) Then
            Me.onBeginFiveDataSearchCategoryCodeDelegate = AddressOf Me.OnBeginFiveDataSearchCategoryCode
        End If
        If (Me.onEndFiveDataSearchCategoryCodeDelegate Is Nothing) Then
            Me.onEndFiveDataSearchCategoryCodeDelegate = AddressOf Me.OnEndFiveDataSearchCategoryCode
        End If
        If (Me.onFiveDataSearchCategoryCodeCompletedDelegate Is Nothing) Then
            Me.onFiveDataSearchCategoryCodeCompletedDelegate = AddressOf Me.OnFiveDataSearchCategoryCodeCompleted
        End If
        ' The completion callback given here fires after OnEndFiveDataSearchCategoryCode has run,
        ' or after it threw, in which case the event carries the error.
        MyBase.InvokeAsync(Me.onBeginFiveDataSearchCategoryCodeDelegate, New Object() {csn, categoryCode}, Me.onEndFiveDataSearchCategoryCodeDelegate, Me.onFiveDataSearchCategoryCodeCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Request-level delete of category codes, forwarded as is to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FiveDataDeleteCategoryCode(ByVal request As VoiceBoxService.MainService.FiveDataDeleteCategoryCodeRequest) As VoiceBoxService.MainService.FiveDataDeleteCategoryCodeResponse Implements VoiceBoxService.MainService.MainServiceSoap.FiveDataDeleteCategoryCode
        Return MyBase.Channel.FiveDataDeleteCategoryCode(request)
    End Function
    
    ''' <summary>
    ''' Sends categoryStr with csn and returns the service's string reply. Any meaning of that reply
    ''' is decided by the service, not by this client.
    ''' </summary>
    Public Function FiveDataDeleteCategoryCode(ByVal csn As Integer, ByVal categoryStr As String) As String
        Dim inValue As VoiceBoxService.MainService.FiveDataDeleteCategoryCodeRequest = New VoiceBoxService.MainService.FiveDataDeleteCategoryCodeRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataDeleteCategoryCodeRequestBody()
        inValue.Body.csn = csn
        ' categoryStr is copied into the body as given. No splitting or checking happens on this
        ' side, so an empty or Nothing string is sent unchanged.
        inValue.Body.categoryStr = categoryStr
        Dim retVal As VoiceBoxService.MainService.FiveDataDeleteCategoryCodeResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).FiveDataDeleteCategoryCode(inValue)
        Return retVal.Body.FiveDataDeleteCategoryCodeResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataDeleteCategoryCode(ByVal request As VoiceBoxService.MainService.FiveDataDeleteCategoryCodeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginFiveDataDeleteCategoryCode
        Return MyBase.Channel.BeginFiveDataDeleteCategoryCode(request, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataDeleteCategoryCode(ByVal csn As Integer, ByVal categoryStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.FiveDataDeleteCategoryCodeRequest = New VoiceBoxService.MainService.FiveDataDeleteCategoryCodeRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataDeleteCategoryCodeRequestBody()
        inValue.Body.csn = csn
        inValue.Body.categoryStr = categoryStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginFiveDataDeleteCategoryCode(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed End implementation for the delete operation. The public
    ''' EndFiveDataDeleteCategoryCode calls it through the interface and keeps only the result
    ''' string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndFiveDataDeleteCategoryCode(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataDeleteCategoryCodeResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndFiveDataDeleteCategoryCode
        Return MyBase.Channel.EndFiveDataDeleteCategoryCode(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndFiveDataDeleteCategoryCode(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.FiveDataDeleteCategoryCodeResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndFiveDataDeleteCategoryCode(result)
        Return retVal.Body.FiveDataDeleteCategoryCodeResult
    End Function
    
    ''' <summary>
    ''' Rebuilds csn and categoryStr from slots 0 and 1 of the array made in
    ''' FiveDataDeleteCategoryCodeAsync.
    ''' </summary>
    Private Function OnBeginFiveDataDeleteCategoryCode(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim categoryStr As String = CType(inValues(1),String)
        Return Me.BeginFiveDataDeleteCategoryCode(csn, categoryStr, callback, asyncState)
    End Function
    
    Private Function OnEndFiveDataDeleteCategoryCode(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndFiveDataDeleteCategoryCode(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Delete completion. It converts the base InvokeAsyncCompletedEventArgs from state into
    ''' FiveDataDeleteCategoryCodeCompletedEventArgs before raising the event.
    ''' </summary>
    Private Sub OnFiveDataDeleteCategoryCodeCompleted(ByVal state As Object)
        If (Not (Me.FiveDataDeleteCategoryCodeCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent FiveDataDeleteCategoryCodeCompleted(Me, New VoiceBoxService.MainService.FiveDataDeleteCategoryCodeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub FiveDataDeleteCategoryCodeAsync(ByVal csn As Integer, ByVal categoryStr As String)
        Me.FiveDataDeleteCategoryCodeAsync(csn, categoryStr, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based delete. Pass a distinct userState to match overlapping deletes to their
    ''' completions.
    ''' </summary>
    Public Overloads Sub FiveDataDeleteCategoryCodeAsync(ByVal csn As Integer, ByVal categoryStr As String, ByVal userState As Object)
        If (Me.onBeginFiveDataDeleteCategoryCodeDelegate Is Nothing) Then
            Me.onBeginFiveDataDeleteCategoryCodeDelegate = AddressOf Me.OnBeginFiveDataDeleteCategoryCode
        End If
        If (Me.onEndFiveDataDeleteCategoryCodeDelegate Is Nothing) Then
            Me.onEndFiveDataDeleteCategoryCodeDelegate = AddressOf Me.OnEndFiveDataDeleteCategoryCode
        End If
        If (Me.onFiveDataDeleteCategoryCodeCompletedDelegate Is Nothing) Then
            Me.onFiveDataDeleteCategoryCodeCompletedDelegate = AddressOf Me.OnFiveDataDeleteCategoryCodeCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginFiveDataDeleteCategoryCodeDelegate, New Object() {csn, categoryStr}, Me.onEndFiveDataDeleteCategoryCodeDelegate, Me.onFiveDataDeleteCategoryCodeCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Request-level update of category codes, passed straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FiveDataUpdateCategoryCode(ByVal request As VoiceBoxService.MainService.FiveDataUpdateCategoryCodeRequest) As VoiceBoxService.MainService.FiveDataUpdateCategoryCodeResponse Implements VoiceBoxService.MainService.MainServiceSoap.FiveDataUpdateCategoryCode
        Return MyBase.Channel.FiveDataUpdateCategoryCode(request)
    End Function
    
    ''' <summary>
    ''' Same argument shape as delete and add (csn plus categoryStr). Only the request, response and
    ''' result types differ.
    ''' </summary>
    Public Function FiveDataUpdateCategoryCode(ByVal csn As Integer, ByVal categoryStr As String) As String
        Dim inValue As VoiceBoxService.MainService.FiveDataUpdateCategoryCodeRequest = New VoiceBoxService.MainService.FiveDataUpdateCategoryCodeRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataUpdateCategoryCodeRequestBody()
        inValue.Body.csn = csn
        inValue.Body.categoryStr = categoryStr
        Dim retVal As VoiceBoxService.MainService.FiveDataUpdateCategoryCodeResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).FiveDataUpdateCategoryCode(inValue)
        Return retVal.Body.FiveDataUpdateCategoryCodeResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataUpdateCategoryCode(ByVal request As VoiceBoxService.MainService.FiveDataUpdateCategoryCodeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginFiveDataUpdateCategoryCode
        Return MyBase.Channel.BeginFiveDataUpdateCategoryCode(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts an update with a freshly built request, and EndFiveDataUpdateCategoryCode must be
    ''' called with the returned IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataUpdateCategoryCode(ByVal csn As Integer, ByVal categoryStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.FiveDataUpdateCategoryCodeRequest = New VoiceBoxService.MainService.FiveDataUpdateCategoryCodeRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataUpdateCategoryCodeRequestBody()
        inValue.Body.csn = csn
        inValue.Body.categoryStr = categoryStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginFiveDataUpdateCategoryCode(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed contract End for update, kept apart from the string-returning
    ''' EndFiveDataUpdateCategoryCode, which shares its parameter list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndFiveDataUpdateCategoryCode(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataUpdateCategoryCodeResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndFiveDataUpdateCategoryCode
        Return MyBase.Channel.EndFiveDataUpdateCategoryCode(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndFiveDataUpdateCategoryCode(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.FiveDataUpdateCategoryCodeResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndFiveDataUpdateCategoryCode(result)
        Return retVal.Body.FiveDataUpdateCategoryCodeResult
    End Function
    
    ''' <summary>
    ''' Slot order {csn, categoryStr} comes from FiveDataUpdateCategoryCodeAsync. Both sides must
    ''' change together if an argument is added.
    ''' </summary>
    Private Function OnBeginFiveDataUpdateCategoryCode(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim categoryStr As String = CType(inValues(1),String)
        Return Me.BeginFiveDataUpdateCategoryCode(csn, categoryStr, callback, asyncState)
    End Function
    
    Private Function OnEndFiveDataUpdateCategoryCode(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndFiveDataUpdateCategoryCode(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Update completion. No event args are allocated unless FiveDataUpdateCategoryCodeCompleted
    ''' has a subscriber.
    ''' </summary>
    Private Sub OnFiveDataUpdateCategoryCodeCompleted(ByVal state As Object)
        If (Not (Me.FiveDataUpdateCategoryCodeCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent FiveDataUpdateCategoryCodeCompleted(Me, New VoiceBoxService.MainService.FiveDataUpdateCategoryCodeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub FiveDataUpdateCategoryCodeAsync(ByVal csn As Integer, ByVal categoryStr As String)
        Me.FiveDataUpdateCategoryCodeAsync(csn, categoryStr, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based update. It caches its begin, end and completed delegates on first use, then
    ''' hands them with {csn, categoryStr} to InvokeAsync.
    ''' </summary>
    Public Overloads Sub FiveDataUpdateCategoryCodeAsync(ByVal csn As Integer, ByVal categoryStr As String, ByVal userState As Object)
        If (Me.onBeginFiveDataUpdateCategoryCodeDelegate Is Nothing) Then
            Me.onBeginFiveDataUpdateCategoryCodeDelegate = AddressOf Me.OnBeginFiveDataUpdateCategoryCode
        End If
        If (Me.onEndFiveDataUpdateCategoryCodeDelegate Is Nothing) Then
            Me.onEndFiveDataUpdateCategoryCodeDelegate = AddressOf Me.OnEndFiveDataUpdateCategoryCode
        End If
        If (Me.onFiveDataUpdateCategoryCodeCompletedDelegate Is Nothing) Then
            Me.onFiveDataUpdateCategoryCodeCompletedDelegate = AddressOf Me.OnFiveDataUpdateCategoryCodeCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginFiveDataUpdateCategoryCodeDelegate, New Object() {csn, categoryStr}, Me.onEndFiveDataUpdateCategoryCodeDelegate, Me.onFiveDataUpdateCategoryCodeCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Request-level add of category codes, forwarded unchanged to the channel and mapped to the
    ''' contract's FiveDataAddCategoryCode.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FiveDataAddCategoryCode(ByVal request As VoiceBoxService.MainService.FiveDataAddCategoryCodeRequest) As VoiceBoxService.MainService.FiveDataAddCategoryCodeResponse Implements VoiceBoxService.MainService.MainServiceSoap.FiveDataAddCategoryCode
        Return MyBase.Channel.FiveDataAddCategoryCode(request)
    End Function
    
    ''' <summary>
    ''' Builds an add request with csn and categoryStr, sends it through the interface-cast call,
    ''' and returns FiveDataAddCategoryCodeResult from the response Body.
    ''' </summary>
    Public Function FiveDataAddCategoryCode(ByVal csn As Integer, ByVal categoryStr As String) As String
        Dim inValue As VoiceBoxService.MainService.FiveDataAddCategoryCodeRequest = New VoiceBoxService.MainService.FiveDataAddCategoryCodeRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataAddCategoryCodeRequestBody()
        inValue.Body.csn = csn
        inValue.Body.categoryStr = categoryStr
        Dim retVal As VoiceBoxService.MainService.FiveDataAddCategoryCodeResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).FiveDataAddCategoryCode(inValue)
        Return retVal.Body.FiveDataAddCategoryCodeResult
    End Function
    
    ''' <summary>
    ''' Starts an add on the channel with the caller's prebuilt request. The callback fires when the
    ''' channel finishes, and the result is read through the contract's End for this operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataAddCategoryCode(ByVal request As VoiceBoxService.MainService.FiveDataAddCategoryCodeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginFiveDataAddCategoryCode
        Return MyBase.Channel.BeginFiveDataAddCategoryCode(request, callback, asyncState)
    End Function
    
End Class

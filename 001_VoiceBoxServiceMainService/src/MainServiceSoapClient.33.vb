Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Synchronous flat form: the caller sees only an Integer in and a String out, while the
    ''' request and response envelopes stay inside this method.
    ''' </summary>
    Public Function DistanceTipsRefreshByCsn(ByVal csn As Integer) As String
        ' A fresh request object is built per call, so nothing from an earlier call's Body carries
        ' over into this one.
        Dim inValue As VoiceBoxService.MainService.DistanceTipsRefreshByCsnRequest = New VoiceBoxService.MainService.DistanceTipsRefreshByCsnRequest()
        inValue.Body = New VoiceBoxService.MainService.DistanceTipsRefreshByCsnRequestBody()
        inValue.Body.csn = csn
        ' Calling through the interface rather than by member name reaches whichever member
        ' implements DistanceTipsRefreshByCsn, which hands the request to the channel; a service
        ' fault or communication failure surfaces here as an exception, since nothing in this
        ' class catches it.
        Dim retVal As VoiceBoxService.MainService.DistanceTipsRefreshByCsnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).DistanceTipsRefreshByCsn(inValue)
        ' The caller receives just DistanceTipsRefreshByCsnResult; the response envelope itself is
        ' not returned.
        Return retVal.Body.DistanceTipsRefreshByCsnResult
    End Function
    
    ''' <summary>
    ''' EditorBrowsableState.Advanced hides this member from IntelliSense unless advanced members
    ''' are shown, steering callers toward the flat overloads.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_BeginDistanceTipsRefreshByCsn(ByVal request As VoiceBoxService.MainService.DistanceTipsRefreshByCsnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginDistanceTipsRefreshByCsn
        ' Starts the call on the channel and returns at once; callback runs when the reply
        ' arrives, and asyncState comes back through the returned IAsyncResult.
        Return MyBase.Channel.BeginDistanceTipsRefreshByCsn(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat Begin form, built like the synchronous flat method; the IAsyncResult it returns must
    ''' later go to EndDistanceTipsRefreshByCsn on this same client.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDistanceTipsRefreshByCsn(ByVal csn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.DistanceTipsRefreshByCsnRequest = New VoiceBoxService.MainService.DistanceTipsRefreshByCsnRequest()
        inValue.Body = New VoiceBoxService.MainService.DistanceTipsRefreshByCsnRequestBody()
        inValue.Body.csn = csn
        ' The interface cast routes to MainService_MainServiceSoap_BeginDistanceTipsRefreshByCsn,
        ' whose Implements clause binds it to the interface member of that name.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginDistanceTipsRefreshByCsn(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Carries a prefixed name because the public EndDistanceTipsRefreshByCsn below has the same
    ''' single IAsyncResult parameter and differs only in return type, which Visual Basic does not
    ''' accept as an overload; through the interface it is still EndDistanceTipsRefreshByCsn.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndDistanceTipsRefreshByCsn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DistanceTipsRefreshByCsnResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndDistanceTipsRefreshByCsn
        ' If the call has not finished yet, this waits for the reply, then yields the full
        ' response message.
        Return MyBase.Channel.EndDistanceTipsRefreshByCsn(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndDistanceTipsRefreshByCsn(ByVal result As System.IAsyncResult) As String
        ' Goes through the interface because the implementing member cannot be reached by the name
        ' EndDistanceTipsRefreshByCsn; result has to come from BeginDistanceTipsRefreshByCsn on
        ' this client.
        Dim retVal As VoiceBoxService.MainService.DistanceTipsRefreshByCsnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndDistanceTipsRefreshByCsn(result)
        Return retVal.Body.DistanceTipsRefreshByCsnResult
    End Function
    
    ''' <summary>
    ''' Begin adapter handed to InvokeAsync; it receives the Object array built in
    ''' DistanceTipsRefreshByCsnAsync and turns it back into typed arguments.
    ''' </summary>
    Private Function OnBeginDistanceTipsRefreshByCsn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Option Strict On forbids implicit narrowing from Object, so the boxed Integer is
        ' converted with CType; index 0 holds csn because the Async method puts it there.
        Dim csn As Integer = CType(inValues(0),Integer)
        Return Me.BeginDistanceTipsRefreshByCsn(csn, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End adapter for InvokeAsync: finishes the call and wraps the result string in a one-element
    ''' array, the shape InvokeAsync passes on as Results to the completion callback.
    ''' </summary>
    Private Function OnEndDistanceTipsRefreshByCsn(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndDistanceTipsRefreshByCsn(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion adapter that InvokeAsync calls once the call ends, whether it succeeded or not;
    ''' state arrives as InvokeAsyncCompletedEventArgs typed as Object.
    ''' </summary>
    Private Sub OnDistanceTipsRefreshByCsnCompleted(ByVal state As Object)
        ' DistanceTipsRefreshByCsnCompletedEvent is the hidden backing field Visual Basic creates
        ' for the event; checking it skips building event arguments when no handler is attached.
        If (Not (Me.DistanceTipsRefreshByCsnCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied over from the InvokeAsync
            ' arguments; Error carries the exception when the call failed, so handlers need to
            ' test it before reading a result.
            RaiseEvent DistanceTipsRefreshByCsnCompleted(Me, New DistanceTipsRefreshByCsnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload with no user state; completions started from it report Nothing as UserState.
    ''' </summary>
    Public Overloads Sub DistanceTipsRefreshByCsnAsync(ByVal csn As Integer)
        Me.DistanceTipsRefreshByCsnAsync(csn, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form that returns immediately and reports through
    ''' DistanceTipsRefreshByCsnCompleted; the three adapter delegates are created on the first call
    ''' and kept in fields, so later calls on the same client reuse them.
    ''' </summary>
    Public Overloads Sub DistanceTipsRefreshByCsnAsync(ByVal csn As Integer, ByVal userState As Object)
        If (Me.onBeginDistanceTipsRefreshByCsnDelegate Is Nothing) Then
            Me.onBeginDistanceTipsRefreshByCsnDelegate = AddressOf Me.OnBeginDistanceTipsRefreshByCsn
        End If
        If (Me.onEndDistanceTipsRefreshByCsnDelegate Is Nothing) Then
            Me.onEndDistanceTipsRefreshByCsnDelegate = AddressOf Me.OnEndDistanceTipsRefreshByCsn
        End If
        If (Me.onDistanceTipsRefreshByCsnCompletedDelegate Is Nothing) Then
            Me.onDistanceTipsRefreshByCsnCompletedDelegate = AddressOf Me.OnDistanceTipsRefreshByCsnCompleted
        End If
        ' The array {csn} is the only route for parameters into OnBeginDistanceTipsRefreshByCsn;
        ' userState is held by InvokeAsync and returned in the completed event, letting one
        ' handler tell overlapping calls apart.
        MyBase.InvokeAsync(Me.onBeginDistanceTipsRefreshByCsnDelegate, New Object() {csn}, Me.onEndDistanceTipsRefreshByCsnDelegate, Me.onDistanceTipsRefreshByCsnCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-contract form the interface requires; it forwards the prepared request to the
    ''' channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DistanceTipsUpdate(ByVal request As VoiceBoxService.MainService.DistanceTipsUpdateRequest) As VoiceBoxService.MainService.DistanceTipsUpdateResponse Implements VoiceBoxService.MainService.MainServiceSoap.DistanceTipsUpdate
        Return MyBase.Channel.DistanceTipsUpdate(request)
    End Function
    
    ''' <summary>
    ''' Flat form taking csn and dtStr; both go into the request Body, and the string the service
    ''' returns in DistanceTipsUpdateResult is passed back as is.
    ''' </summary>
    Public Function DistanceTipsUpdate(ByVal csn As Integer, ByVal dtStr As String) As String
        Dim inValue As VoiceBoxService.MainService.DistanceTipsUpdateRequest = New VoiceBoxService.MainService.DistanceTipsUpdateRequest()
        inValue.Body = New VoiceBoxService.MainService.DistanceTipsUpdateRequestBody()
        inValue.Body.csn = csn
        inValue.Body.dtStr = dtStr
        ' The implementing member here keeps the plain name DistanceTipsUpdate, because its
        ' request-typed parameter already tells it apart from this overload; the interface cast
        ' selects it.
        Dim retVal As VoiceBoxService.MainService.DistanceTipsUpdateResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).DistanceTipsUpdate(inValue)
        Return retVal.Body.DistanceTipsUpdateResult
    End Function
    
    ''' <summary>
    ''' Unprefixed Begin member implementing the interface; its request-typed first parameter keeps
    ''' it apart from the flat Begin overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDistanceTipsUpdate(ByVal request As VoiceBoxService.MainService.DistanceTipsUpdateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginDistanceTipsUpdate
        Return MyBase.Channel.BeginDistanceTipsUpdate(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the same Body as the flat synchronous method, then starts the call; pair the returned
    ''' IAsyncResult with EndDistanceTipsUpdate on this client.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDistanceTipsUpdate(ByVal csn As Integer, ByVal dtStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.DistanceTipsUpdateRequest = New VoiceBoxService.MainService.DistanceTipsUpdateRequest()
        inValue.Body = New VoiceBoxService.MainService.DistanceTipsUpdateRequestBody()
        inValue.Body.csn = csn
        inValue.Body.dtStr = dtStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginDistanceTipsUpdate(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed for the same reason as the other End implementations: its parameter list matches
    ''' the public EndDistanceTipsUpdate, which differs only by returning String.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndDistanceTipsUpdate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DistanceTipsUpdateResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndDistanceTipsUpdate
        Return MyBase.Channel.EndDistanceTipsUpdate(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndDistanceTipsUpdate(ByVal result As System.IAsyncResult) As String
        ' The cast reaches the prefixed implementation above, which completes the call on the
        ' channel before the result field is read.
        Dim retVal As VoiceBoxService.MainService.DistanceTipsUpdateResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndDistanceTipsUpdate(result)
        Return retVal.Body.DistanceTipsUpdateResult
    End Function
    
    ''' <summary>
    ''' Index 0 is converted back to csn and index 1 to dtStr, mirroring the array {csn, dtStr}
    ''' built in DistanceTipsUpdateAsync; swapping positions there would either fail these
    ''' conversions or send the values in the wrong fields.
    ''' </summary>
    Private Function OnBeginDistanceTipsUpdate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim dtStr As String = CType(inValues(1),String)
        Return Me.BeginDistanceTipsUpdate(csn, dtStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns {retVal}, so Results holds exactly one element: the reply string.
    ''' </summary>
    Private Function OnEndDistanceTipsUpdate(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndDistanceTipsUpdate(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' InvokeAsync posts this method through the AsyncOperation it created when the call started,
    ''' so handlers run on the synchronization context of the thread that called
    ''' DistanceTipsUpdateAsync.
    ''' </summary>
    Private Sub OnDistanceTipsUpdateCompleted(ByVal state As Object)
        If (Not (Me.DistanceTipsUpdateCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent DistanceTipsUpdateCompleted(Me, New DistanceTipsUpdateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shorthand that passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub DistanceTipsUpdateAsync(ByVal csn As Integer, ByVal dtStr As String)
        Me.DistanceTipsUpdateAsync(csn, dtStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the three adapter delegates for this operation on first use, then hands InvokeAsync
    ''' the packed arguments; the method returns before the service replies.
    ''' </summary>
    Public Overloads Sub DistanceTipsUpdateAsync(ByVal csn As Integer, ByVal dtStr As String, ByVal userState As Object)
        If (Me.onBeginDistanceTipsUpdateDelegate Is Nothing) Then
            Me.onBeginDistanceTipsUpdateDelegate = AddressOf Me.OnBeginDistanceTipsUpdate
        End If
        If (Me.onEndDistanceTipsUpdateDelegate Is Nothing) Then
            Me.onEndDistanceTipsUpdateDelegate = AddressOf Me.OnEndDistanceTipsUpdate
        End If
        If (Me.onDistanceTipsUpdateCompletedDelegate Is Nothing) Then
            Me.onDistanceTipsUpdateCompletedDelegate = AddressOf Me.OnDistanceTipsUpdateCompleted
        End If
        ' For DistanceTipsUpdateAsync(7, "x", tag) the array is {7, "x"},
        ' OnBeginDistanceTipsUpdate reads 7 and "x" back from it, and the completed event carries
        ' tag as UserState.
        MyBase.InvokeAsync(Me.onBeginDistanceTipsUpdateDelegate, New Object() {csn, dtStr}, Me.onEndDistanceTipsUpdateDelegate, Me.onDistanceTipsUpdateCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Implements the interface DistanceTipsAdd by passing the request message straight through;
    ''' the flat overload below reaches it through the interface cast.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DistanceTipsAdd(ByVal request As VoiceBoxService.MainService.DistanceTipsAddRequest) As VoiceBoxService.MainService.DistanceTipsAddResponse Implements VoiceBoxService.MainService.MainServiceSoap.DistanceTipsAdd
        Return MyBase.Channel.DistanceTipsAdd(request)
    End Function
    
    ''' <summary>
    ''' Sends csn and dtStr as a DistanceTipsAdd request and returns DistanceTipsAddResult; the
    ''' shape matches DistanceTipsUpdate, but it is a separate contract operation with its own
    ''' request and response types.
    ''' </summary>
    Public Function DistanceTipsAdd(ByVal csn As Integer, ByVal dtStr As String) As String
        Dim inValue As VoiceBoxService.MainService.DistanceTipsAddRequest = New VoiceBoxService.MainService.DistanceTipsAddRequest()
        inValue.Body = New VoiceBoxService.MainService.DistanceTipsAddRequestBody()
        inValue.Body.csn = csn
        inValue.Body.dtStr = dtStr
        ' A communication failure or service fault propagates from here as an exception to the
        ' caller.
        Dim retVal As VoiceBoxService.MainService.DistanceTipsAddResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).DistanceTipsAdd(inValue)
        Return retVal.Body.DistanceTipsAddResult
    End Function
    
    ''' <summary>
    ''' Channel-level Begin for DistanceTipsAdd; the callback may run on a worker thread rather than
    ''' the caller's thread.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDistanceTipsAdd(ByVal request As VoiceBoxService.MainService.DistanceTipsAddRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginDistanceTipsAdd
        Return MyBase.Channel.BeginDistanceTipsAdd(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat asynchronous start for DistanceTipsAdd; the IAsyncResult it returns is the one
    ''' EndDistanceTipsAdd expects.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDistanceTipsAdd(ByVal csn As Integer, ByVal dtStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.DistanceTipsAddRequest = New VoiceBoxService.MainService.DistanceTipsAddRequest()
        inValue.Body = New VoiceBoxService.MainService.DistanceTipsAddRequestBody()
        inValue.Body.csn = csn
        inValue.Body.dtStr = dtStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginDistanceTipsAdd(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed so it can coexist with the String-returning EndDistanceTipsAdd, which takes the
    ''' same parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndDistanceTipsAdd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DistanceTipsAddResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndDistanceTipsAdd
        Return MyBase.Channel.EndDistanceTipsAdd(result)
    End Function
    
    ''' <summary>
    ''' Completes the call begun by BeginDistanceTipsAdd and reduces the response to its result
    ''' string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndDistanceTipsAdd(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.DistanceTipsAddResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndDistanceTipsAdd(result)
        Return retVal.Body.DistanceTipsAddResult
    End Function
    
    ''' <summary>
    ''' Called by InvokeAsync with the array {csn, dtStr}; it restores the typed values and starts
    ''' the call through the flat Begin overload, passing InvokeAsync's own callback and state
    ''' unchanged so that InvokeAsync can finish the operation.
    ''' </summary>
    Private Function OnBeginDistanceTipsAdd(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim dtStr As String = CType(inValues(1),String)
        Return Me.BeginDistanceTipsAdd(csn, dtStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Runs inside InvokeAsync's completion path; an exception thrown by EndDistanceTipsAdd here is
    ''' what InvokeAsync reports as Error in the completed event.
    ''' </summary>
    Private Function OnEndDistanceTipsAdd(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndDistanceTipsAdd(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Turns the general InvokeAsyncCompletedEventArgs into the operation-specific
    ''' DistanceTipsAddCompletedEventArgs before raising DistanceTipsAddCompleted.
    ''' </summary>
    Private Sub OnDistanceTipsAddCompleted(ByVal state As Object)
        If (Not (Me.DistanceTipsAddCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent DistanceTipsAddCompleted(Me, New DistanceTipsAddCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts DistanceTipsAdd without a user state.
    ''' </summary>
    Public Overloads Sub DistanceTipsAddAsync(ByVal csn As Integer, ByVal dtStr As String)
        Me.DistanceTipsAddAsync(csn, dtStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Each delegate field is tested on its own, so any field still Nothing is filled on the next
    ''' call while the others are kept.
    ''' </summary>
    Public Overloads Sub DistanceTipsAddAsync(ByVal csn As Integer, ByVal dtStr As String, ByVal userState As Object)
        If (Me.onBeginDistanceTipsAddDelegate Is Nothing) Then
            Me.onBeginDistanceTipsAddDelegate = AddressOf Me.OnBeginDistanceTipsAdd
        End If
        If (Me.onEndDistanceTipsAddDelegate Is Nothing) Then
            Me.onEndDistanceTipsAddDelegate = AddressOf Me.OnEndDistanceTipsAdd
        End If
        If (Me.onDistanceTipsAddCompletedDelegate Is Nothing) Then
            Me.onDistanceTipsAddCompletedDelegate = AddressOf Me.OnDistanceTipsAddCompleted
        End If
        ' The array order must match the indices read in OnBeginDistanceTipsAdd: csn first, dtStr
        ' second.
        MyBase.InvokeAsync(Me.onBeginDistanceTipsAddDelegate, New Object() {csn, dtStr}, Me.onEndDistanceTipsAddDelegate, Me.onDistanceTipsAddCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-contract entry for DistanceTipsDelete, forwarding the request to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DistanceTipsDelete(ByVal request As VoiceBoxService.MainService.DistanceTipsDeleteRequest) As VoiceBoxService.MainService.DistanceTipsDeleteResponse Implements VoiceBoxService.MainService.MainServiceSoap.DistanceTipsDelete
        Return MyBase.Channel.DistanceTipsDelete(request)
    End Function
    
    ''' <summary>
    ''' Flat DistanceTipsDelete with the same parameter pair as Add and Update; the operation is
    ''' chosen by the request type and interface member used, not by the arguments.
    ''' </summary>
    Public Function DistanceTipsDelete(ByVal csn As Integer, ByVal dtStr As String) As String
        Dim inValue As VoiceBoxService.MainService.DistanceTipsDeleteRequest = New VoiceBoxService.MainService.DistanceTipsDeleteRequest()
        inValue.Body = New VoiceBoxService.MainService.DistanceTipsDeleteRequestBody()
        inValue.Body.csn = csn
        inValue.Body.dtStr = dtStr
        ' Resolves through the interface to the request-typed DistanceTipsDelete above.
        Dim retVal As VoiceBoxService.MainService.DistanceTipsDeleteResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).DistanceTipsDelete(inValue)
        Return retVal.Body.DistanceTipsDeleteResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDistanceTipsDelete(ByVal request As VoiceBoxService.MainService.DistanceTipsDeleteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginDistanceTipsDelete
        Return MyBase.Channel.BeginDistanceTipsDelete(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts DistanceTipsDelete asynchronously; the returned IAsyncResult is the handle
    ''' EndDistanceTipsDelete needs.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDistanceTipsDelete(ByVal csn As Integer, ByVal dtStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.DistanceTipsDeleteRequest = New VoiceBoxService.MainService.DistanceTipsDeleteRequest()
        inValue.Body = New VoiceBoxService.MainService.DistanceTipsDeleteRequestBody()
        inValue.Body.csn = csn
        inValue.Body.dtStr = dtStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginDistanceTipsDelete(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Implements EndDistanceTipsDelete under a prefixed name, which keeps the full response
    ''' message available to callers using the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndDistanceTipsDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DistanceTipsDeleteResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndDistanceTipsDelete
        Return MyBase.Channel.EndDistanceTipsDelete(result)
    End Function
    
    ''' <summary>
    ''' Returns only DistanceTipsDeleteResult from the finished call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndDistanceTipsDelete(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.DistanceTipsDeleteResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndDistanceTipsDelete(result)
        Return retVal.Body.DistanceTipsDeleteResult
    End Function
    
    ''' <summary>
    ''' Unpacks csn and dtStr from positions 0 and 1 for the delete call.
    ''' </summary>
    Private Function OnBeginDistanceTipsDelete(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim dtStr As String = CType(inValues(1),String)
        Return Me.BeginDistanceTipsDelete(csn, dtStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the delete result string for InvokeAsync.
    ''' </summary>
    Private Function OnEndDistanceTipsDelete(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndDistanceTipsDelete(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises DistanceTipsDeleteCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnDistanceTipsDeleteCompleted(ByVal state As Object)
        If (Not (Me.DistanceTipsDeleteCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent DistanceTipsDeleteCompleted(Me, New DistanceTipsDeleteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without user state.
    ''' </summary>
    Public Overloads Sub DistanceTipsDeleteAsync(ByVal csn As Integer, ByVal dtStr As String)
        Me.DistanceTipsDeleteAsync(csn, dtStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same delegate setup on first use as the other Async methods, with delete-specific adapters.
    ''' </summary>
    Public Overloads Sub DistanceTipsDeleteAsync(ByVal csn As Integer, ByVal dtStr As String, ByVal userState As Object)
        If (Me.onBeginDistanceTipsDeleteDelegate Is Nothing) Then
            Me.onBeginDistanceTipsDeleteDelegate = AddressOf Me.OnBeginDistanceTipsDelete
        End If
        If (Me.onEndDistanceTipsDeleteDelegate Is Nothing) Then
            Me.onEndDistanceTipsDeleteDelegate = AddressOf Me.OnEndDistanceTipsDelete
        End If
        If (Me.onDistanceTipsDeleteCompletedDelegate Is Nothing) Then
            Me.onDistanceTipsDeleteCompletedDelegate = AddressOf Me.OnDistanceTipsDeleteCompleted
        End If
        ' Returns as soon as InvokeAsync has started the call.
        MyBase.InvokeAsync(Me.onBeginDistanceTipsDeleteDelegate, New Object() {csn, dtStr}, Me.onEndDistanceTipsDeleteDelegate, Me.onDistanceTipsDeleteCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-contract member for GetMessagesByTid, passing the four-field request to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetMessagesByTid(ByVal request As VoiceBoxService.MainService.GetMessagesByTidRequest) As VoiceBoxService.MainService.GetMessagesByTidResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetMessagesByTid
        Return MyBase.Channel.GetMessagesByTid(request)
    End Function
    
    ''' <summary>
    ''' Flat form taking csn, tidList and the two Doubles st and et; all four go into the request
    ''' Body, and the service's reply string is returned.
    ''' </summary>
    Public Function GetMessagesByTid(ByVal csn As Integer, ByVal tidList As String, ByVal st As Double, ByVal et As Double) As String
        Dim inValue As VoiceBoxService.MainService.GetMessagesByTidRequest = New VoiceBoxService.MainService.GetMessagesByTidRequest()
        inValue.Body = New VoiceBoxService.MainService.GetMessagesByTidRequestBody()
        inValue.Body.csn = csn
        ' tidList is a single String, so the caller has to pack any list of values into one string
        ' before this call.
        inValue.Body.tidList = tidList
        ' st and et are sent as passed; this client applies no range check and no ordering check
        ' between them.
        inValue.Body.st = st
        inValue.Body.et = et
        Dim retVal As VoiceBoxService.MainService.GetMessagesByTidResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetMessagesByTid(inValue)
        Return retVal.Body.GetMessagesByTidResult
    End Function
    
    ''' <summary>
    ''' Interface Begin member for GetMessagesByTid.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetMessagesByTid(ByVal request As VoiceBoxService.MainService.GetMessagesByTidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetMessagesByTid
        Return MyBase.Channel.BeginGetMessagesByTid(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat Begin overload; callback and asyncState follow the four operation arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetMessagesByTid(ByVal csn As Integer, ByVal tidList As String, ByVal st As Double, ByVal et As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetMessagesByTidRequest = New VoiceBoxService.MainService.GetMessagesByTidRequest()
        inValue.Body = New VoiceBoxService.MainService.GetMessagesByTidRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.st = st
        inValue.Body.et = et
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetMessagesByTid(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed End implementation, needed because the public EndGetMessagesByTid has the same
    ''' parameter and returns only String.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetMessagesByTid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetMessagesByTidResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetMessagesByTid
        Return MyBase.Channel.EndGetMessagesByTid(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetMessagesByTid(ByVal result As System.IAsyncResult) As String
        ' Goes through the interface to reach the prefixed implementation, then keeps only
        ' GetMessagesByTidResult.
        Dim retVal As VoiceBoxService.MainService.GetMessagesByTidResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetMessagesByTid(result)
        Return retVal.Body.GetMessagesByTidResult
    End Function
    
    ''' <summary>
    ''' Reads the four boxed values in the order GetMessagesByTidAsync stores them; for
    ''' GetMessagesByTidAsync(3, "a", 1.5, 9.0) the array {3, "a", 1.5, 9.0} gives csn 3, tidList
    ''' "a", st 1.5 and et 9.0.
    ''' </summary>
    Private Function OnBeginGetMessagesByTid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim st As Double = CType(inValues(2),Double)
        Dim et As Double = CType(inValues(3),Double)
        Return Me.BeginGetMessagesByTid(csn, tidList, st, et, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Hands the reply string back to InvokeAsync as a one-element array.
    ''' </summary>
    Private Function OnEndGetMessagesByTid(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetMessagesByTid(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Builds GetMessagesByTidCompletedEventArgs from the InvokeAsync results and raises the event
    ''' when a handler is attached.
    ''' </summary>
    Private Sub OnGetMessagesByTidCompleted(ByVal state As Object)
        If (Not (Me.GetMessagesByTidCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetMessagesByTidCompleted(Me, New GetMessagesByTidCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts GetMessagesByTid with Nothing as user state.
    ''' </summary>
    Public Overloads Sub GetMessagesByTidAsync(ByVal csn As Integer, ByVal tidList As String, ByVal st As Double, ByVal et As Double)
        Me.GetMessagesByTidAsync(csn, tidList, st, et, Nothing)
    End Sub
    
    ''' <summary>
    ''' Sets up the three GetMessagesByTid adapters on first use and starts the call without waiting
    ''' for the reply.
    ''' </summary>
    Public Overloads Sub GetMessagesByTidAsync(ByVal csn As Integer, ByVal tidList As String, ByVal st As Double, ByVal et As Double, ByVal userState As Object)
        If (Me.onBeginGetMessagesByTidDelegate Is Nothing) Then
            Me.onBeginGetMessagesByTidDelegate = AddressOf Me.OnBeginGetMessagesByTid
        End If
        If (Me.onEndGetMessagesByTidDelegate Is Nothing) Then
            Me.onEndGetMessagesByTidDelegate = AddressOf Me.OnEndGetMessagesByTid
        End If
        If (Me.onGetMessagesByTidCompletedDelegate Is Nothing) Then
            Me.onGetMessagesByTidCompletedDelegate = AddressOf Me.OnGetMessagesByTidCompleted
        End If
        ' The four arguments are boxed into the array in parameter order; OnBeginGetMessagesByTid
        ' depends on exactly that order.
        MyBase.InvokeAsync(Me.onBeginGetMessagesByTidDelegate, New Object() {csn, tidList, st, et}, Me.onEndGetMessagesByTidDelegate, Me.onGetMessagesByTidCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface member for UpdateGrouping that forwards the request message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateGrouping(ByVal request As VoiceBoxService.MainService.UpdateGroupingRequest) As VoiceBoxService.MainService.UpdateGroupingResponse Implements VoiceBoxService.MainService.MainServiceSoap.UpdateGrouping
        Return MyBase.Channel.UpdateGrouping(request)
    End Function
    
    ''' <summary>
    ''' Flat form with five Integer arguments, each copied into the Body field of the same name; it
    ''' returns UpdateGroupingResult. All five share one type, so the compiler cannot catch
    ''' arguments given in the wrong order.
    ''' </summary>
    Public Function UpdateGrouping(ByVal csn As Integer, ByVal updateId As Integer, ByVal oldParentId As Integer, ByVal newParentId As Integer, ByVal updateType As Integer) As String
        Dim inValue As VoiceBoxService.MainService.UpdateGroupingRequest = New VoiceBoxService.MainService.UpdateGroupingRequest()
        inValue.Body = New VoiceBoxService.MainService.UpdateGroupingRequestBody()
        inValue.Body.csn = csn
        inValue.Body.updateId = updateId
        inValue.Body.oldParentId = oldParentId
        inValue.Body.newParentId = newParentId
        inValue.Body.updateType = updateType
        ' Dispatches through the interface to the request-typed UpdateGrouping above.
        Dim retVal As VoiceBoxService.MainService.UpdateGroupingResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).UpdateGrouping(inValue)
        Return retVal.Body.UpdateGroupingResult
    End Function
    
    ''' <summary>
    ''' Channel-level Begin for UpdateGrouping.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUpdateGrouping(ByVal request As VoiceBoxService.MainService.UpdateGroupingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginUpdateGrouping
        Return MyBase.Channel.BeginUpdateGrouping(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat Begin for UpdateGrouping; the five Integers come before callback and asyncState.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUpdateGrouping(ByVal csn As Integer, ByVal updateId As Integer, ByVal oldParentId As Integer, ByVal newParentId As Integer, ByVal updateType As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.UpdateGroupingRequest = New VoiceBoxService.MainService.UpdateGroupingRequest()
        inValue.Body = New VoiceBoxService.MainService.UpdateGroupingRequestBody()
        inValue.Body.csn = csn
        inValue.Body.updateId = updateId
        inValue.Body.oldParentId = oldParentId
        inValue.Body.newParentId = newParentId
        inValue.Body.updateType = updateType
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginUpdateGrouping(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed End implementation for UpdateGrouping; only its name separates it from the
    ''' String-returning EndUpdateGrouping.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndUpdateGrouping(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateGroupingResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndUpdateGrouping
        Return MyBase.Channel.EndUpdateGrouping(result)
    End Function
    
    ''' <summary>
    ''' Finishes an UpdateGrouping call and returns its result string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndUpdateGrouping(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.UpdateGroupingResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndUpdateGrouping(result)
        Return retVal.Body.UpdateGroupingResult
    End Function
    
    ''' <summary>
    ''' Unpacks five boxed Integers by position: csn, updateId, oldParentId, newParentId and
    ''' updateType at indices 0 to 4. Any array passed in must keep that order, since every slot
    ''' converts to Integer and a swap would go unnoticed.
    ''' </summary>
    Private Function OnBeginUpdateGrouping(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim updateId As Integer = CType(inValues(1),Integer)
        Dim oldParentId As Integer = CType(inValues(2),Integer)
        Dim newParentId As Integer = CType(inValues(3),Integer)
        Dim updateType As Integer = CType(inValues(4),Integer)
        ' Starts the call through the flat Begin overload, keeping the callback and state that
        ' were supplied.
        Return Me.BeginUpdateGrouping(csn, updateId, oldParentId, newParentId, updateType, callback, asyncState)
    End Function
    
End Class

' Exposes the MainServiceSoap operations to callers as a WCF ClientBase proxy. Each operation
' appears in up to four forms: a message-level member that forwards a request object to the base
' Channel, a flattened overload that builds the request Body from plain arguments and returns only
' the string result, a Begin/End pair, and an event-based Async method. In the event-based form,
' control runs from XxxAsync through ClientBase.InvokeAsync to OnBeginXxx, which unpacks the
' argument array and calls the flattened BeginXxx. When the channel finishes, control returns
' through OnEndXxx and EndXxx and ends in OnXxxCompleted, which raises the completed event. The
' flattened members go through a cast to the interface rather than calling Channel directly, so
' every path reaches the service through the Implements members. Besides the base Channel, the
' only state these methods share is the lazily filled delegate fields and the event backing
' fields.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Finishes an UpdateOilOmSample call started with the flattened Begin overload and returns
    ''' only the string result. The EditorBrowsable Advanced attribute hides it from default
    ''' IntelliSense listings, leaving the Async method as the visible route.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndUpdateOilOmSample(ByVal result As System.IAsyncResult) As String
        ' The cast to MainServiceSoap routes the call through the interface's End member, which
        ' yields the full response message. This method cannot be that member itself, because
        ' Visual Basic cannot overload on return type alone.
        Dim retVal As VoiceBoxService.MainService.UpdateOilOmSampleResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndUpdateOilOmSample(result)
        ' Only the result string in the response Body is returned, and the rest of the message is
        ' dropped. The IAsyncResult passed in must be the one returned by the matching Begin call
        ' on this client.
        Return retVal.Body.UpdateOilOmSampleResult
    End Function
    
    ''' <summary>
    ''' Adapter with the shape ClientBase.InvokeAsync expects for its begin delegate. It receives
    ''' the object array built in UpdateOilOmSampleAsync and starts the call through the flattened
    ''' Begin overload, passing callback and asyncState through unchanged.
    ''' </summary>
    Private Function OnBeginUpdateOilOmSample(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Index 0 holds csn and index 1 holds ooStr, matching the array order in
        ' UpdateOilOmSampleAsync. Changing the order on one side only would hand the values to the
        ' wrong parameters. The conversion from Object happens at runtime, so the compiler cannot
        ' catch the mismatch.
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim ooStr As String = CType(inValues(1),String)
        Return Me.BeginUpdateOilOmSample(csn, ooStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End delegate for InvokeAsync. It completes the call and wraps the single string result in a
    ''' one-element array, which ClientBase carries as Results into the completion arguments.
    ''' </summary>
    Private Function OnEndUpdateOilOmSample(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndUpdateOilOmSample(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback that InvokeAsync schedules after the end delegate has run. ClientBase
    ''' posts it through the synchronization context captured when the Async call began, so a caller
    ''' that starts on a UI thread gets its handlers run on that thread.
    ''' </summary>
    Private Sub OnUpdateOilOmSampleCompleted(ByVal state As Object)
        ' UpdateOilOmSampleCompletedEvent is the hidden backing field Visual Basic keeps for the
        ' UpdateOilOmSampleCompleted event. It is Nothing while no handler is attached, and in
        ' that case the state is not even cast and nothing is raised.
        If (Not (Me.UpdateOilOmSampleCompletedEvent) Is Nothing) Then
            ' The state is the InvokeAsyncCompletedEventArgs that ClientBase built. It carries the
            ' result array from OnEndUpdateOilOmSample, any exception raised while ending the
            ' call, the cancellation flag and the caller's userState.
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Those four parts are copied into the operation's own completed-args type, so
            ' handlers of this event receive arguments specific to UpdateOilOmSample.
            RaiseEvent UpdateOilOmSampleCompleted(Me, New UpdateOilOmSampleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without user state. It passes Nothing, so several calls in flight at once cannot be
    ''' told apart by userState in the completed handler.
    ''' </summary>
    Public Overloads Sub UpdateOilOmSampleAsync(ByVal csn As Integer, ByVal ooStr As String)
        Me.UpdateOilOmSampleAsync(csn, ooStr, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Starts UpdateOilOmSample without blocking the caller. The result arrives only through the
    ''' UpdateOilOmSampleCompleted event, so a handler must be attached before the call for the
    ''' result to be seen.
    ''' </summary>
    Public Overloads Sub UpdateOilOmSampleAsync(ByVal csn As Integer, ByVal ooStr As String, ByVal userState As Object)
        ' Each of the three delegates is created on first use and kept in an instance field. Later
        ' calls therefore reuse the same delegate objects instead of allocating new ones every
        ' time.
        If (Me.onBeginUpdateOilOmSampleDelegate Is Nothing) Then
            Me.onBeginUpdateOilOmSampleDelegate = AddressOf Me.OnBeginUpdateOilOmSample
        End If
        If (Me.onEndUpdateOilOmSampleDelegate Is Nothing) Then
            Me.onEndUpdateOilOmSampleDelegate = AddressOf Me.OnEndUpdateOilOmSample
        End If
        If (Me.onUpdateOilOmSampleCompletedDelegate Is Nothing) Then
            Me.onUpdateOilOmSampleCompletedDelegate = AddressOf Me.OnUpdateOilOmSampleCompleted
        End If
        ' The array order {csn, ooStr} is the contract with OnBeginUpdateOilOmSample, which reads
        ' the values back by index. The three delegates run in the order begin, end, completed.
        Me.InvokeAsync(Me.onBeginUpdateOilOmSampleDelegate, New Object() {csn, ooStr}, Me.onEndUpdateOilOmSampleDelegate, Me.onUpdateOilOmSampleCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level implementation of the interface operation. It forwards the complete request
    ''' message unchanged to the channel ClientBase manages and returns the whole response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteOilOmSample(ByVal request As VoiceBoxService.MainService.DeleteOilOmSampleRequest) As VoiceBoxService.MainService.DeleteOilOmSampleResponse Implements VoiceBoxService.MainService.MainServiceSoap.DeleteOilOmSample
        Return MyBase.Channel.DeleteOilOmSample(request)
    End Function
    
    ''' <summary>
    ''' Flattened synchronous form that blocks until the service replies or the channel throws. It
    ''' wraps csn and ooStr in a request message and returns only the DeleteOilOmSampleResult
    ''' string.
    ''' </summary>
    Public Function DeleteOilOmSample(ByVal csn As Integer, ByVal ooStr As String) As String
        Dim inValue As VoiceBoxService.MainService.DeleteOilOmSampleRequest = New VoiceBoxService.MainService.DeleteOilOmSampleRequest()
        ' The request and its Body are separate objects, and the two operation arguments live on
        ' the Body.
        inValue.Body = New VoiceBoxService.MainService.DeleteOilOmSampleRequestBody()
        inValue.Body.csn = csn
        inValue.Body.ooStr = ooStr
        ' The interface cast reaches the message-level DeleteOilOmSample above, so the flattened
        ' and message-level forms share a single send path through Channel.
        Dim retVal As VoiceBoxService.MainService.DeleteOilOmSampleResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).DeleteOilOmSample(inValue)
        Return retVal.Body.DeleteOilOmSampleResult
    End Function
    
    ''' <summary>
    ''' Starts the message-level asynchronous call directly on the channel. The callback and
    ''' asyncState pass through untouched and come back attached to the returned IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDeleteOilOmSample(ByVal request As VoiceBoxService.MainService.DeleteOilOmSampleRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginDeleteOilOmSample
        Return MyBase.Channel.BeginDeleteOilOmSample(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flattened Begin form, called by OnBeginDeleteOilOmSample. It builds the request Body exactly
    ''' as the synchronous overload does, then starts the call through the interface so that the
    ''' message-level Begin member is used.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDeleteOilOmSample(ByVal csn As Integer, ByVal ooStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.DeleteOilOmSampleRequest = New VoiceBoxService.MainService.DeleteOilOmSampleRequest()
        inValue.Body = New VoiceBoxService.MainService.DeleteOilOmSampleRequestBody()
        inValue.Body.csn = csn
        inValue.Body.ooStr = ooStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginDeleteOilOmSample(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Interface implementation of EndDeleteOilOmSample, given a distinct name because the public
    ''' EndDeleteOilOmSample below takes the same parameter but returns only a string. It returns
    ''' the full response message from the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndDeleteOilOmSample(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DeleteOilOmSampleResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndDeleteOilOmSample
        Return MyBase.Channel.EndDeleteOilOmSample(result)
    End Function
    
    ''' <summary>
    ''' Completes a call started by either Begin overload and extracts DeleteOilOmSampleResult from
    ''' the response Body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndDeleteOilOmSample(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.DeleteOilOmSampleResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndDeleteOilOmSample(result)
        Return retVal.Body.DeleteOilOmSampleResult
    End Function
    
    ''' <summary>
    ''' Same unpacking contract as for UpdateOilOmSample: index 0 becomes csn and index 1 becomes
    ''' ooStr, as packed by DeleteOilOmSampleAsync.
    ''' </summary>
    Private Function OnBeginDeleteOilOmSample(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim ooStr As String = CType(inValues(1),String)
        Return Me.BeginDeleteOilOmSample(csn, ooStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the string in a one-element array because InvokeAsync moves every operation's results
    ''' as an object array, whatever their count.
    ''' </summary>
    Private Function OnEndDeleteOilOmSample(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndDeleteOilOmSample(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises DeleteOilOmSampleCompleted only when a handler is attached. A failure while ending
    ''' the call reaches handlers through e.Error, because InvokeAsync has already caught it before
    ''' this callback runs.
    ''' </summary>
    Private Sub OnDeleteOilOmSampleCompleted(ByVal state As Object)
        If (Not (Me.DeleteOilOmSampleCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent DeleteOilOmSampleCompleted(Me, New DeleteOilOmSampleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without user state; it forwards Nothing as the userState.
    ''' </summary>
    Public Overloads Sub DeleteOilOmSampleAsync(ByVal csn As Integer, ByVal ooStr As String)
        Me.DeleteOilOmSampleAsync(csn, ooStr, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based form of DeleteOilOmSample. It returns at once, and the outcome is delivered only
    ''' to DeleteOilOmSampleCompleted handlers.
    ''' </summary>
    Public Overloads Sub DeleteOilOmSampleAsync(ByVal csn As Integer, ByVal ooStr As String, ByVal userState As Object)
        If (Me.onBeginDeleteOilOmSampleDelegate Is Nothing) Then
            Me.onBeginDeleteOilOmSampleDelegate = AddressOf Me.OnBeginDeleteOilOmSample
        End If
        If (Me.onEndDeleteOilOmSampleDelegate Is Nothing) Then
            Me.onEndDeleteOilOmSampleDelegate = AddressOf Me.OnEndDeleteOilOmSample
        End If
        If (Me.onDeleteOilOmSampleCompletedDelegate Is Nothing) Then
            Me.onDeleteOilOmSampleCompletedDelegate = AddressOf Me.OnDeleteOilOmSampleCompleted
        End If
        ' InvokeAsync calls OnBeginDeleteOilOmSample with the packed array, then
        ' OnEndDeleteOilOmSample once the channel completes, then OnDeleteOilOmSampleCompleted.
        ' The userState travels through to the event arguments.
        Me.InvokeAsync(Me.onBeginDeleteOilOmSampleDelegate, New Object() {csn, ooStr}, Me.onEndDeleteOilOmSampleDelegate, Me.onDeleteOilOmSampleCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level InsertOilOmSample. It forwards the prepared request straight to Channel and
    ''' returns the full response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InsertOilOmSample(ByVal request As VoiceBoxService.MainService.InsertOilOmSampleRequest) As VoiceBoxService.MainService.InsertOilOmSampleResponse Implements VoiceBoxService.MainService.MainServiceSoap.InsertOilOmSample
        Return MyBase.Channel.InsertOilOmSample(request)
    End Function
    
    ''' <summary>
    ''' Flattened synchronous insert. It builds the request Body from csn and ooStr, blocks until
    ''' the service answers, and returns only InsertOilOmSampleResult.
    ''' </summary>
    Public Function InsertOilOmSample(ByVal csn As Integer, ByVal ooStr As String) As String
        Dim inValue As VoiceBoxService.MainService.InsertOilOmSampleRequest = New VoiceBoxService.MainService.InsertOilOmSampleRequest()
        inValue.Body = New VoiceBoxService.MainService.InsertOilOmSampleRequestBody()
        inValue.Body.csn = csn
        inValue.Body.ooStr = ooStr
        ' Going through the interface cast instead of Channel keeps every insert on the same
        ' message-level member above.
        Dim retVal As VoiceBoxService.MainService.InsertOilOmSampleResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).InsertOilOmSample(inValue)
        Return retVal.Body.InsertOilOmSampleResult
    End Function
    
    ''' <summary>
    ''' Message-level Begin for InsertOilOmSample. It hands the request, callback and state to the
    ''' channel and returns the channel's IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginInsertOilOmSample(ByVal request As VoiceBoxService.MainService.InsertOilOmSampleRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginInsertOilOmSample
        Return MyBase.Channel.BeginInsertOilOmSample(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flattened Begin form used by OnBeginInsertOilOmSample. It packs its two arguments the same
    ''' way as the synchronous InsertOilOmSample overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginInsertOilOmSample(ByVal csn As Integer, ByVal ooStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.InsertOilOmSampleRequest = New VoiceBoxService.MainService.InsertOilOmSampleRequest()
        inValue.Body = New VoiceBoxService.MainService.InsertOilOmSampleRequestBody()
        inValue.Body.csn = csn
        inValue.Body.ooStr = ooStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginInsertOilOmSample(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Interface End member under a prefixed name, since EndInsertOilOmSample with the same
    ''' parameter returns a string instead of the full response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndInsertOilOmSample(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.InsertOilOmSampleResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndInsertOilOmSample
        Return MyBase.Channel.EndInsertOilOmSample(result)
    End Function
    
    ''' <summary>
    ''' Unwraps InsertOilOmSampleResult from the response produced by the interface End member. Pass
    ''' it the IAsyncResult from one of the Begin overloads.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndInsertOilOmSample(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.InsertOilOmSampleResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndInsertOilOmSample(result)
        Return retVal.Body.InsertOilOmSampleResult
    End Function
    
    ''' <summary>
    ''' Begin adapter for InsertOilOmSampleAsync. Index 0 must hold csn and index 1 must hold ooStr.
    ''' </summary>
    Private Function OnBeginInsertOilOmSample(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim ooStr As String = CType(inValues(1),String)
        Return Me.BeginInsertOilOmSample(csn, ooStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End adapter returning the insert result as the only element of the results array.
    ''' </summary>
    Private Function OnEndInsertOilOmSample(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndInsertOilOmSample(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises InsertOilOmSampleCompleted with the results, error, cancellation flag and userState
    ''' that ClientBase collected, and does nothing when no handler is attached.
    ''' </summary>
    Private Sub OnInsertOilOmSampleCompleted(ByVal state As Object)
        If (Not (Me.InsertOilOmSampleCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent InsertOilOmSampleCompleted(Me, New InsertOilOmSampleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without user state for the insert operation.
    ''' </summary>
    Public Overloads Sub InsertOilOmSampleAsync(ByVal csn As Integer, ByVal ooStr As String)
        Me.InsertOilOmSampleAsync(csn, ooStr, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based insert that caches its three delegates on first use. The result comes back
    ''' through InsertOilOmSampleCompleted.
    ''' </summary>
    Public Overloads Sub InsertOilOmSampleAsync(ByVal csn As Integer, ByVal ooStr As String, ByVal userState As Object)
        If (Me.onBeginInsertOilOmSampleDelegate Is Nothing) Then
            Me.onBeginInsertOilOmSampleDelegate = AddressOf Me.OnBeginInsertOilOmSample
        End If
        If (Me.onEndInsertOilOmSampleDelegate Is Nothing) Then
            Me.onEndInsertOilOmSampleDelegate = AddressOf Me.OnEndInsertOilOmSample
        End If
        If (Me.onInsertOilOmSampleCompletedDelegate Is Nothing) Then
            Me.onInsertOilOmSampleCompletedDelegate = AddressOf Me.OnInsertOilOmSampleCompleted
        End If
        ' The array {csn, ooStr} must keep this order because OnBeginInsertOilOmSample reads it by
        ' position.
        Me.InvokeAsync(Me.onBeginInsertOilOmSampleDelegate, New Object() {csn, ooStr}, Me.onEndInsertOilOmSampleDelegate, Me.onInsertOilOmSampleCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level GetUpdateLog. It forwards the request to Channel and returns the full
    ''' response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetUpdateLog(ByVal request As VoiceBoxService.MainService.GetUpdateLogRequest) As VoiceBoxService.MainService.GetUpdateLogResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetUpdateLog
        Return MyBase.Channel.GetUpdateLog(request)
    End Function
    
    ''' <summary>
    ''' GetUpdateLog takes no arguments, so the request Body is created but has no fields to fill.
    ''' Only GetUpdateLogResult is returned.
    ''' </summary>
    Public Function GetUpdateLog() As String
        Dim inValue As VoiceBoxService.MainService.GetUpdateLogRequest = New VoiceBoxService.MainService.GetUpdateLogRequest()
        inValue.Body = New VoiceBoxService.MainService.GetUpdateLogRequestBody()
        ' As in the other flattened members, the interface cast routes the call through the
        ' message-level GetUpdateLog.
        Dim retVal As VoiceBoxService.MainService.GetUpdateLogResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetUpdateLog(inValue)
        Return retVal.Body.GetUpdateLogResult
    End Function
    
    ''' <summary>
    ''' Message-level Begin for GetUpdateLog, passing the request, callback and state straight to
    ''' the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetUpdateLog(ByVal request As VoiceBoxService.MainService.GetUpdateLogRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetUpdateLog
        Return MyBase.Channel.BeginGetUpdateLog(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flattened Begin overload with only callback and state, because the operation has no
    ''' parameters. It builds the same empty-bodied request as the synchronous form.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetUpdateLog(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetUpdateLogRequest = New VoiceBoxService.MainService.GetUpdateLogRequest()
        inValue.Body = New VoiceBoxService.MainService.GetUpdateLogRequestBody()
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetUpdateLog(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Interface End member for GetUpdateLog under a prefixed name. The public EndGetUpdateLog
    ''' returns only the string, so the two cannot share one name and signature.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetUpdateLog(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetUpdateLogResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetUpdateLog
        Return MyBase.Channel.EndGetUpdateLog(result)
    End Function
    
    ''' <summary>
    ''' Extracts GetUpdateLogResult from the response returned by the interface End member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetUpdateLog(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetUpdateLogResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetUpdateLog(result)
        Return retVal.Body.GetUpdateLogResult
    End Function
    
    ''' <summary>
    ''' Begin adapter that ignores inValues. This is what allows GetUpdateLogAsync to pass Nothing
    ''' as the argument array; reading from the array here would fail on that Nothing.
    ''' </summary>
    Private Function OnBeginGetUpdateLog(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginGetUpdateLog(callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End adapter that wraps the update log string as the single result element.
    ''' </summary>
    Private Function OnEndGetUpdateLog(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetUpdateLog(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetUpdateLogCompleted only when a handler exists, converting the ClientBase
    ''' completion state into the operation's own args type.
    ''' </summary>
    Private Sub OnGetUpdateLogCompleted(ByVal state As Object)
        If (Not (Me.GetUpdateLogCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetUpdateLogCompleted(Me, New GetUpdateLogCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without user state; it forwards Nothing as the userState.
    ''' </summary>
    Public Overloads Sub GetUpdateLogAsync()
        Me.GetUpdateLogAsync(CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based GetUpdateLog with the same lazy delegate caching as the other operations.
    ''' </summary>
    Public Overloads Sub GetUpdateLogAsync(ByVal userState As Object)
        If (Me.onBeginGetUpdateLogDelegate Is Nothing) Then
            Me.onBeginGetUpdateLogDelegate = AddressOf Me.OnBeginGetUpdateLog
        End If
        If (Me.onEndGetUpdateLogDelegate Is Nothing) Then
            Me.onEndGetUpdateLogDelegate = AddressOf Me.OnEndGetUpdateLog
        End If
        If (Me.onGetUpdateLogCompletedDelegate Is Nothing) Then
            Me.onGetUpdateLogCompletedDelegate = AddressOf Me.OnGetUpdateLogCompleted
        End If
        ' Nothing is passed as the argument array because OnBeginGetUpdateLog reads no arguments.
        Me.InvokeAsync(Me.onBeginGetUpdateLogDelegate, Nothing, Me.onEndGetUpdateLogDelegate, Me.onGetUpdateLogCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level UpdateMapAddtionalsPoint, forwarded unchanged to Channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateMapAddtionalsPoint(ByVal request As VoiceBoxService.MainService.UpdateMapAddtionalsPointRequest) As VoiceBoxService.MainService.UpdateMapAddtionalsPointResponse Implements VoiceBoxService.MainService.MainServiceSoap.UpdateMapAddtionalsPoint
        Return MyBase.Channel.UpdateMapAddtionalsPoint(request)
    End Function
    
    ''' <summary>
    ''' Flattened synchronous form with three arguments. It copies csn, mmlStr and isTidLogin onto
    ''' the request Body, sends the request through the interface, and returns
    ''' UpdateMapAddtionalsPointResult.
    ''' </summary>
    Public Function UpdateMapAddtionalsPoint(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.UpdateMapAddtionalsPointRequest = New VoiceBoxService.MainService.UpdateMapAddtionalsPointRequest()
        inValue.Body = New VoiceBoxService.MainService.UpdateMapAddtionalsPointRequestBody()
        inValue.Body.csn = csn
        inValue.Body.mmlStr = mmlStr
        inValue.Body.isTidLogin = isTidLogin
        ' The interface cast sends the request through the message-level member above rather than
        ' straight to Channel.
        Dim retVal As VoiceBoxService.MainService.UpdateMapAddtionalsPointResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).UpdateMapAddtionalsPoint(inValue)
        Return retVal.Body.UpdateMapAddtionalsPointResult
    End Function
    
    ''' <summary>
    ''' Message-level Begin for UpdateMapAddtionalsPoint, passing the request, callback and state to
    ''' the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUpdateMapAddtionalsPoint(ByVal request As VoiceBoxService.MainService.UpdateMapAddtionalsPointRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginUpdateMapAddtionalsPoint
        Return MyBase.Channel.BeginUpdateMapAddtionalsPoint(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flattened Begin form used by OnBeginUpdateMapAddtionalsPoint. It fills the Body with the
    ''' same three fields as the synchronous overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUpdateMapAddtionalsPoint(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.UpdateMapAddtionalsPointRequest = New VoiceBoxService.MainService.UpdateMapAddtionalsPointRequest()
        inValue.Body = New VoiceBoxService.MainService.UpdateMapAddtionalsPointRequestBody()
        inValue.Body.csn = csn
        inValue.Body.mmlStr = mmlStr
        inValue.Body.isTidLogin = isTidLogin
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginUpdateMapAddtionalsPoint(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed interface End member that returns the full UpdateMapAddtionalsPoint response, kept
    ''' apart from the String-returning EndUpdateMapAddtionalsPoint.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndUpdateMapAddtionalsPoint(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateMapAddtionalsPointResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndUpdateMapAddtionalsPoint
        Return MyBase.Channel.EndUpdateMapAddtionalsPoint(result)
    End Function
    
    ''' <summary>
    ''' Completes a call from either Begin overload and returns only UpdateMapAddtionalsPointResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndUpdateMapAddtionalsPoint(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.UpdateMapAddtionalsPointResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndUpdateMapAddtionalsPoint(result)
        Return retVal.Body.UpdateMapAddtionalsPointResult
    End Function
    
    ''' <summary>
    ''' Begin adapter for a three-element array: csn at index 0, mmlStr at index 1 and isTidLogin at
    ''' index 2.
    ''' </summary>
    Private Function OnBeginUpdateMapAddtionalsPoint(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim mmlStr As String = CType(inValues(1),String)
        ' The Boolean comes from index 2 and is converted at runtime. If the array packed in
        ' UpdateMapAddtionalsPointAsync were reordered, this conversion would receive the wrong
        ' value.
        Dim isTidLogin As Boolean = CType(inValues(2),Boolean)
        Return Me.BeginUpdateMapAddtionalsPoint(csn, mmlStr, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End adapter that wraps the point-update result string as the one result element.
    ''' </summary>
    Private Function OnEndUpdateMapAddtionalsPoint(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndUpdateMapAddtionalsPoint(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises UpdateMapAddtionalsPointCompleted with the data ClientBase collected. It is skipped
    ''' while the event has no handler.
    ''' </summary>
    Private Sub OnUpdateMapAddtionalsPointCompleted(ByVal state As Object)
        If (Not (Me.UpdateMapAddtionalsPointCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent UpdateMapAddtionalsPointCompleted(Me, New UpdateMapAddtionalsPointCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without user state; it passes Nothing through as userState.
    ''' </summary>
    Public Overloads Sub UpdateMapAddtionalsPointAsync(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean)
        Me.UpdateMapAddtionalsPointAsync(csn, mmlStr, isTidLogin, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based UpdateMapAddtionalsPoint. It caches its delegates on first use, and the result
    ''' appears only in UpdateMapAddtionalsPointCompleted.
    ''' </summary>
    Public Overloads Sub UpdateMapAddtionalsPointAsync(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean, ByVal userState As Object)
        If (Me.onBeginUpdateMapAddtionalsPointDelegate Is Nothing) Then
            Me.onBeginUpdateMapAddtionalsPointDelegate = AddressOf Me.OnBeginUpdateMapAddtionalsPoint
        End If
        If (Me.onEndUpdateMapAddtionalsPointDelegate Is Nothing) Then
            Me.onEndUpdateMapAddtionalsPointDelegate = AddressOf Me.OnEndUpdateMapAddtionalsPoint
        End If
        If (Me.onUpdateMapAddtionalsPointCompletedDelegate Is Nothing) Then
            Me.onUpdateMapAddtionalsPointCompletedDelegate = AddressOf Me.OnUpdateMapAddtionalsPointCompleted
        End If
        ' Packs {csn, mmlStr, isTidLogin} in the order OnBeginUpdateMapAddtionalsPoint unpacks
        ' them.
        Me.InvokeAsync(Me.onBeginUpdateMapAddtionalsPointDelegate, New Object() {csn, mmlStr, isTidLogin}, Me.onEndUpdateMapAddtionalsPointDelegate, Me.onUpdateMapAddtionalsPointCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level UpdateMapAddtionalsLine, forwarded unchanged to Channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateMapAddtionalsLine(ByVal request As VoiceBoxService.MainService.UpdateMapAddtionalsLineRequest) As VoiceBoxService.MainService.UpdateMapAddtionalsLineResponse Implements VoiceBoxService.MainService.MainServiceSoap.UpdateMapAddtionalsLine
        Return MyBase.Channel.UpdateMapAddtionalsLine(request)
    End Function
    
    ''' <summary>
    ''' Flattened synchronous form. It differs from the point operation in carrying mmlZipStr
    ''' instead of mmlStr, and returns UpdateMapAddtionalsLineResult.
    ''' </summary>
    Public Function UpdateMapAddtionalsLine(ByVal csn As Integer, ByVal mmlZipStr As String, ByVal isTidLogin As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.UpdateMapAddtionalsLineRequest = New VoiceBoxService.MainService.UpdateMapAddtionalsLineRequest()
        inValue.Body = New VoiceBoxService.MainService.UpdateMapAddtionalsLineRequestBody()
        inValue.Body.csn = csn
        ' The string is placed on the Body's mmlZipStr field; this operation's request has no
        ' mmlStr field.
        inValue.Body.mmlZipStr = mmlZipStr
        inValue.Body.isTidLogin = isTidLogin
        Dim retVal As VoiceBoxService.MainService.UpdateMapAddtionalsLineResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).UpdateMapAddtionalsLine(inValue)
        Return retVal.Body.UpdateMapAddtionalsLineResult
    End Function
    
    ''' <summary>
    ''' Message-level Begin for UpdateMapAddtionalsLine, handing the request, callback and state to
    ''' the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUpdateMapAddtionalsLine(ByVal request As VoiceBoxService.MainService.UpdateMapAddtionalsLineRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginUpdateMapAddtionalsLine
        Return MyBase.Channel.BeginUpdateMapAddtionalsLine(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flattened Begin form used by OnBeginUpdateMapAddtionalsLine. It builds the same three-field
    ''' Body as the synchronous overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUpdateMapAddtionalsLine(ByVal csn As Integer, ByVal mmlZipStr As String, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.UpdateMapAddtionalsLineRequest = New VoiceBoxService.MainService.UpdateMapAddtionalsLineRequest()
        inValue.Body = New VoiceBoxService.MainService.UpdateMapAddtionalsLineRequestBody()
        inValue.Body.csn = csn
        inValue.Body.mmlZipStr = mmlZipStr
        inValue.Body.isTidLogin = isTidLogin
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginUpdateMapAddtionalsLine(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed interface End member that returns the full UpdateMapAddtionalsLine response
    ''' message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndUpdateMapAddtionalsLine(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateMapAddtionalsLineResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndUpdateMapAddtionalsLine
        Return MyBase.Channel.EndUpdateMapAddtionalsLine(result)
    End Function
    
    ''' <summary>
    ''' Returns only UpdateMapAddtionalsLineResult from the response, for calls started by either
    ''' Begin overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndUpdateMapAddtionalsLine(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.UpdateMapAddtionalsLineResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndUpdateMapAddtionalsLine(result)
        Return retVal.Body.UpdateMapAddtionalsLineResult
    End Function
    
    ''' <summary>
    ''' Begin adapter reading csn, mmlZipStr and isTidLogin from indexes 0, 1 and 2, mirroring the
    ''' array built in UpdateMapAddtionalsLineAsync.
    ''' </summary>
    Private Function OnBeginUpdateMapAddtionalsLine(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim mmlZipStr As String = CType(inValues(1),String)
        Dim isTidLogin As Boolean = CType(inValues(2),Boolean)
        Return Me.BeginUpdateMapAddtionalsLine(csn, mmlZipStr, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End adapter that returns the line-update result as a one-element array.
    ''' </summary>
    Private Function OnEndUpdateMapAddtionalsLine(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndUpdateMapAddtionalsLine(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises UpdateMapAddtionalsLineCompleted with the results, error, cancellation flag and
    ''' userState that ClientBase collected, and only when a handler is attached.
    ''' </summary>
    Private Sub OnUpdateMapAddtionalsLineCompleted(ByVal state As Object)
        If (Not (Me.UpdateMapAddtionalsLineCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent UpdateMapAddtionalsLineCompleted(Me, New UpdateMapAddtionalsLineCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without user state for the line update.
    ''' </summary>
    Public Overloads Sub UpdateMapAddtionalsLineAsync(ByVal csn As Integer, ByVal mmlZipStr As String, ByVal isTidLogin As Boolean)
        Me.UpdateMapAddtionalsLineAsync(csn, mmlZipStr, isTidLogin, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based UpdateMapAddtionalsLine. It creates its three delegates once per client instance
    ''' and reuses them on later calls.
    ''' </summary>
    Public Overloads Sub UpdateMapAddtionalsLineAsync(ByVal csn As Integer, ByVal mmlZipStr As String, ByVal isTidLogin As Boolean, ByVal userState As Object)
        If (Me.onBeginUpdateMapAddtionalsLineDelegate Is Nothing) Then
            Me.onBeginUpdateMapAddtionalsLineDelegate = AddressOf Me.OnBeginUpdateMapAddtionalsLine
        End If
        If (Me.onEndUpdateMapAddtionalsLineDelegate Is Nothing) Then
            Me.onEndUpdateMapAddtionalsLineDelegate = AddressOf Me.OnEndUpdateMapAddtionalsLine
        End If
        If (Me.onUpdateMapAddtionalsLineCompletedDelegate Is Nothing) Then
            Me.onUpdateMapAddtionalsLineCompletedDelegate = AddressOf Me.OnUpdateMapAddtionalsLineCompleted
        End If
        ' The array order {csn, mmlZipStr, isTidLogin} is what OnBeginUpdateMapAddtionalsLine
        ' expects. InvokeAsync then runs the begin, end and completed delegates in that order.
        Me.InvokeAsync(Me.onBeginUpdateMapAddtionalsLineDelegate, New Object() {csn, mmlZipStr, isTidLogin}, Me.onEndUpdateMapAddtionalsLineDelegate, Me.onUpdateMapAddtionalsLineCompletedDelegate, userState)
    End Sub
    
End Class

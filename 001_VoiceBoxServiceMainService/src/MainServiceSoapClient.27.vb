
' Wraps a WCF channel for the MainServiceSoap contract so callers can run the Infopoint and TEnums
' operations with plain strings and integers instead of message objects. Each operation appears in
' up to three shapes: a blocking call, a Begin/End pair following the IAsyncResult pattern, and an
' event-based XAsync method with a matching XCompleted event. The message-typed methods bound to
' the interface by Implements forward straight to MyBase.Channel. The argument overloads build a
' request whose Body holds the arguments, call through the interface, and unwrap the single string
' result from the response Body. The event path hands XAsync to ClientBase.InvokeAsync, which runs
' the OnBegin and OnEnd adapters and then posts OnXCompleted, so adapters and XAsync methods must
' agree on argument order and result shape.
Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Explicit implementation of the contract's BeginInfopointDelete under another name: it hands
    ''' the ready-built request message to the channel unchanged and returns without waiting. The
    ''' Advanced attribute hides it from default editor member lists, steering callers toward the
    ''' string overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_BeginInfopointDelete(ByVal request As VoiceBoxService.MainService.InfopointDeleteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginInfopointDelete
        Return MyBase.Channel.BeginInfopointDelete(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds an InfopointDeleteRequest whose Body carries only infoPointJson, then starts the call
    ''' through the interface. The string is passed through as is, with no check for Nothing or JSON
    ''' shape, and the returned IAsyncResult must later be passed to EndInfopointDelete to get the
    ''' reply.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginInfopointDelete(ByVal infoPointJson As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.InfopointDeleteRequest = New VoiceBoxService.MainService.InfopointDeleteRequest()
        inValue.Body = New VoiceBoxService.MainService.InfopointDeleteRequestBody()
        inValue.Body.infoPointJson = infoPointJson
        ' The cast dispatches through the contract interface, which lands on the Implements method
        ' above and then the channel, so this call keeps working even though that method has a
        ' different name on the class.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginInfopointDelete(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the pending call on the channel and returns the whole response message; under the
    ''' IAsyncResult pattern, exceptions from the remote operation are rethrown when End is called.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndInfopointDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.InfopointDeleteResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndInfopointDelete
        Return MyBase.Channel.EndInfopointDelete(result)
    End Function
    
    ''' <summary>
    ''' Finishes a call started by either BeginInfopointDelete overload; result must be the
    ''' IAsyncResult that Begin returned.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndInfopointDelete(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.InfopointDeleteResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndInfopointDelete(result)
        ' The response must carry a Body, since it is read without a check; its
        ' InfopointDeleteResult string, which may itself be Nothing, is returned unchanged.
        Return retVal.Body.InfopointDeleteResult
    End Function
    
    ''' <summary>
    ''' Adapter with the begin-delegate shape that ClientBase.InvokeAsync expects: it receives the
    ''' argument array InfopointDeleteAsync built and reads slot 0 back as the JSON string, so the
    ''' slot order here must match the array built there.
    ''' </summary>
    Private Function OnBeginInfopointDelete(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim infoPointJson As String = CType(inValues(0),String)
        Return Me.BeginInfopointDelete(infoPointJson, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End adapter for InvokeAsync: it finishes the call and wraps the one string result in a
    ''' one-element array, which becomes Results on the completion args; a reply "ok" would arrive
    ''' as Results(0) = "ok".
    ''' </summary>
    Private Function OnEndInfopointDelete(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndInfopointDelete(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback that InvokeAsync posts once the end adapter has run or failed; it runs
    ''' through the synchronization context captured when the call started, so handlers on a UI
    ''' thread run on that thread.
    ''' </summary>
    Private Sub OnInfopointDeleteCompleted(ByVal state As Object)
        ' Tests the event's backing field so that, with no subscriber, the args are never built
        ' and the outcome, including any error, is dropped.
        If (Not (Me.InfopointDeleteCompletedEvent) Is Nothing) Then
            ' state is the InvokeAsyncCompletedEventArgs that ClientBase passes to this callback;
            ' its Results is the array from OnEndInfopointDelete, and its Error holds any
            ' exception from the begin or end step.
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Re-raises the outcome under this operation's own event args type, passing Results,
            ' Error, Cancelled and the caller's UserState through unchanged.
            RaiseEvent InfopointDeleteCompleted(Me, New VoiceBoxService.MainService.InfopointDeleteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the event-based delete with no user state, so handlers see UserState as Nothing and
    ''' cannot tell concurrent calls apart by it.
    ''' </summary>
    Public Overloads Sub InfopointDeleteAsync(ByVal infoPointJson As String)
        Me.InfopointDeleteAsync(infoPointJson, Nothing)
    End Sub
    
    Public Overloads Sub InfopointDeleteAsync(ByVal infoPointJson As String, ByVal userState As Object)
        ' The three delegates are created on the first event-based call and kept in fields, so
        ' later calls reuse the same instances instead of allocating new ones.
        If (Me.onBeginInfopointDeleteDelegate Is Nothing) Then
            Me.onBeginInfopointDeleteDelegate = AddressOf Me.OnBeginInfopointDelete
        End If
        If (Me.onEndInfopointDeleteDelegate Is Nothing) Then
            Me.onEndInfopointDeleteDelegate = AddressOf Me.OnEndInfopointDelete
        End If
        If (Me.onInfopointDeleteCompletedDelegate Is Nothing) Then
            Me.onInfopointDeleteCompletedDelegate = AddressOf Me.OnInfopointDeleteCompleted
        End If
        ' InvokeAsync returns at once; the argument array's slot order is what
        ' OnBeginInfopointDelete reads back, and the outcome arrives only through the
        ' InfopointDeleteCompleted event.
        MyBase.InvokeAsync(Me.onBeginInfopointDeleteDelegate, New Object() {infoPointJson}, Me.onEndInfopointDeleteDelegate, Me.onInfopointDeleteCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface implementation for the blocking query; it forwards the request message to the
    ''' channel and waits for its response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_InfopointQueryByBianHao(ByVal request As VoiceBoxService.MainService.InfopointQueryByBianHaoRequest) As VoiceBoxService.MainService.InfopointQueryByBianHaoResponse Implements VoiceBoxService.MainService.MainServiceSoap.InfopointQueryByBianHao
        Return MyBase.Channel.InfopointQueryByBianHao(request)
    End Function
    
    ''' <summary>
    ''' Blocking convenience call: it wraps bianHao in a request Body, runs the interface method
    ''' above, and returns the result string from the response Body, which must be present. The
    ''' calling thread is held until the service replies or the call fails.
    ''' </summary>
    Public Function InfopointQueryByBianHao(ByVal bianHao As String) As String
        Dim inValue As VoiceBoxService.MainService.InfopointQueryByBianHaoRequest = New VoiceBoxService.MainService.InfopointQueryByBianHaoRequest()
        inValue.Body = New VoiceBoxService.MainService.InfopointQueryByBianHaoRequestBody()
        inValue.Body.bianHao = bianHao
        Dim retVal As VoiceBoxService.MainService.InfopointQueryByBianHaoResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).InfopointQueryByBianHao(inValue)
        Return retVal.Body.InfopointQueryByBianHaoResult
    End Function
    
    ''' <summary>
    ''' Non-blocking counterpart of the interface method above, handing the request message to the
    ''' channel's Begin call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_BeginInfopointQueryByBianHao(ByVal request As VoiceBoxService.MainService.InfopointQueryByBianHaoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginInfopointQueryByBianHao
        Return MyBase.Channel.BeginInfopointQueryByBianHao(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the same request as the blocking InfopointQueryByBianHao but starts it
    ''' asynchronously; pair it with EndInfopointQueryByBianHao on the returned IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginInfopointQueryByBianHao(ByVal bianHao As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.InfopointQueryByBianHaoRequest = New VoiceBoxService.MainService.InfopointQueryByBianHaoRequest()
        inValue.Body = New VoiceBoxService.MainService.InfopointQueryByBianHaoRequestBody()
        inValue.Body.bianHao = bianHao
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginInfopointQueryByBianHao(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the whole response message for a call started by either Begin overload; errors from
    ''' the remote call are thrown here rather than at Begin.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndInfopointQueryByBianHao(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.InfopointQueryByBianHaoResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndInfopointQueryByBianHao
        Return MyBase.Channel.EndInfopointQueryByBianHao(result)
    End Function
    
    ''' <summary>
    ''' Unwraps InfopointQueryByBianHaoResult from the response Body, giving the same string the
    ''' blocking call would return.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndInfopointQueryByBianHao(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.InfopointQueryByBianHaoResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndInfopointQueryByBianHao(result)
        Return retVal.Body.InfopointQueryByBianHaoResult
    End Function
    
    ''' <summary>
    ''' Begin adapter for InvokeAsync: slot 0 of the argument array, as built by
    ''' InfopointQueryByBianHaoAsync, is read back as bianHao.
    ''' </summary>
    Private Function OnBeginInfopointQueryByBianHao(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim bianHao As String = CType(inValues(0),String)
        Return Me.BeginInfopointQueryByBianHao(bianHao, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End adapter: it puts the query result string alone in a one-element array, so the completion
    ''' args expose it as Results(0).
    ''' </summary>
    Private Function OnEndInfopointQueryByBianHao(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndInfopointQueryByBianHao(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Posted completion callback; it only builds and raises the typed args when
    ''' InfopointQueryByBianHaoCompleted has a subscriber.
    ''' </summary>
    Private Sub OnInfopointQueryByBianHaoCompleted(ByVal state As Object)
        If (Not (Me.InfopointQueryByBianHaoCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent InfopointQueryByBianHaoCompleted(Me, New VoiceBoxService.MainService.InfopointQueryByBianHaoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload with no user state; it forwards Nothing, so UserState in the completed args is
    ''' empty.
    ''' </summary>
    Public Overloads Sub InfopointQueryByBianHaoAsync(ByVal bianHao As String)
        Me.InfopointQueryByBianHaoAsync(bianHao, Nothing)
    End Sub
    
    Public Overloads Sub InfopointQueryByBianHaoAsync(ByVal bianHao As String, ByVal userState As Object)
        ' Lazily creates and caches the begin, end and completion delegates; each check is
        ' independent, so any field still Nothing is filled on demand.
        If (Me.onBeginInfopointQueryByBianHaoDelegate Is Nothing) Then
            Me.onBeginInfopointQueryByBianHaoDelegate = AddressOf Me.OnBeginInfopointQueryByBianHao
        End If
        If (Me.onEndInfopointQueryByBianHaoDelegate Is Nothing) Then
            Me.onEndInfopointQueryByBianHaoDelegate = AddressOf Me.OnEndInfopointQueryByBianHao
        End If
        If (Me.onInfopointQueryByBianHaoCompletedDelegate Is Nothing) Then
            Me.onInfopointQueryByBianHaoCompletedDelegate = AddressOf Me.OnInfopointQueryByBianHaoCompleted
        End If
        ' Starts the request without blocking; the one-element argument array must stay in step
        ' with OnBeginInfopointQueryByBianHao.
        MyBase.InvokeAsync(Me.onBeginInfopointQueryByBianHaoDelegate, New Object() {bianHao}, Me.onEndInfopointQueryByBianHaoDelegate, Me.onInfopointQueryByBianHaoCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Implements the contract's TEnumsQuery under the same name, so the class has two TEnumsQuery
    ''' overloads told apart only by parameter list; this one takes and returns whole messages and
    ''' goes straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TEnumsQuery(ByVal request As VoiceBoxService.MainService.TEnumsQueryRequest) As VoiceBoxService.MainService.TEnumsQueryResponse Implements VoiceBoxService.MainService.MainServiceSoap.TEnumsQuery
        Return MyBase.Channel.TEnumsQuery(request)
    End Function
    
    ''' <summary>
    ''' Blocking query by an integer enumType and a tag string: both go into one request Body, and
    ''' the reply's TEnumsQueryResult string is returned. The cast sends the call through the
    ''' contract interface, which resolves to the message-typed overload above.
    ''' </summary>
    Public Function TEnumsQuery(ByVal enumType As Integer, ByVal tag As String) As String
        Dim inValue As VoiceBoxService.MainService.TEnumsQueryRequest = New VoiceBoxService.MainService.TEnumsQueryRequest()
        inValue.Body = New VoiceBoxService.MainService.TEnumsQueryRequestBody()
        inValue.Body.enumType = enumType
        inValue.Body.tag = tag
        Dim retVal As VoiceBoxService.MainService.TEnumsQueryResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TEnumsQuery(inValue)
        Return retVal.Body.TEnumsQueryResult
    End Function
    
    ''' <summary>
    ''' BeginTEnumsQuery likewise exists in a message-typed form, this one bound to the interface,
    ''' and an argument form below, separated by their parameter lists.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTEnumsQuery(ByVal request As VoiceBoxService.MainService.TEnumsQueryRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTEnumsQuery
        Return MyBase.Channel.BeginTEnumsQuery(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packs enumType and tag into a request Body and starts the call, with no range check on
    ''' enumType; for enumType 3 and tag "a", the body carries enumType = 3 and tag = "a".
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTEnumsQuery(ByVal enumType As Integer, ByVal tag As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TEnumsQueryRequest = New VoiceBoxService.MainService.TEnumsQueryRequest()
        inValue.Body = New VoiceBoxService.MainService.TEnumsQueryRequestBody()
        inValue.Body.enumType = enumType
        inValue.Body.tag = tag
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTEnumsQuery(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Message-level end of the query, returning the full response from the channel; exceptions
    ''' from the remote operation appear here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndTEnumsQuery(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TEnumsQueryResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTEnumsQuery
        Return MyBase.Channel.EndTEnumsQuery(result)
    End Function
    
    ''' <summary>
    ''' Completes a call from either BeginTEnumsQuery overload and returns only the result string
    ''' from the response Body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTEnumsQuery(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TEnumsQueryResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTEnumsQuery(result)
        Return retVal.Body.TEnumsQueryResult
    End Function
    
    ''' <summary>
    ''' Begin adapter for InvokeAsync that reads two slots in the order TEnumsQueryAsync stores
    ''' them: slot 0 as enumType and slot 1 as tag. For example, TEnumsQueryAsync(3, "a") builds {3,
    ''' "a"}, which comes back here as enumType = 3 and tag = "a".
    ''' </summary>
    Private Function OnBeginTEnumsQuery(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Integer travels boxed in the Object array, and CType unboxes it here.
        Dim enumType As Integer = CType(inValues(0),Integer)
        Dim tag As String = CType(inValues(1),String)
        Return Me.BeginTEnumsQuery(enumType, tag, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End adapter that wraps the single string result, so the completion args expose it as
    ''' Results(0).
    ''' </summary>
    Private Function OnEndTEnumsQuery(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTEnumsQuery(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback for TEnumsQueryAsync; with no subscriber to TEnumsQueryCompleted, the
    ''' outcome is discarded.
    ''' </summary>
    Private Sub OnTEnumsQueryCompleted(ByVal state As Object)
        If (Not (Me.TEnumsQueryCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TEnumsQueryCompleted(Me, New VoiceBoxService.MainService.TEnumsQueryCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Two-argument overload that passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub TEnumsQueryAsync(ByVal enumType As Integer, ByVal tag As String)
        Me.TEnumsQueryAsync(enumType, tag, Nothing)
    End Sub
    
    ''' <summary>
    ''' Builds the delegates on first use, then hands InvokeAsync the two-slot array {enumType,
    ''' tag}; OnBeginTEnumsQuery relies on that order.
    ''' </summary>
    Public Overloads Sub TEnumsQueryAsync(ByVal enumType As Integer, ByVal tag As String, ByVal userState As Object)
        If (Me.onBeginTEnumsQueryDelegate Is Nothing) Then
            Me.onBeginTEnumsQueryDelegate = AddressOf Me.OnBeginTEnumsQuery
        End If
        If (Me.onEndTEnumsQueryDelegate Is Nothing) Then
            Me.onEndTEnumsQueryDelegate = AddressOf Me.OnEndTEnumsQuery
        End If
        If (Me.onTEnumsQueryCompletedDelegate Is Nothing) Then
            Me.onTEnumsQueryCompletedDelegate = AddressOf Me.OnTEnumsQueryCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginTEnumsQueryDelegate, New Object() {enumType, tag}, Me.onEndTEnumsQueryDelegate, Me.onTEnumsQueryCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level TEnumsAdd: it forwards the request to the channel and blocks for the response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_TEnumsAdd(ByVal request As VoiceBoxService.MainService.TEnumsAddRequest) As VoiceBoxService.MainService.TEnumsAddResponse Implements VoiceBoxService.MainService.MainServiceSoap.TEnumsAdd
        Return MyBase.Channel.TEnumsAdd(request)
    End Function
    
    ''' <summary>
    ''' Sends the serialized tEnumsJson string as the request Body and returns the service's reply
    ''' string; the JSON is not parsed or checked on this side.
    ''' </summary>
    Public Function TEnumsAdd(ByVal tEnumsJson As String) As String
        Dim inValue As VoiceBoxService.MainService.TEnumsAddRequest = New VoiceBoxService.MainService.TEnumsAddRequest()
        inValue.Body = New VoiceBoxService.MainService.TEnumsAddRequestBody()
        inValue.Body.tEnumsJson = tEnumsJson
        Dim retVal As VoiceBoxService.MainService.TEnumsAddResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TEnumsAdd(inValue)
        Return retVal.Body.TEnumsAddResult
    End Function
    
    ''' <summary>
    ''' Starts the message-level add on the channel without waiting for the reply.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_BeginTEnumsAdd(ByVal request As VoiceBoxService.MainService.TEnumsAddRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTEnumsAdd
        Return MyBase.Channel.BeginTEnumsAdd(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of TEnumsAdd taking the JSON string; the IAsyncResult it returns is what
    ''' EndTEnumsAdd needs.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTEnumsAdd(ByVal tEnumsJson As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TEnumsAddRequest = New VoiceBoxService.MainService.TEnumsAddRequest()
        inValue.Body = New VoiceBoxService.MainService.TEnumsAddRequestBody()
        inValue.Body.tEnumsJson = tEnumsJson
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTEnumsAdd(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndTEnumsAdd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TEnumsAddResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTEnumsAdd
        Return MyBase.Channel.EndTEnumsAdd(result)
    End Function
    
    ''' <summary>
    ''' Finishes an add begun with either Begin overload and returns the TEnumsAddResult string from
    ''' the response Body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTEnumsAdd(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TEnumsAddResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTEnumsAdd(result)
        Return retVal.Body.TEnumsAddResult
    End Function
    
    ''' <summary>
    ''' Begin adapter for InvokeAsync; the JSON string sits in slot 0, where TEnumsAddAsync stores
    ''' it.
    ''' </summary>
    Private Function OnBeginTEnumsAdd(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim tEnumsJson As String = CType(inValues(0),String)
        Return Me.BeginTEnumsAdd(tEnumsJson, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End adapter: the one-element array means Results(0) holds the add result string.
    ''' </summary>
    Private Function OnEndTEnumsAdd(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTEnumsAdd(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Posted back through the captured synchronization context; it raises TEnumsAddCompleted only
    ''' when a handler is attached.
    ''' </summary>
    Private Sub OnTEnumsAddCompleted(ByVal state As Object)
        If (Not (Me.TEnumsAddCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TEnumsAddCompleted(Me, New VoiceBoxService.MainService.TEnumsAddCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the add with a Nothing user state.
    ''' </summary>
    Public Overloads Sub TEnumsAddAsync(ByVal tEnumsJson As String)
        Me.TEnumsAddAsync(tEnumsJson, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the three delegates on first use and queues the add through InvokeAsync; the call
    ''' returns before the service answers.
    ''' </summary>
    Public Overloads Sub TEnumsAddAsync(ByVal tEnumsJson As String, ByVal userState As Object)
        If (Me.onBeginTEnumsAddDelegate Is Nothing) Then
            Me.onBeginTEnumsAddDelegate = AddressOf Me.OnBeginTEnumsAdd
        End If
        If (Me.onEndTEnumsAddDelegate Is Nothing) Then
            Me.onEndTEnumsAddDelegate = AddressOf Me.OnEndTEnumsAdd
        End If
        If (Me.onTEnumsAddCompletedDelegate Is Nothing) Then
            Me.onTEnumsAddCompletedDelegate = AddressOf Me.OnTEnumsAddCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginTEnumsAddDelegate, New Object() {tEnumsJson}, Me.onEndTEnumsAddDelegate, Me.onTEnumsAddCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level TEnumsModify bound to the contract interface; it forwards the request to the
    ''' channel and blocks.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_TEnumsModify(ByVal request As VoiceBoxService.MainService.TEnumsModifyRequest) As VoiceBoxService.MainService.TEnumsModifyResponse Implements VoiceBoxService.MainService.MainServiceSoap.TEnumsModify
        Return MyBase.Channel.TEnumsModify(request)
    End Function
    
    ''' <summary>
    ''' Wraps tEnumsJson in a modify request Body and returns TEnumsModifyResult from the reply; it
    ''' follows the same steps as TEnumsAdd and differs only in the operation called.
    ''' </summary>
    Public Function TEnumsModify(ByVal tEnumsJson As String) As String
        Dim inValue As VoiceBoxService.MainService.TEnumsModifyRequest = New VoiceBoxService.MainService.TEnumsModifyRequest()
        inValue.Body = New VoiceBoxService.MainService.TEnumsModifyRequestBody()
        inValue.Body.tEnumsJson = tEnumsJson
        Dim retVal As VoiceBoxService.MainService.TEnumsModifyResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TEnumsModify(inValue)
        Return retVal.Body.TEnumsModifyResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_BeginTEnumsModify(ByVal request As VoiceBoxService.MainService.TEnumsModifyRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTEnumsModify
        Return MyBase.Channel.BeginTEnumsModify(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts the modify with the JSON string; the returned IAsyncResult must be passed to
    ''' EndTEnumsModify.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTEnumsModify(ByVal tEnumsJson As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TEnumsModifyRequest = New VoiceBoxService.MainService.TEnumsModifyRequest()
        inValue.Body = New VoiceBoxService.MainService.TEnumsModifyRequestBody()
        inValue.Body.tEnumsJson = tEnumsJson
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTEnumsModify(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndTEnumsModify(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TEnumsModifyResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTEnumsModify
        Return MyBase.Channel.EndTEnumsModify(result)
    End Function
    
    ''' <summary>
    ''' Unwraps the modify result string for a call from either BeginTEnumsModify overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTEnumsModify(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TEnumsModifyResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTEnumsModify(result)
        Return retVal.Body.TEnumsModifyResult
    End Function
    
    ''' <summary>
    ''' Begin adapter: it reads the JSON string from slot 0 of the array TEnumsModifyAsync builds.
    ''' </summary>
    Private Function OnBeginTEnumsModify(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim tEnumsJson As String = CType(inValues(0),String)
        Return Me.BeginTEnumsModify(tEnumsJson, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End adapter: it wraps the modify result as the single entry of Results.
    ''' </summary>
    Private Function OnEndTEnumsModify(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTEnumsModify(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises TEnumsModifyCompleted on the captured context when subscribed; Error carries any
    ''' exception from the begin or end step instead of it being thrown to the caller.
    ''' </summary>
    Private Sub OnTEnumsModifyCompleted(ByVal state As Object)
        If (Not (Me.TEnumsModifyCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TEnumsModifyCompleted(Me, New VoiceBoxService.MainService.TEnumsModifyCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as userState to the full overload.
    ''' </summary>
    Public Overloads Sub TEnumsModifyAsync(ByVal tEnumsJson As String)
        Me.TEnumsModifyAsync(tEnumsJson, Nothing)
    End Sub
    
    ''' <summary>
    ''' On first use it fills the cached delegates, then starts the modify without blocking; the
    ''' result comes only through TEnumsModifyCompleted.
    ''' </summary>
    Public Overloads Sub TEnumsModifyAsync(ByVal tEnumsJson As String, ByVal userState As Object)
        If (Me.onBeginTEnumsModifyDelegate Is Nothing) Then
            Me.onBeginTEnumsModifyDelegate = AddressOf Me.OnBeginTEnumsModify
        End If
        If (Me.onEndTEnumsModifyDelegate Is Nothing) Then
            Me.onEndTEnumsModifyDelegate = AddressOf Me.OnEndTEnumsModify
        End If
        If (Me.onTEnumsModifyCompletedDelegate Is Nothing) Then
            Me.onTEnumsModifyCompletedDelegate = AddressOf Me.OnTEnumsModifyCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginTEnumsModifyDelegate, New Object() {tEnumsJson}, Me.onEndTEnumsModifyDelegate, Me.onTEnumsModifyCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level TEnumsDelete; it forwards the request to the channel and waits for the reply.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_TEnumsDelete(ByVal request As VoiceBoxService.MainService.TEnumsDeleteRequest) As VoiceBoxService.MainService.TEnumsDeleteResponse Implements VoiceBoxService.MainService.MainServiceSoap.TEnumsDelete
        Return MyBase.Channel.TEnumsDelete(request)
    End Function
    
    ''' <summary>
    ''' Sends the whole tEnumsJson string as the single field of the delete request Body and returns
    ''' TEnumsDeleteResult from the response Body.
    ''' </summary>
    Public Function TEnumsDelete(ByVal tEnumsJson As String) As String
        Dim inValue As VoiceBoxService.MainService.TEnumsDeleteRequest = New VoiceBoxService.MainService.TEnumsDeleteRequest()
        inValue.Body = New VoiceBoxService.MainService.TEnumsDeleteRequestBody()
        inValue.Body.tEnumsJson = tEnumsJson
        Dim retVal As VoiceBoxService.MainService.TEnumsDeleteResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TEnumsDelete(inValue)
        Return retVal.Body.TEnumsDeleteResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_BeginTEnumsDelete(ByVal request As VoiceBoxService.MainService.TEnumsDeleteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTEnumsDelete
        Return MyBase.Channel.BeginTEnumsDelete(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts the delete asynchronously with the JSON string; finish it with EndTEnumsDelete on the
    ''' returned IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTEnumsDelete(ByVal tEnumsJson As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TEnumsDeleteRequest = New VoiceBoxService.MainService.TEnumsDeleteRequest()
        inValue.Body = New VoiceBoxService.MainService.TEnumsDeleteRequestBody()
        inValue.Body.tEnumsJson = tEnumsJson
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTEnumsDelete(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndTEnumsDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TEnumsDeleteResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTEnumsDelete
        Return MyBase.Channel.EndTEnumsDelete(result)
    End Function
    
    ''' <summary>
    ''' Returns the delete result string from the response Body of a call begun by either Begin
    ''' overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTEnumsDelete(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TEnumsDeleteResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTEnumsDelete(result)
        Return retVal.Body.TEnumsDeleteResult
    End Function
    
    ''' <summary>
    ''' Begin adapter for the InvokeAsync path; it reads the JSON string from slot 0 of its argument
    ''' array.
    ''' </summary>
    Private Function OnBeginTEnumsDelete(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim tEnumsJson As String = CType(inValues(0),String)
        Return Me.BeginTEnumsDelete(tEnumsJson, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End adapter that wraps the delete result as Results(0) of the completion args.
    ''' </summary>
    Private Function OnEndTEnumsDelete(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTEnumsDelete(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback for the delete; it builds TEnumsDeleteCompletedEventArgs and raises
    ''' TEnumsDeleteCompleted only when something is subscribed.
    ''' </summary>
    Private Sub OnTEnumsDeleteCompleted(ByVal state As Object)
        If (Not (Me.TEnumsDeleteCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TEnumsDeleteCompleted(Me, New VoiceBoxService.MainService.TEnumsDeleteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the event-based delete with no user state by calling the overload that takes
    ''' userState with Nothing.
    ''' </summary>
    Public Overloads Sub TEnumsDeleteAsync(ByVal tEnumsJson As String)
        Me.TEnumsDeleteAsync(tEnumsJson, Nothing)
    End Sub
    
End Class

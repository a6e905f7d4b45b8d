
' Exposes a remote SOAP service's operations to callers in up to three styles: a blocking call, a
' Begin/End pair built on IAsyncResult, and an event-based Async method with a matching Completed
' event. Every path ends at MyBase.Channel, the WCF channel held by ClientBase. The parameter-list
' overloads wrap their arguments into a request object with a Body, send it through the
' interface-typed members, and unwrap the single result from the response Body. The event-based
' path runs through ClientBase.InvokeAsync, which calls three private helpers in turn: an OnBegin
' helper that unpacks a boxed argument array, an OnEnd helper that boxes the result, and an
' OnCompleted helper that raises the public event. The three helper delegates per operation are
' cached in instance fields after the first Async call, and each Async method must build its
' argument array in the index order its OnBegin helper reads.
Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Explicit implementation of the interface's End member under a prefixed name, which leaves
    ''' the public name EndGetSharePointListByImei for the String-returning overload below. It hands
    ''' the IAsyncResult straight to the channel, which completes the call and returns the wrapped
    ''' response message. A fault or communication error from the call surfaces here rather than at
    ''' Begin time.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetSharePointListByImei(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetSharePointListByImeiResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetSharePointListByImei
        Return MyBase.Channel.EndGetSharePointListByImei(result)
    End Function
    
    ''' <summary>
    ''' Unwraps the String result for callers that started the call with a Begin overload. The
    ''' result argument must be the IAsyncResult returned by that Begin call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetSharePointListByImei(ByVal result As System.IAsyncResult) As String
        ' The cast is required. Inside this class the name EndGetSharePointListByImei resolves
        ' only to this String-returning method, because the interface member is implemented under
        ' a prefixed name, so calling it on Me would recurse into itself. Through the interface,
        ' the call reaches the channel-forwarding implementation above.
        Dim retVal As VoiceBoxService.MainService.GetSharePointListByImeiResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetSharePointListByImei(result)
        Return retVal.Body.GetSharePointListByImeiResult
    End Function
    
    ''' <summary>
    ''' Begin delegate that GetSharePointListByImeiAsync hands to ClientBase.InvokeAsync. inValues
    ''' is the array that method built, and callback and asyncState are supplied by InvokeAsync and
    ''' passed on to BeginGetSharePointListByImei unchanged.
    ''' </summary>
    Private Function OnBeginGetSharePointListByImei(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Only index 0 is read, because the array built by GetSharePointListByImeiAsync holds just
        ' the imei.
        Dim imei As String = CType(inValues(0),String)
        Return Me.BeginGetSharePointListByImei(imei, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End delegate for InvokeAsync. It finishes the call through the String-returning End overload
    ''' and packs the single result into a one-element array, which InvokeAsync later exposes as
    ''' Results on the completed arguments.
    ''' </summary>
    Private Function OnEndGetSharePointListByImei(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetSharePointListByImei(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion delegate that ClientBase invokes once the asynchronous call has finished. state
    ''' is the InvokeAsyncCompletedEventArgs built by InvokeAsync, carrying the results array from
    ''' OnEndGetSharePointListByImei, any error, the cancelled flag and the caller's userState.
    ''' </summary>
    Private Sub OnGetSharePointListByImeiCompleted(ByVal state As Object)
        ' GetSharePointListByImeiCompletedEvent is the hidden backing field that Visual Basic
        ' creates for the GetSharePointListByImeiCompleted event. Testing it skips the cast and
        ' the allocation of new arguments when no handler is attached; in that case the outcome,
        ' including any error, is dropped.
        If (Not (Me.GetSharePointListByImeiCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' The generic arguments are copied into the operation-specific args type so handlers
            ' receive typed event arguments. On success, e.Results holds the one String at index
            ' 0.
            RaiseEvent GetSharePointListByImeiCompleted(Me, New VoiceBoxService.MainService.GetSharePointListByImeiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Convenience overload with no userState, so completed handlers see UserState as Nothing.
    ''' </summary>
    Public Overloads Sub GetSharePointListByImeiAsync(ByVal imei As String)
        Me.GetSharePointListByImeiAsync(imei, Nothing)
    End Sub
    
    ''' <summary>
    ''' Each of the three delegates is created on first use and stored in an instance field, so
    ''' later calls on the same client reuse it instead of allocating a new one. The imei is boxed
    ''' into a one-element array at the position OnBeginGetSharePointListByImei reads, and userState
    ''' travels through InvokeAsync unchanged to the Completed event's UserState.
    ''' </summary>
    Public Overloads Sub GetSharePointListByImeiAsync(ByVal imei As String, ByVal userState As Object)
        If (Me.onBeginGetSharePointListByImeiDelegate Is Nothing) Then
            Me.onBeginGetSharePointListByImeiDelegate = AddressOf Me.OnBeginGetSharePointListByImei
        End If
        If (Me.onEndGetSharePointListByImeiDelegate Is Nothing) Then
            Me.onEndGetSharePointListByImeiDelegate = AddressOf Me.OnEndGetSharePointListByImei
        End If
        If (Me.onGetSharePointListByImeiCompletedDelegate Is Nothing) Then
            Me.onGetSharePointListByImeiCompletedDelegate = AddressOf Me.OnGetSharePointListByImeiCompleted
        End If
        ' InvokeAsync returns at once. The begin delegate runs first with the array, then the end
        ' delegate, and then the completion delegate with the combined outcome.
        MyBase.InvokeAsync(Me.onBeginGetSharePointListByImeiDelegate, New Object() {imei}, Me.onEndGetSharePointListByImeiDelegate, Me.onGetSharePointListByImeiCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface implementation that takes a prebuilt request message, sends it over the channel
    ''' and returns the whole response, for callers that need more than the result field.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetZenriRenOnlineReportListByFiveDataID(ByVal request As VoiceBoxService.MainService.GetZenriRenOnlineReportListByFiveDataIDRequest) As VoiceBoxService.MainService.GetZenriRenOnlineReportListByFiveDataIDResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetZenriRenOnlineReportListByFiveDataID
        Return MyBase.Channel.GetZenriRenOnlineReportListByFiveDataID(request)
    End Function
    
    ''' <summary>
    ''' Blocking convenience form that wraps csn and fivedataId into a new request and body, sends
    ''' it, and returns only the result string from the response body. For example, csn 3 and
    ''' fivedataId "A1" produce a request whose Body.csn is 3 and Body.fivedataId is "A1".
    ''' </summary>
    Public Function GetZenriRenOnlineReportListByFiveDataID(ByVal csn As Integer, ByVal fivedataId As String) As String
        Dim inValue As VoiceBoxService.MainService.GetZenriRenOnlineReportListByFiveDataIDRequest = New VoiceBoxService.MainService.GetZenriRenOnlineReportListByFiveDataIDRequest()
        inValue.Body = New VoiceBoxService.MainService.GetZenriRenOnlineReportListByFiveDataIDRequestBody()
        inValue.Body.csn = csn
        inValue.Body.fivedataId = fivedataId
        ' The interface cast dispatches to the request-taking member above, which forwards to the
        ' channel. The call blocks until the response arrives or the channel throws.
        Dim retVal As VoiceBoxService.MainService.GetZenriRenOnlineReportListByFiveDataIDResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetZenriRenOnlineReportListByFiveDataID(inValue)
        Return retVal.Body.GetZenriRenOnlineReportListByFiveDataIDResult
    End Function
    
    ''' <summary>
    ''' Starts the call on the channel without waiting. The returned IAsyncResult must later be
    ''' passed to an End member for the same operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetZenriRenOnlineReportListByFiveDataID(ByVal request As VoiceBoxService.MainService.GetZenriRenOnlineReportListByFiveDataIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetZenriRenOnlineReportListByFiveDataID
        Return MyBase.Channel.BeginGetZenriRenOnlineReportListByFiveDataID(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Parameter-list Begin form that builds the same request body as the blocking overload and
    ''' starts it through the interface, so callback and asyncState reach the channel unchanged.
    ''' Pair it with EndGetZenriRenOnlineReportListByFiveDataID, which returns the String.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetZenriRenOnlineReportListByFiveDataID(ByVal csn As Integer, ByVal fivedataId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetZenriRenOnlineReportListByFiveDataIDRequest = New VoiceBoxService.MainService.GetZenriRenOnlineReportListByFiveDataIDRequest()
        inValue.Body = New VoiceBoxService.MainService.GetZenriRenOnlineReportListByFiveDataIDRequestBody()
        inValue.Body.csn = csn
        inValue.Body.fivedataId = fivedataId
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetZenriRenOnlineReportListByFiveDataID(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Interface End implementation under a prefixed name that returns the raw response message
    ''' from the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetZenriRenOnlineReportListByFiveDataID(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetZenriRenOnlineReportListByFiveDataIDResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetZenriRenOnlineReportListByFiveDataID
        Return MyBase.Channel.EndGetZenriRenOnlineReportListByFiveDataID(result)
    End Function
    
    ''' <summary>
    ''' Completes a call started by either Begin overload, since both reach the same channel Begin,
    ''' and returns the result string from the response body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetZenriRenOnlineReportListByFiveDataID(ByVal result As System.IAsyncResult) As String
        ' As with the other End overloads, calling through the interface is what reaches the
        ' prefixed implementation. A direct call by this name on Me would resolve to this method
        ' again.
        Dim retVal As VoiceBoxService.MainService.GetZenriRenOnlineReportListByFiveDataIDResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetZenriRenOnlineReportListByFiveDataID(result)
        Return retVal.Body.GetZenriRenOnlineReportListByFiveDataIDResult
    End Function
    
    ''' <summary>
    ''' Begin delegate for the event-based form. It unpacks the two-entry array and starts the call
    ''' through the parameter-list Begin overload.
    ''' </summary>
    Private Function OnBeginGetZenriRenOnlineReportListByFiveDataID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Unboxing with CType requires the array built in
        ' GetZenriRenOnlineReportListByFiveDataIDAsync to hold an Integer at this index. Any
        ' other type fails here, when the asynchronous call starts.
        Dim csn As Integer = CType(inValues(0),Integer)
        ' Index 1 holds fivedataId because GetZenriRenOnlineReportListByFiveDataIDAsync places it
        ' second in the array.
        Dim fivedataId As String = CType(inValues(1),String)
        Return Me.BeginGetZenriRenOnlineReportListByFiveDataID(csn, fivedataId, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Turns the String result into a one-element array for InvokeAsync, so the completed arguments
    ''' carry it at index 0 of Results.
    ''' </summary>
    Private Function OnEndGetZenriRenOnlineReportListByFiveDataID(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetZenriRenOnlineReportListByFiveDataID(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raised after the call ends. Checking the event's backing field first means nothing is
    ''' allocated or raised when no handler is subscribed.
    ''' </summary>
    Private Sub OnGetZenriRenOnlineReportListByFiveDataIDCompleted(ByVal state As Object)
        If (Not (Me.GetZenriRenOnlineReportListByFiveDataIDCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetZenriRenOnlineReportListByFiveDataIDCompleted(Me, New VoiceBoxService.MainService.GetZenriRenOnlineReportListByFiveDataIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as userState, so handlers cannot tell apart concurrent calls made through
    ''' this overload by their UserState.
    ''' </summary>
    Public Overloads Sub GetZenriRenOnlineReportListByFiveDataIDAsync(ByVal csn As Integer, ByVal fivedataId As String)
        Me.GetZenriRenOnlineReportListByFiveDataIDAsync(csn, fivedataId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Builds the three delegates for this operation once and caches them, then queues the call
    ''' through InvokeAsync, which returns without waiting for the service.
    ''' </summary>
    Public Overloads Sub GetZenriRenOnlineReportListByFiveDataIDAsync(ByVal csn As Integer, ByVal fivedataId As String, ByVal userState As Object)
        If (Me.onBeginGetZenriRenOnlineReportListByFiveDataIDDelegate Is Nothing) Then
            Me.onBeginGetZenriRenOnlineReportListByFiveDataIDDelegate = AddressOf Me.OnBeginGetZenriRenOnlineReportListByFiveDataID
        End If
        If (Me.onEndGetZenriRenOnlineReportListByFiveDataIDDelegate Is Nothing) Then
            Me.onEndGetZenriRenOnlineReportListByFiveDataIDDelegate = AddressOf Me.OnEndGetZenriRenOnlineReportListByFiveDataID
        End If
        If (Me.onGetZenriRenOnlineReportListByFiveDataIDCompletedDelegate Is Nothing) Then
            Me.onGetZenriRenOnlineReportListByFiveDataIDCompletedDelegate = AddressOf Me.OnGetZenriRenOnlineReportListByFiveDataIDCompleted
        End If
        ' The order here is csn, then fivedataId.
        ' OnBeginGetZenriRenOnlineReportListByFiveDataID unboxes index 0 as Integer and index
        ' 1 as String, so swapping the entries fails with an invalid cast when the call
        ' starts.
        MyBase.InvokeAsync(Me.onBeginGetZenriRenOnlineReportListByFiveDataIDDelegate, New Object() {csn, fivedataId}, Me.onEndGetZenriRenOnlineReportListByFiveDataIDDelegate, Me.onGetZenriRenOnlineReportListByFiveDataIDCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Request-message form of the interface member that forwards directly to the channel and
    ''' returns the full response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetZenriRenUnXieHuoFDListByOA(ByVal request As VoiceBoxService.MainService.GetZenriRenUnXieHuoFDListByOARequest) As VoiceBoxService.MainService.GetZenriRenUnXieHuoFDListByOAResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetZenriRenUnXieHuoFDListByOA
        Return MyBase.Channel.GetZenriRenUnXieHuoFDListByOA(request)
    End Function
    
    ''' <summary>
    ''' Blocking call that copies csn, oa and categoryType into a fresh request body, sends it and
    ''' returns the result string. The three values are sent as given, with no range or null check
    ''' here.
    ''' </summary>
    Public Function GetZenriRenUnXieHuoFDListByOA(ByVal csn As Integer, ByVal oa As String, ByVal categoryType As Integer) As String
        Dim inValue As VoiceBoxService.MainService.GetZenriRenUnXieHuoFDListByOARequest = New VoiceBoxService.MainService.GetZenriRenUnXieHuoFDListByOARequest()
        inValue.Body = New VoiceBoxService.MainService.GetZenriRenUnXieHuoFDListByOARequestBody()
        inValue.Body.csn = csn
        inValue.Body.oa = oa
        inValue.Body.categoryType = categoryType
        ' Blocks the calling thread until the channel returns a response or throws.
        Dim retVal As VoiceBoxService.MainService.GetZenriRenUnXieHuoFDListByOAResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetZenriRenUnXieHuoFDListByOA(inValue)
        Return retVal.Body.GetZenriRenUnXieHuoFDListByOAResult
    End Function
    
    ''' <summary>
    ''' Raw Begin form used by the parameter-list overload below. It starts the exchange on the
    ''' channel and returns the channel's IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetZenriRenUnXieHuoFDListByOA(ByVal request As VoiceBoxService.MainService.GetZenriRenUnXieHuoFDListByOARequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetZenriRenUnXieHuoFDListByOA
        Return MyBase.Channel.BeginGetZenriRenUnXieHuoFDListByOA(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' This builds the same request as the synchronous overload but returns at once. The result
    ''' is read later with EndGetZenriRenUnXieHuoFDListByOA, using the IAsyncResult returned
    ''' here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetZenriRenUnXieHuoFDListByOA(ByVal csn As Integer, ByVal oa As String, ByVal categoryType As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetZenriRenUnXieHuoFDListByOARequest = New VoiceBoxService.MainService.GetZenriRenUnXieHuoFDListByOARequest()
        inValue.Body = New VoiceBoxService.MainService.GetZenriRenUnXieHuoFDListByOARequestBody()
        inValue.Body.csn = csn
        inValue.Body.oa = oa
        inValue.Body.categoryType = categoryType
        ' The callback runs when the channel finishes. It is the natural place to call
        ' EndGetZenriRenUnXieHuoFDListByOA with the same IAsyncResult to obtain the result or the
        ' exception.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetZenriRenUnXieHuoFDListByOA(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Implements the interface End member under a prefixed name and returns the whole response
    ''' from the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetZenriRenUnXieHuoFDListByOA(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetZenriRenUnXieHuoFDListByOAResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetZenriRenUnXieHuoFDListByOA
        Return MyBase.Channel.EndGetZenriRenUnXieHuoFDListByOA(result)
    End Function
    
    ''' <summary>
    ''' Public End overload that unwraps the result string. It works for calls started by either
    ''' Begin overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetZenriRenUnXieHuoFDListByOA(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetZenriRenUnXieHuoFDListByOAResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetZenriRenUnXieHuoFDListByOA(result)
        Return retVal.Body.GetZenriRenUnXieHuoFDListByOAResult
    End Function
    
    ''' <summary>
    ''' Unpacks the three-entry array built by GetZenriRenUnXieHuoFDListByOAAsync: csn at index 0,
    ''' oa at index 1 and categoryType at index 2. For an array {7, "B", 1} it starts the call with
    ''' csn 7, oa "B" and categoryType 1.
    ''' </summary>
    Private Function OnBeginGetZenriRenUnXieHuoFDListByOA(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim oa As String = CType(inValues(1),String)
        Dim categoryType As Integer = CType(inValues(2),Integer)
        Return Me.BeginGetZenriRenUnXieHuoFDListByOA(csn, oa, categoryType, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packs the result for InvokeAsync in the same way as the other operations, so the String
    ''' becomes entry 0 of Results.
    ''' </summary>
    Private Function OnEndGetZenriRenUnXieHuoFDListByOA(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetZenriRenUnXieHuoFDListByOA(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Converts ClientBase's generic completion arguments into the operation-specific type and
    ''' raises the event only when a handler is attached.
    ''' </summary>
    Private Sub OnGetZenriRenUnXieHuoFDListByOACompleted(ByVal state As Object)
        If (Not (Me.GetZenriRenUnXieHuoFDListByOACompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetZenriRenUnXieHuoFDListByOACompleted(Me, New VoiceBoxService.MainService.GetZenriRenUnXieHuoFDListByOACompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Short form with no userState, equivalent to passing Nothing.
    ''' </summary>
    Public Overloads Sub GetZenriRenUnXieHuoFDListByOAAsync(ByVal csn As Integer, ByVal oa As String, ByVal categoryType As Integer)
        Me.GetZenriRenUnXieHuoFDListByOAAsync(csn, oa, categoryType, Nothing)
    End Sub
    
    ''' <summary>
    ''' In the event-based form, this returns immediately and the outcome arrives through
    ''' GetZenriRenUnXieHuoFDListByOACompleted. Handlers may run on a different thread from the
    ''' caller.
    ''' </summary>
    Public Overloads Sub GetZenriRenUnXieHuoFDListByOAAsync(ByVal csn As Integer, ByVal oa As String, ByVal categoryType As Integer, ByVal userState As Object)
        ' Each cached delegate is created only while its field is Nothing. Once set, it is reused
        ' for every later call on this client.
        If (Me.onBeginGetZenriRenUnXieHuoFDListByOADelegate Is Nothing) Then
            Me.onBeginGetZenriRenUnXieHuoFDListByOADelegate = AddressOf Me.OnBeginGetZenriRenUnXieHuoFDListByOA
        End If
        If (Me.onEndGetZenriRenUnXieHuoFDListByOADelegate Is Nothing) Then
            Me.onEndGetZenriRenUnXieHuoFDListByOADelegate = AddressOf Me.OnEndGetZenriRenUnXieHuoFDListByOA
        End If
        If (Me.onGetZenriRenUnXieHuoFDListByOACompletedDelegate Is Nothing) Then
            Me.onGetZenriRenUnXieHuoFDListByOACompletedDelegate = AddressOf Me.OnGetZenriRenUnXieHuoFDListByOACompleted
        End If
        ' Three entries are read back as Integer, String and Integer in
        ' OnBeginGetZenriRenUnXieHuoFDListByOA. Adding or removing a parameter means changing
        ' both places.
        MyBase.InvokeAsync(Me.onBeginGetZenriRenUnXieHuoFDListByOADelegate, New Object() {csn, oa, categoryType}, Me.onEndGetZenriRenUnXieHuoFDListByOADelegate, Me.onGetZenriRenUnXieHuoFDListByOACompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards a prebuilt request to the channel and returns the full response message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetZenriRenUnSignedFDListByOA(ByVal request As VoiceBoxService.MainService.GetZenriRenUnSignedFDListByOARequest) As VoiceBoxService.MainService.GetZenriRenUnSignedFDListByOAResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetZenriRenUnSignedFDListByOA
        Return MyBase.Channel.GetZenriRenUnSignedFDListByOA(request)
    End Function
    
    ''' <summary>
    ''' Only csn and oa are sent here. Unlike GetZenriRenUnXieHuoFDListByOA, this operation
    ''' takes no category argument.
    ''' </summary>
    Public Function GetZenriRenUnSignedFDListByOA(ByVal csn As Integer, ByVal oa As String) As String
        Dim inValue As VoiceBoxService.MainService.GetZenriRenUnSignedFDListByOARequest = New VoiceBoxService.MainService.GetZenriRenUnSignedFDListByOARequest()
        inValue.Body = New VoiceBoxService.MainService.GetZenriRenUnSignedFDListByOARequestBody()
        inValue.Body.csn = csn
        inValue.Body.oa = oa
        ' The cast routes through the interface to the request-taking member, which sends the
        ' request over the channel and blocks until a reply or an exception.
        Dim retVal As VoiceBoxService.MainService.GetZenriRenUnSignedFDListByOAResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetZenriRenUnSignedFDListByOA(inValue)
        ' Only the result string in the body is returned, and no other part of the response is
        ' read here.
        Return retVal.Body.GetZenriRenUnSignedFDListByOAResult
    End Function
    
    ''' <summary>
    ''' Starts the exchange on the channel and returns the IAsyncResult that the matching End call
    ''' needs.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetZenriRenUnSignedFDListByOA(ByVal request As VoiceBoxService.MainService.GetZenriRenUnSignedFDListByOARequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetZenriRenUnSignedFDListByOA
        Return MyBase.Channel.BeginGetZenriRenUnSignedFDListByOA(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the two-field body and starts the call. Complete it with
    ''' EndGetZenriRenUnSignedFDListByOA using the returned IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetZenriRenUnSignedFDListByOA(ByVal csn As Integer, ByVal oa As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetZenriRenUnSignedFDListByOARequest = New VoiceBoxService.MainService.GetZenriRenUnSignedFDListByOARequest()
        inValue.Body = New VoiceBoxService.MainService.GetZenriRenUnSignedFDListByOARequestBody()
        inValue.Body.csn = csn
        inValue.Body.oa = oa
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetZenriRenUnSignedFDListByOA(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed interface End implementation that returns the raw response from the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetZenriRenUnSignedFDListByOA(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetZenriRenUnSignedFDListByOAResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetZenriRenUnSignedFDListByOA
        Return MyBase.Channel.EndGetZenriRenUnSignedFDListByOA(result)
    End Function
    
    ''' <summary>
    ''' Completes a call begun by either Begin overload and returns the result string from the body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetZenriRenUnSignedFDListByOA(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetZenriRenUnSignedFDListByOAResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetZenriRenUnSignedFDListByOA(result)
        Return retVal.Body.GetZenriRenUnSignedFDListByOAResult
    End Function
    
    ''' <summary>
    ''' Begin delegate for the event-based form that reads csn from index 0 and oa from index 1 of
    ''' the array built in GetZenriRenUnSignedFDListByOAAsync.
    ''' </summary>
    Private Function OnBeginGetZenriRenUnSignedFDListByOA(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim oa As String = CType(inValues(1),String)
        Return Me.BeginGetZenriRenUnSignedFDListByOA(csn, oa, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Boxes the string result as the single entry of the results array.
    ''' </summary>
    Private Function OnEndGetZenriRenUnSignedFDListByOA(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetZenriRenUnSignedFDListByOA(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetZenriRenUnSignedFDListByOACompleted with typed arguments built from ClientBase's
    ''' completion state. With no handler attached, nothing is raised.
    ''' </summary>
    Private Sub OnGetZenriRenUnSignedFDListByOACompleted(ByVal state As Object)
        If (Not (Me.GetZenriRenUnSignedFDListByOACompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetZenriRenUnSignedFDListByOACompleted(Me, New VoiceBoxService.MainService.GetZenriRenUnSignedFDListByOACompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Omits userState, so the Completed arguments carry Nothing as UserState.
    ''' </summary>
    Public Overloads Sub GetZenriRenUnSignedFDListByOAAsync(ByVal csn As Integer, ByVal oa As String)
        Me.GetZenriRenUnSignedFDListByOAAsync(csn, oa, Nothing)
    End Sub
    
    ''' <summary>
    ''' The argument order csn, then oa, must match the indexes read in
    ''' OnBeginGetZenriRenUnSignedFDListByOA.
    ''' </summary>
    Public Overloads Sub GetZenriRenUnSignedFDListByOAAsync(ByVal csn As Integer, ByVal oa As String, ByVal userState As Object)
        If (Me.onBeginGetZenriRenUnSignedFDListByOADelegate Is Nothing) Then
            Me.onBeginGetZenriRenUnSignedFDListByOADelegate = AddressOf Me.OnBeginGetZenriRenUnSignedFDListByOA
        End If
        If (Me.onEndGetZenriRenUnSignedFDListByOADelegate Is Nothing) Then
            Me.onEndGetZenriRenUnSignedFDListByOADelegate = AddressOf Me.OnEndGetZenriRenUnSignedFDListByOA
        End If
        If (Me.onGetZenriRenUnSignedFDListByOACompletedDelegate Is Nothing) Then
            Me.onGetZenriRenUnSignedFDListByOACompletedDelegate = AddressOf Me.OnGetZenriRenUnSignedFDListByOACompleted
        End If
        ' InvokeAsync does not wait. The Completed event fires later, once for this call.
        MyBase.InvokeAsync(Me.onBeginGetZenriRenUnSignedFDListByOADelegate, New Object() {csn, oa}, Me.onEndGetZenriRenUnSignedFDListByOADelegate, Me.onGetZenriRenUnSignedFDListByOACompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Request-message form that sends the request over the channel and returns the full response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetZenriRenSignedResult(ByVal request As VoiceBoxService.MainService.GetZenriRenSignedResultRequest) As VoiceBoxService.MainService.GetZenriRenSignedResultResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetZenriRenSignedResult
        Return MyBase.Channel.GetZenriRenSignedResult(request)
    End Function
    
    ''' <summary>
    ''' Blocking call that sends csn and lineId in a new request body and returns the result string.
    ''' For csn 2 and lineId "L9", the body carries those two values unchanged.
    ''' </summary>
    Public Function GetZenriRenSignedResult(ByVal csn As Integer, ByVal lineId As String) As String
        Dim inValue As VoiceBoxService.MainService.GetZenriRenSignedResultRequest = New VoiceBoxService.MainService.GetZenriRenSignedResultRequest()
        inValue.Body = New VoiceBoxService.MainService.GetZenriRenSignedResultRequestBody()
        inValue.Body.csn = csn
        inValue.Body.lineId = lineId
        Dim retVal As VoiceBoxService.MainService.GetZenriRenSignedResultResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetZenriRenSignedResult(inValue)
        Return retVal.Body.GetZenriRenSignedResultResult
    End Function
    
    ''' <summary>
    ''' Starts the exchange on the channel. The IAsyncResult it returns is what the End members
    ''' expect.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetZenriRenSignedResult(ByVal request As VoiceBoxService.MainService.GetZenriRenSignedResultRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetZenriRenSignedResult
        Return MyBase.Channel.BeginGetZenriRenSignedResult(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Parameter-list Begin that wraps csn and lineId as the blocking form does and starts the call
    ''' through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetZenriRenSignedResult(ByVal csn As Integer, ByVal lineId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetZenriRenSignedResultRequest = New VoiceBoxService.MainService.GetZenriRenSignedResultRequest()
        inValue.Body = New VoiceBoxService.MainService.GetZenriRenSignedResultRequestBody()
        inValue.Body.csn = csn
        inValue.Body.lineId = lineId
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetZenriRenSignedResult(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Interface End implementation under a prefixed name that returns the channel's raw response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetZenriRenSignedResult(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetZenriRenSignedResultResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetZenriRenSignedResult
        Return MyBase.Channel.EndGetZenriRenSignedResult(result)
    End Function
    
    ''' <summary>
    ''' Completes the call and unwraps the result string. It works for calls begun by either Begin
    ''' overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetZenriRenSignedResult(ByVal result As System.IAsyncResult) As String
        ' Routed through the interface because calling this name on Me would resolve back to this
        ' method.
        Dim retVal As VoiceBoxService.MainService.GetZenriRenSignedResultResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetZenriRenSignedResult(result)
        Return retVal.Body.GetZenriRenSignedResultResult
    End Function
    
    ''' <summary>
    ''' Begin delegate for GetZenriRenSignedResultAsync that reads csn from index 0 and lineId from
    ''' index 1, then starts the call.
    ''' </summary>
    Private Function OnBeginGetZenriRenSignedResult(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim lineId As String = CType(inValues(1),String)
        Return Me.BeginGetZenriRenSignedResult(csn, lineId, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packs the String result into a one-element array for InvokeAsync.
    ''' </summary>
    Private Function OnEndGetZenriRenSignedResult(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetZenriRenSignedResult(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Builds the typed completed arguments from ClientBase's state and raises
    ''' GetZenriRenSignedResultCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnGetZenriRenSignedResultCompleted(ByVal state As Object)
        If (Not (Me.GetZenriRenSignedResultCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetZenriRenSignedResultCompleted(Me, New VoiceBoxService.MainService.GetZenriRenSignedResultCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' userState is Nothing for calls made through this overload.
    ''' </summary>
    Public Overloads Sub GetZenriRenSignedResultAsync(ByVal csn As Integer, ByVal lineId As String)
        Me.GetZenriRenSignedResultAsync(csn, lineId, Nothing)
    End Sub
    
    ''' <summary>
    ''' The argument order csn, then lineId, must match the indexes read in
    ''' OnBeginGetZenriRenSignedResult.
    ''' </summary>
    Public Overloads Sub GetZenriRenSignedResultAsync(ByVal csn As Integer, ByVal lineId As String, ByVal userState As Object)
        ' The three delegates are created only on first use and then reused by later calls on this
        ' instance.
        If (Me.onBeginGetZenriRenSignedResultDelegate Is Nothing) Then
            Me.onBeginGetZenriRenSignedResultDelegate = AddressOf Me.OnBeginGetZenriRenSignedResult
        End If
        If (Me.onEndGetZenriRenSignedResultDelegate Is Nothing) Then
            Me.onEndGetZenriRenSignedResultDelegate = AddressOf Me.OnEndGetZenriRenSignedResult
        End If
        If (Me.onGetZenriRenSignedResultCompletedDelegate Is Nothing) Then
            Me.onGetZenriRenSignedResultCompletedDelegate = AddressOf Me.OnGetZenriRenSignedResultCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginGetZenriRenSignedResultDelegate, New Object() {csn, lineId}, Me.onEndGetZenriRenSignedResultDelegate, Me.onGetZenriRenSignedResultCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Request-message form that sends the request over the channel and returns the full response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CmdTaxiRunningInfoReport(ByVal request As VoiceBoxService.MainService.CmdTaxiRunningInfoReportRequest) As VoiceBoxService.MainService.CmdTaxiRunningInfoReportResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdTaxiRunningInfoReport
        Return MyBase.Channel.CmdTaxiRunningInfoReport(request)
    End Function
    
    ''' <summary>
    ''' Blocking call that fills all five body fields from the arguments and sends the request.
    ''' Unlike the other operations in this class, it returns the result as Object, so callers cast
    ''' it themselves. startTime and endTime are sent as unsigned 64-bit values exactly as given,
    ''' with no check of their order.
    ''' </summary>
    Public Function CmdTaxiRunningInfoReport(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal tidGroup As String, ByVal isTidLogin As Boolean) As Object
        Dim inValue As VoiceBoxService.MainService.CmdTaxiRunningInfoReportRequest = New VoiceBoxService.MainService.CmdTaxiRunningInfoReportRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdTaxiRunningInfoReportRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.tidGroup = tidGroup
        inValue.Body.isTidLogin = isTidLogin
        ' The interface cast dispatches to the request-taking member above, which forwards to the
        ' channel and blocks until a reply or an exception.
        Dim retVal As VoiceBoxService.MainService.CmdTaxiRunningInfoReportResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdTaxiRunningInfoReport(inValue)
        Return retVal.Body.CmdTaxiRunningInfoReportResult
    End Function
    
    ''' <summary>
    ''' Starts the exchange on the channel without waiting and returns the IAsyncResult for the
    ''' matching End call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdTaxiRunningInfoReport(ByVal request As VoiceBoxService.MainService.CmdTaxiRunningInfoReportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdTaxiRunningInfoReport
        Return MyBase.Channel.BeginCmdTaxiRunningInfoReport(request, callback, asyncState)
    End Function
    
End Class

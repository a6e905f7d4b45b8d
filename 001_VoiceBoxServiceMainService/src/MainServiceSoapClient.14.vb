
' Wraps a SOAP service contract as a client that reaches its operations through blocking calls,
' Begin/End pairs and event-based Async calls, all ending in the channel held by ClientBase. The
' plain-argument overloads put their arguments into a new request message's Body, send it through
' the contract interface, and return the string result taken from the response Body. The interface
' implementations only forward the request and response message objects to and from
' MyBase.Channel. The event-based path runs Async, then InvokeAsync, then OnBegin, then the
' plain-argument Begin; when the call completes it runs OnEnd, then End, then OnCompleted, which
' raises the operation's Completed event. Per-operation delegate fields are filled on first use
' and reused afterwards, and the order of values in each argument array must match the indices its
' OnBegin reads.
Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Blocking call that waits for the response; exceptions from the channel, including service
    ''' faults, reach this caller directly, unlike the event-based path where they arrive in the
    ''' completed event.
    ''' </summary>
    Public Function BatchZenriRenDailyReportSampleImport(ByVal csn As Integer, ByVal urlStr As String) As String
        ' A fresh request and body are built on every call, so no value from an earlier call can
        ' leak into this message.
        Dim inValue As VoiceBoxService.MainService.BatchZenriRenDailyReportSampleImportRequest = New VoiceBoxService.MainService.BatchZenriRenDailyReportSampleImportRequest()
        inValue.Body = New VoiceBoxService.MainService.BatchZenriRenDailyReportSampleImportRequestBody()
        inValue.Body.csn = csn
        inValue.Body.urlStr = urlStr
        ' The cast to the contract interface sends the call to the member that takes the whole
        ' request message, rather than resolving back to this same-named plain-argument overload.
        Dim retVal As VoiceBoxService.MainService.BatchZenriRenDailyReportSampleImportResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).BatchZenriRenDailyReportSampleImport(inValue)
        ' Only the result string in the response body is handed back; the rest of the response
        ' message is dropped.
        Return retVal.Body.BatchZenriRenDailyReportSampleImportResult
    End Function
    
    ''' <summary>
    ''' Contract implementation: passes the prebuilt request message and callback straight to the
    ''' channel and returns its pending-call handle unchanged. The Advanced EditorBrowsable setting
    ''' keeps these message-level members out of default IntelliSense lists.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginBatchZenriRenDailyReportSampleImport(ByVal request As VoiceBoxService.MainService.BatchZenriRenDailyReportSampleImportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginBatchZenriRenDailyReportSampleImport
        Return MyBase.Channel.BeginBatchZenriRenDailyReportSampleImport(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Non-blocking start from plain arguments. The returned IAsyncResult must later go to
    ''' EndBatchZenriRenDailyReportSampleImport to get the string; callback, if given, runs when the
    ''' call finishes, and asyncState comes back as IAsyncResult.AsyncState.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginBatchZenriRenDailyReportSampleImport(ByVal csn As Integer, ByVal urlStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.BatchZenriRenDailyReportSampleImportRequest = New VoiceBoxService.MainService.BatchZenriRenDailyReportSampleImportRequest()
        inValue.Body = New VoiceBoxService.MainService.BatchZenriRenDailyReportSampleImportRequestBody()
        inValue.Body.csn = csn
        inValue.Body.urlStr = urlStr
        ' The cast selects the message-level Begin implemented just above, which hands the request
        ' to the channel.
        Return CType(Me, VoiceBoxService.MainService.MainServiceSoap).BeginBatchZenriRenDailyReportSampleImport(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Implements the contract's End under a prefixed public name, which leaves the plain name
    ''' EndBatchZenriRenDailyReportSampleImport free for the overload that returns only the string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function MainService_MainServiceSoap_EndBatchZenriRenDailyReportSampleImport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.BatchZenriRenDailyReportSampleImportResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndBatchZenriRenDailyReportSampleImport
        Return MyBase.Channel.EndBatchZenriRenDailyReportSampleImport(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function EndBatchZenriRenDailyReportSampleImport(ByVal result As System.IAsyncResult) As String
        ' The interface End member is implemented under the name
        ' MainService_MainServiceSoap_EndBatchZenriRenDailyReportSampleImport, so the cast is
        ' the only way to reach it by its interface name. A failure of the remote call is
        ' raised here, not from Begin.
        Dim retVal As VoiceBoxService.MainService.BatchZenriRenDailyReportSampleImportResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).EndBatchZenriRenDailyReportSampleImport(result)
        ' The IAsyncResult passed in must come from a Begin call for this same operation on this
        ' client.
        Return retVal.Body.BatchZenriRenDailyReportSampleImportResult
    End Function
    
    Private Function OnBeginBatchZenriRenDailyReportSampleImport(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The indices must match the array built in BatchZenriRenDailyReportSampleImportAsync:
        ' (0) is the boxed Integer csn and (1) is the String urlStr.
        Dim csn As Integer = CType(inValues(0),Integer)
        ' Index 1 becomes urlStr; a Nothing element converts to a Nothing String and is sent that
        ' way.
        Dim urlStr As String = CType(inValues(1),String)
        ' Reuses the plain-argument Begin, so the request message is built in one place for both
        ' the Begin/End path and the event-based path.
        Return Me.BeginBatchZenriRenDailyReportSampleImport(csn, urlStr, callback, asyncState)
    End Function
    
    Private Function OnEndBatchZenriRenDailyReportSampleImport(ByVal result As System.IAsyncResult) As Object()
        ' Runs on the InvokeAsync path once the channel reports completion; an exception from the
        ' remote call is raised by this End call and not by the earlier Begin.
        Dim retVal As String = Me.EndBatchZenriRenDailyReportSampleImport(result)
        ' InvokeAsync expects an end delegate to return an object array, so the string is placed
        ' alone at index 0.
        Return New Object() {retVal}
    End Function
    
    Private Sub OnBatchZenriRenDailyReportSampleImportCompleted(ByVal state As Object)
        ' VB keeps the handlers of an event in a hidden field named after it plus Event; it is
        ' Nothing while no handler is attached, so with no subscribers the completion is dropped
        ' and no event args are built.
        If (Not (Me.BatchZenriRenDailyReportSampleImportCompletedEvent) Is Nothing) Then
            ' The state object is always the InvokeAsyncCompletedEventArgs built by
            ' ClientBase.InvokeAsync. Results is the array returned by
            ' OnEndBatchZenriRenDailyReportSampleImport, and Error is set when that End call
            ' threw.
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied unchanged into the
            ' operation-specific args, so a handler gets back the userState that was given to the
            ' Async call.
            RaiseEvent BatchZenriRenDailyReportSampleImportCompleted(Me, New VoiceBoxService.MainService.BatchZenriRenDailyReportSampleImportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without user state; handlers of the completed event will see Nothing as UserState.
    ''' </summary>
    Public Overloads Sub BatchZenriRenDailyReportSampleImportAsync(ByVal csn As Integer, ByVal urlStr As String)
        Me.BatchZenriRenDailyReportSampleImportAsync(csn, urlStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based start that returns at once and reports only through
    ''' BatchZenriRenDailyReportSampleImportCompleted. A handler must already be attached when the
    ''' call completes, or the result is dropped by OnBatchZenriRenDailyReportSampleImportCompleted.
    ''' </summary>
    Public Overloads Sub BatchZenriRenDailyReportSampleImportAsync(ByVal csn As Integer, ByVal urlStr As String, ByVal userState As Object)
        ' The three delegates are created on the first Async call and kept in fields, so later
        ' calls reuse the same instances instead of allocating new ones each time.
        If (Me.onBeginBatchZenriRenDailyReportSampleImportDelegate Is Nothing) Then
            Me.onBeginBatchZenriRenDailyReportSampleImportDelegate = AddressOf Me.OnBeginBatchZenriRenDailyReportSampleImport
        End If
        If (Me.onEndBatchZenriRenDailyReportSampleImportDelegate Is Nothing) Then
            Me.onEndBatchZenriRenDailyReportSampleImportDelegate = AddressOf Me.OnEndBatchZenriRenDailyReportSampleImport
        End If
        If (Me.onBatchZenriRenDailyReportSampleImportCompletedDelegate Is Nothing) Then
            Me.onBatchZenriRenDailyReportSampleImportCompletedDelegate = AddressOf Me.OnBatchZenriRenDailyReportSampleImportCompleted
        End If
        ' The order of the argument array is part of the contract with
        ' OnBeginBatchZenriRenDailyReportSampleImport, which reads index 0 as csn and index 1
        ' as urlStr. Swapping them would make its CType conversions fail. Failures during the
        ' call are not thrown to this caller; they arrive in the completed event's Error. The
        ' event is posted through the synchronization context that was current when this
        ' method ran, which in a service with none means a thread-pool thread.
        MyBase.InvokeAsync(Me.onBeginBatchZenriRenDailyReportSampleImportDelegate, New Object() {csn, urlStr}, Me.onEndBatchZenriRenDailyReportSampleImportDelegate, Me.onBatchZenriRenDailyReportSampleImportCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Contract implementation for the year report: forwards the request message to the channel and
    ''' returns the response message as received.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BatchZenriRenYearReportImport(ByVal request As VoiceBoxService.MainService.BatchZenriRenYearReportImportRequest) As VoiceBoxService.MainService.BatchZenriRenYearReportImportResponse Implements VoiceBoxService.MainService.MainServiceSoap.BatchZenriRenYearReportImport
        Return MyBase.Channel.BatchZenriRenYearReportImport(request)
    End Function
    
    ''' <summary>
    ''' Blocking year-report call with the same shape as the daily sample import: csn and urlStr go
    ''' into a fresh request body, and the body's result string is returned.
    ''' </summary>
    Public Function BatchZenriRenYearReportImport(ByVal csn As Integer, ByVal urlStr As String) As String
        Dim inValue As VoiceBoxService.MainService.BatchZenriRenYearReportImportRequest = New VoiceBoxService.MainService.BatchZenriRenYearReportImportRequest()
        inValue.Body = New VoiceBoxService.MainService.BatchZenriRenYearReportImportRequestBody()
        inValue.Body.csn = csn
        inValue.Body.urlStr = urlStr
        ' Reaches the contract member implemented just above, which sends the message over the
        ' channel; channel and fault exceptions propagate to this caller.
        Dim retVal As VoiceBoxService.MainService.BatchZenriRenYearReportImportResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).BatchZenriRenYearReportImport(inValue)
        Return retVal.Body.BatchZenriRenYearReportImportResult
    End Function
    
    ''' <summary>
    ''' Message-level Begin for the year report; its handle is completed by the prefixed End
    ''' implementation or, through it, by EndBatchZenriRenYearReportImport.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginBatchZenriRenYearReportImport(ByVal request As VoiceBoxService.MainService.BatchZenriRenYearReportImportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginBatchZenriRenYearReportImport
        Return MyBase.Channel.BeginBatchZenriRenYearReportImport(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the year-report request from plain arguments and starts it without blocking; called
    ''' directly by users and by OnBeginBatchZenriRenYearReportImport.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginBatchZenriRenYearReportImport(ByVal csn As Integer, ByVal urlStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.BatchZenriRenYearReportImportRequest = New VoiceBoxService.MainService.BatchZenriRenYearReportImportRequest()
        inValue.Body = New VoiceBoxService.MainService.BatchZenriRenYearReportImportRequestBody()
        inValue.Body.csn = csn
        inValue.Body.urlStr = urlStr
        ' The cast picks the message-level Begin, which passes the request, callback and state to
        ' the channel.
        Return CType(Me, VoiceBoxService.MainService.MainServiceSoap).BeginBatchZenriRenYearReportImport(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed contract End, leaving the plain name EndBatchZenriRenYearReportImport for the
    ''' string-returning overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function MainService_MainServiceSoap_EndBatchZenriRenYearReportImport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.BatchZenriRenYearReportImportResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndBatchZenriRenYearReportImport
        Return MyBase.Channel.EndBatchZenriRenYearReportImport(result)
    End Function
    
    ''' <summary>
    ''' Completes a call started by either BeginBatchZenriRenYearReportImport overload and returns
    ''' just the result string from the response body; any failure of the remote call surfaces here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function EndBatchZenriRenYearReportImport(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.BatchZenriRenYearReportImportResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).EndBatchZenriRenYearReportImport(result)
        Return retVal.Body.BatchZenriRenYearReportImportResult
    End Function
    
    Private Function OnBeginBatchZenriRenYearReportImport(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Slot 0 is csn and slot 1 is urlStr, the order in which
        ' BatchZenriRenYearReportImportAsync builds its array.
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim urlStr As String = CType(inValues(1),String)
        Return Me.BeginBatchZenriRenYearReportImport(csn, urlStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Called by InvokeAsync after completion; wraps the string in a one-element array so it can
    ''' travel on as Results.
    ''' </summary>
    Private Function OnEndBatchZenriRenYearReportImport(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndBatchZenriRenYearReportImport(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback for the year report; it raises nothing when no handler is attached to
    ''' BatchZenriRenYearReportImportCompleted.
    ''' </summary>
    Private Sub OnBatchZenriRenYearReportImportCompleted(ByVal state As Object)
        If (Not (Me.BatchZenriRenYearReportImportCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' The typed args receive the Results array from OnEndBatchZenriRenYearReportImport
            ' together with Error, Cancelled and the caller's UserState.
            RaiseEvent BatchZenriRenYearReportImportCompleted(Me, New VoiceBoxService.MainService.BatchZenriRenYearReportImportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' No user state is passed, so handlers cannot tell overlapping year-report calls apart by
    ''' UserState.
    ''' </summary>
    Public Overloads Sub BatchZenriRenYearReportImportAsync(ByVal csn As Integer, ByVal urlStr As String)
        Me.BatchZenriRenYearReportImportAsync(csn, urlStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' The argument order {csn, urlStr} must match the indices read in
    ''' OnBeginBatchZenriRenYearReportImport. Errors arrive in the completed event's Error.
    ''' </summary>
    Public Overloads Sub BatchZenriRenYearReportImportAsync(ByVal csn As Integer, ByVal urlStr As String, ByVal userState As Object)
        ' Once assigned, these delegate fields stay set for the life of the client and are reused
        ' by every later year-report Async call.
        If (Me.onBeginBatchZenriRenYearReportImportDelegate Is Nothing) Then
            Me.onBeginBatchZenriRenYearReportImportDelegate = AddressOf Me.OnBeginBatchZenriRenYearReportImport
        End If
        If (Me.onEndBatchZenriRenYearReportImportDelegate Is Nothing) Then
            Me.onEndBatchZenriRenYearReportImportDelegate = AddressOf Me.OnEndBatchZenriRenYearReportImport
        End If
        If (Me.onBatchZenriRenYearReportImportCompletedDelegate Is Nothing) Then
            Me.onBatchZenriRenYearReportImportCompletedDelegate = AddressOf Me.OnBatchZenriRenYearReportImportCompleted
        End If
        ' Returns without waiting; the year-report result is available only through the completed
        ' event.
        MyBase.InvokeAsync(Me.onBeginBatchZenriRenYearReportImportDelegate, New Object() {csn, urlStr}, Me.onEndBatchZenriRenYearReportImportDelegate, Me.onBatchZenriRenYearReportImportCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Month-report contract member: hands the request message to the channel and returns the
    ''' response message as received.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BatchZenriRenMonthReportImport(ByVal request As VoiceBoxService.MainService.BatchZenriRenMonthReportImportRequest) As VoiceBoxService.MainService.BatchZenriRenMonthReportImportResponse Implements VoiceBoxService.MainService.MainServiceSoap.BatchZenriRenMonthReportImport
        Return MyBase.Channel.BatchZenriRenMonthReportImport(request)
    End Function
    
    ''' <summary>
    ''' Blocking month-report call using the same csn and urlStr request shape as the year and daily
    ''' imports.
    ''' </summary>
    Public Function BatchZenriRenMonthReportImport(ByVal csn As Integer, ByVal urlStr As String) As String
        Dim inValue As VoiceBoxService.MainService.BatchZenriRenMonthReportImportRequest = New VoiceBoxService.MainService.BatchZenriRenMonthReportImportRequest()
        inValue.Body = New VoiceBoxService.MainService.BatchZenriRenMonthReportImportRequestBody()
        inValue.Body.csn = csn
        inValue.Body.urlStr = urlStr
        ' The interface member above performs the channel call; exceptions from it propagate
        ' straight to this caller.
        Dim retVal As VoiceBoxService.MainService.BatchZenriRenMonthReportImportResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).BatchZenriRenMonthReportImport(inValue)
        Return retVal.Body.BatchZenriRenMonthReportImportResult
    End Function
    
    ''' <summary>
    ''' Message-level Begin for the month report, returning the channel's pending-call handle.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginBatchZenriRenMonthReportImport(ByVal request As VoiceBoxService.MainService.BatchZenriRenMonthReportImportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginBatchZenriRenMonthReportImport
        Return MyBase.Channel.BeginBatchZenriRenMonthReportImport(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds a month-report request from plain arguments and starts it without blocking; finish it
    ''' with EndBatchZenriRenMonthReportImport.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginBatchZenriRenMonthReportImport(ByVal csn As Integer, ByVal urlStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.BatchZenriRenMonthReportImportRequest = New VoiceBoxService.MainService.BatchZenriRenMonthReportImportRequest()
        inValue.Body = New VoiceBoxService.MainService.BatchZenriRenMonthReportImportRequestBody()
        inValue.Body.csn = csn
        inValue.Body.urlStr = urlStr
        Return CType(Me, VoiceBoxService.MainService.MainServiceSoap).BeginBatchZenriRenMonthReportImport(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed contract End for the month report, returning the full response message from the
    ''' channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function MainService_MainServiceSoap_EndBatchZenriRenMonthReportImport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.BatchZenriRenMonthReportImportResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndBatchZenriRenMonthReportImport
        Return MyBase.Channel.EndBatchZenriRenMonthReportImport(result)
    End Function
    
    ''' <summary>
    ''' String-returning End that unwraps the month-report result from the response body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function EndBatchZenriRenMonthReportImport(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.BatchZenriRenMonthReportImportResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).EndBatchZenriRenMonthReportImport(result)
        Return retVal.Body.BatchZenriRenMonthReportImportResult
    End Function
    
    ''' <summary>
    ''' Reads slot 0 as csn and slot 1 as urlStr, matching the array built in
    ''' BatchZenriRenMonthReportImportAsync.
    ''' </summary>
    Private Function OnBeginBatchZenriRenMonthReportImport(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim urlStr As String = CType(inValues(1),String)
        Return Me.BeginBatchZenriRenMonthReportImport(csn, urlStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the month-report string in the one-element array that InvokeAsync passes on as
    ''' Results.
    ''' </summary>
    Private Function OnEndBatchZenriRenMonthReportImport(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndBatchZenriRenMonthReportImport(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises BatchZenriRenMonthReportImportCompleted only when a handler is attached; otherwise
    ''' the outcome, including any error, is not delivered anywhere.
    ''' </summary>
    Private Sub OnBatchZenriRenMonthReportImportCompleted(ByVal state As Object)
        If (Not (Me.BatchZenriRenMonthReportImportCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Error is set and Results carries no usable value when the End call failed, so
            ' handlers should check Error before reading the result.
            RaiseEvent BatchZenriRenMonthReportImportCompleted(Me, New VoiceBoxService.MainService.BatchZenriRenMonthReportImportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without user state; UserState in the completed event will be Nothing.
    ''' </summary>
    Public Overloads Sub BatchZenriRenMonthReportImportAsync(ByVal csn As Integer, ByVal urlStr As String)
        Me.BatchZenriRenMonthReportImportAsync(csn, urlStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' The argument order {csn, urlStr} must match the indices read in
    ''' OnBeginBatchZenriRenMonthReportImport. Errors arrive in the completed event's Error.
    ''' </summary>
    Public Overloads Sub BatchZenriRenMonthReportImportAsync(ByVal csn As Integer, ByVal urlStr As String, ByVal userState As Object)
        ' The delegates are created lazily and cached per operation, so the month-report fields
        ' are independent of those for the other reports.
        If (Me.onBeginBatchZenriRenMonthReportImportDelegate Is Nothing) Then
            Me.onBeginBatchZenriRenMonthReportImportDelegate = AddressOf Me.OnBeginBatchZenriRenMonthReportImport
        End If
        If (Me.onEndBatchZenriRenMonthReportImportDelegate Is Nothing) Then
            Me.onEndBatchZenriRenMonthReportImportDelegate = AddressOf Me.OnEndBatchZenriRenMonthReportImport
        End If
        If (Me.onBatchZenriRenMonthReportImportCompletedDelegate Is Nothing) Then
            Me.onBatchZenriRenMonthReportImportCompletedDelegate = AddressOf Me.OnBatchZenriRenMonthReportImportCompleted
        End If
        ' Returns at once; the array order must stay {csn, urlStr} because
        ' OnBeginBatchZenriRenMonthReportImport reads the values by index.
        MyBase.InvokeAsync(Me.onBeginBatchZenriRenMonthReportImportDelegate, New Object() {csn, urlStr}, Me.onEndBatchZenriRenMonthReportImportDelegate, Me.onBatchZenriRenMonthReportImportCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Contract member for the entire report: forwards the request message to the channel and
    ''' returns the response message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BatchZenriRenEntireReportImport(ByVal request As VoiceBoxService.MainService.BatchZenriRenEntireReportImportRequest) As VoiceBoxService.MainService.BatchZenriRenEntireReportImportResponse Implements VoiceBoxService.MainService.MainServiceSoap.BatchZenriRenEntireReportImport
        Return MyBase.Channel.BatchZenriRenEntireReportImport(request)
    End Function
    
    ''' <summary>
    ''' Blocking entire-report call; csn and urlStr go into a fresh request body, and only the
    ''' result string is returned.
    ''' </summary>
    Public Function BatchZenriRenEntireReportImport(ByVal csn As Integer, ByVal urlStr As String) As String
        Dim inValue As VoiceBoxService.MainService.BatchZenriRenEntireReportImportRequest = New VoiceBoxService.MainService.BatchZenriRenEntireReportImportRequest()
        inValue.Body = New VoiceBoxService.MainService.BatchZenriRenEntireReportImportRequestBody()
        inValue.Body.csn = csn
        inValue.Body.urlStr = urlStr
        ' The cast routes to the message-level member above; exceptions from the remote call reach
        ' this caller directly.
        Dim retVal As VoiceBoxService.MainService.BatchZenriRenEntireReportImportResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).BatchZenriRenEntireReportImport(inValue)
        Return retVal.Body.BatchZenriRenEntireReportImportResult
    End Function
    
    ''' <summary>
    ''' Message-level Begin for the entire report; pairs with the prefixed End implementation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginBatchZenriRenEntireReportImport(ByVal request As VoiceBoxService.MainService.BatchZenriRenEntireReportImportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginBatchZenriRenEntireReportImport
        Return MyBase.Channel.BeginBatchZenriRenEntireReportImport(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Non-blocking entire-report start from plain arguments; also used by
    ''' OnBeginBatchZenriRenEntireReportImport.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginBatchZenriRenEntireReportImport(ByVal csn As Integer, ByVal urlStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.BatchZenriRenEntireReportImportRequest = New VoiceBoxService.MainService.BatchZenriRenEntireReportImportRequest()
        inValue.Body = New VoiceBoxService.MainService.BatchZenriRenEntireReportImportRequestBody()
        inValue.Body.csn = csn
        inValue.Body.urlStr = urlStr
        Return CType(Me, VoiceBoxService.MainService.MainServiceSoap).BeginBatchZenriRenEntireReportImport(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed contract End for the entire report, keeping the plain End name free for the string
    ''' overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function MainService_MainServiceSoap_EndBatchZenriRenEntireReportImport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.BatchZenriRenEntireReportImportResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndBatchZenriRenEntireReportImport
        Return MyBase.Channel.EndBatchZenriRenEntireReportImport(result)
    End Function
    
    ''' <summary>
    ''' Completes an entire-report call and unwraps its result string; errors from the remote call
    ''' are raised here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function EndBatchZenriRenEntireReportImport(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.BatchZenriRenEntireReportImportResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).EndBatchZenriRenEntireReportImport(result)
        Return retVal.Body.BatchZenriRenEntireReportImportResult
    End Function
    
    ''' <summary>
    ''' Slot 0 is read as csn and slot 1 as urlStr, matching the array from
    ''' BatchZenriRenEntireReportImportAsync.
    ''' </summary>
    Private Function OnBeginBatchZenriRenEntireReportImport(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim urlStr As String = CType(inValues(1),String)
        Return Me.BeginBatchZenriRenEntireReportImport(csn, urlStr, callback, asyncState)
    End Function
    
    Private Function OnEndBatchZenriRenEntireReportImport(ByVal result As System.IAsyncResult) As Object()
        ' Runs after completion on the InvokeAsync path; if it throws, InvokeAsync records the
        ' exception as the completed event's Error.
        Dim retVal As String = Me.EndBatchZenriRenEntireReportImport(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnBatchZenriRenEntireReportImportCompleted(ByVal state As Object)
        ' Raises nothing when BatchZenriRenEntireReportImportCompleted has no handlers.
        If (Not (Me.BatchZenriRenEntireReportImportCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Copies Results, Error, Cancelled and UserState unchanged into the entire-report
            ' args.
            RaiseEvent BatchZenriRenEntireReportImportCompleted(Me, New VoiceBoxService.MainService.BatchZenriRenEntireReportImportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shortcut with no user state for the entire-report Async call.
    ''' </summary>
    Public Overloads Sub BatchZenriRenEntireReportImportAsync(ByVal csn As Integer, ByVal urlStr As String)
        Me.BatchZenriRenEntireReportImportAsync(csn, urlStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' The argument order {csn, urlStr} must match the indices read in
    ''' OnBeginBatchZenriRenEntireReportImport. Errors arrive in the completed event's Error.
    ''' </summary>
    Public Overloads Sub BatchZenriRenEntireReportImportAsync(ByVal csn As Integer, ByVal urlStr As String, ByVal userState As Object)
        ' Lazily fills the three entire-report delegate fields, so only the first call allocates
        ' them.
        If (Me.onBeginBatchZenriRenEntireReportImportDelegate Is Nothing) Then
            Me.onBeginBatchZenriRenEntireReportImportDelegate = AddressOf Me.OnBeginBatchZenriRenEntireReportImport
        End If
        If (Me.onEndBatchZenriRenEntireReportImportDelegate Is Nothing) Then
            Me.onEndBatchZenriRenEntireReportImportDelegate = AddressOf Me.OnEndBatchZenriRenEntireReportImport
        End If
        If (Me.onBatchZenriRenEntireReportImportCompletedDelegate Is Nothing) Then
            Me.onBatchZenriRenEntireReportImportCompletedDelegate = AddressOf Me.OnBatchZenriRenEntireReportImportCompleted
        End If
        ' Returns immediately; the outcome arrives only through
        ' BatchZenriRenEntireReportImportCompleted.
        MyBase.InvokeAsync(Me.onBeginBatchZenriRenEntireReportImportDelegate, New Object() {csn, urlStr}, Me.onEndBatchZenriRenEntireReportImportDelegate, Me.onBatchZenriRenEntireReportImportCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Contract member for the call-record query: forwards the request message to the channel and
    ''' returns the response message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function GetTaxiCallRecordByCsnDate(ByVal request As VoiceBoxService.MainService.GetTaxiCallRecordByCsnDateRequest) As VoiceBoxService.MainService.GetTaxiCallRecordByCsnDateResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetTaxiCallRecordByCsnDate
        Return MyBase.Channel.GetTaxiCallRecordByCsnDate(request)
    End Function
    
    ''' <summary>
    ''' Blocking query taking csn plus startTime and endTime as ULong; all three go into the body as
    ''' given, and nothing here checks that startTime is not after endTime.
    ''' </summary>
    Public Function GetTaxiCallRecordByCsnDate(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong) As String
        Dim inValue As VoiceBoxService.MainService.GetTaxiCallRecordByCsnDateRequest = New VoiceBoxService.MainService.GetTaxiCallRecordByCsnDateRequest()
        inValue.Body = New VoiceBoxService.MainService.GetTaxiCallRecordByCsnDateRequestBody()
        inValue.Body.csn = csn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        ' The cast reaches the message-level member above; exceptions from the remote call
        ' propagate to this caller.
        Dim retVal As VoiceBoxService.MainService.GetTaxiCallRecordByCsnDateResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).GetTaxiCallRecordByCsnDate(inValue)
        Return retVal.Body.GetTaxiCallRecordByCsnDateResult
    End Function
    
    ''' <summary>
    ''' Message-level Begin for the call-record query, returning the channel's pending-call handle.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginGetTaxiCallRecordByCsnDate(ByVal request As VoiceBoxService.MainService.GetTaxiCallRecordByCsnDateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetTaxiCallRecordByCsnDate
        Return MyBase.Channel.BeginGetTaxiCallRecordByCsnDate(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Non-blocking query start from plain arguments; the three values go into the request body
    ''' exactly as in the blocking overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginGetTaxiCallRecordByCsnDate(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetTaxiCallRecordByCsnDateRequest = New VoiceBoxService.MainService.GetTaxiCallRecordByCsnDateRequest()
        inValue.Body = New VoiceBoxService.MainService.GetTaxiCallRecordByCsnDateRequestBody()
        inValue.Body.csn = csn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        Return CType(Me, VoiceBoxService.MainService.MainServiceSoap).BeginGetTaxiCallRecordByCsnDate(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed contract End for the call-record query, returning the full response message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function MainService_MainServiceSoap_EndGetTaxiCallRecordByCsnDate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetTaxiCallRecordByCsnDateResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetTaxiCallRecordByCsnDate
        Return MyBase.Channel.EndGetTaxiCallRecordByCsnDate(result)
    End Function
    
    ''' <summary>
    ''' Completes a call-record query and returns the result string from the response body; failures
    ''' of the remote call surface here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function EndGetTaxiCallRecordByCsnDate(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetTaxiCallRecordByCsnDateResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).EndGetTaxiCallRecordByCsnDate(result)
        Return retVal.Body.GetTaxiCallRecordByCsnDateResult
    End Function
    
    ''' <summary>
    ''' Reads three slots in the order GetTaxiCallRecordByCsnDateAsync packs them; for example, a
    ''' call with (7, 1000UL, 2000UL) arrives as {7, 1000UL, 2000UL} and yields csn = 7, startTime =
    ''' 1000 and endTime = 2000.
    ''' </summary>
    Private Function OnBeginGetTaxiCallRecordByCsnDate(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        ' CType from Object uses VB's runtime conversion, so the boxed ULong placed here by the
        ' Async method comes back with its value unchanged.
        Dim startTime As ULong = CType(inValues(1),ULong)
        ' Adding a parameter to the query means changing this array read, the Async array and the
        ' Begin signature together, keeping the same positions.
        Dim endTime As ULong = CType(inValues(2),ULong)
        Return Me.BeginGetTaxiCallRecordByCsnDate(csn, startTime, endTime, callback, asyncState)
    End Function
    
    Private Function OnEndGetTaxiCallRecordByCsnDate(ByVal result As System.IAsyncResult) As Object()
        ' Wraps the query's result string in a one-element array for InvokeAsync to pass on as
        ' Results.
        Dim retVal As String = Me.EndGetTaxiCallRecordByCsnDate(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback for the query; it is a no-op when GetTaxiCallRecordByCsnDateCompleted
    ''' has no handlers.
    ''' </summary>
    Private Sub OnGetTaxiCallRecordByCsnDateCompleted(ByVal state As Object)
        If (Not (Me.GetTaxiCallRecordByCsnDateCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Handlers get the Results array from OnEndGetTaxiCallRecordByCsnDate along with
            ' Error, Cancelled and the caller's UserState.
            RaiseEvent GetTaxiCallRecordByCsnDateCompleted(Me, New VoiceBoxService.MainService.GetTaxiCallRecordByCsnDateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without user state; it passes Nothing as the fourth argument.
    ''' </summary>
    Public Overloads Sub GetTaxiCallRecordByCsnDateAsync(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong)
        Me.GetTaxiCallRecordByCsnDateAsync(csn, startTime, endTime, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based query start; attach a handler to GetTaxiCallRecordByCsnDateCompleted first,
    ''' because results that arrive with no handler attached are dropped.
    ''' </summary>
    Public Overloads Sub GetTaxiCallRecordByCsnDateAsync(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal userState As Object)
        If (Me.onBeginGetTaxiCallRecordByCsnDateDelegate Is Nothing) Then
            Me.onBeginGetTaxiCallRecordByCsnDateDelegate = AddressOf Me.OnBeginGetTaxiCallRecordByCsnDate
        End If
        If (Me.onEndGetTaxiCallRecordByCsnDateDelegate Is Nothing) Then
            Me.onEndGetTaxiCallRecordByCsnDateDelegate = AddressOf Me.OnEndGetTaxiCallRecordByCsnDate
        End If
        If (Me.onGetTaxiCallRecordByCsnDateCompletedDelegate Is Nothing) Then
            Me.onGetTaxiCallRecordByCsnDateCompletedDelegate = AddressOf Me.OnGetTaxiCallRecordByCsnDateCompleted
        End If
        ' The array {csn, startTime, endTime} boxes csn as Integer and both times as ULong, in the
        ' index order that OnBeginGetTaxiCallRecordByCsnDate reads.
        MyBase.InvokeAsync(Me.onBeginGetTaxiCallRecordByCsnDateDelegate, New Object() {csn, startTime, endTime}, Me.onEndGetTaxiCallRecordByCsnDateDelegate, Me.onGetTaxiCallRecordByCsnDateCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Contract member for deleting a call record: forwards the request message to the channel and
    ''' returns the response message; channel and fault exceptions propagate to the caller.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function DeleteTaxiCallRecordBySn(ByVal request As VoiceBoxService.MainService.DeleteTaxiCallRecordBySnRequest) As VoiceBoxService.MainService.DeleteTaxiCallRecordBySnResponse Implements VoiceBoxService.MainService.MainServiceSoap.DeleteTaxiCallRecordBySn
        Return MyBase.Channel.DeleteTaxiCallRecordBySn(request)
    End Function
    
End Class

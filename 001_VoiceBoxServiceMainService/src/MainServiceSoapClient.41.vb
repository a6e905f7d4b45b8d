' Client-side proxy for a SOAP service, built on WCF's ClientBase, that offers each remote
' operation in three calling styles. A synchronous call packs flat arguments into a request
' message's Body, sends it through this class's MainServiceSoap implementation to
' ClientBase.Channel, and returns the string result from the response Body. Begin/End pairs follow
' the IAsyncResult pattern. The ...Async methods pass cached per-operation delegates to
' ClientBase.InvokeAsync, which later raises the matching Completed event. Besides event
' subscriptions, the only state the operations share is those lazily created delegate fields, and
' each End call must receive the IAsyncResult from its own Begin.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Synchronous call with flat arguments: both values go into a fresh request Body, and the
    ''' string result comes back out of the response Body. Any fault or communication error from the
    ''' channel surfaces here as an exception, because nothing in this method catches it.
    ''' </summary>
    Public Function FiveDataMonthReportUpdate(ByVal csn As Integer, ByVal monthReportStr As String) As String
        Dim inValue As VoiceBoxService.MainService.FiveDataMonthReportUpdateRequest = New VoiceBoxService.MainService.FiveDataMonthReportUpdateRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataMonthReportUpdateRequestBody()
        inValue.Body.csn = csn
        inValue.Body.monthReportStr = monthReportStr
        ' Casting Me to the service interface makes this call resolve to the request/response
        ' member marked Implements, which hands the message to the channel, instead of to this
        ' flat-argument overload of the same name.
        Dim retVal As VoiceBoxService.MainService.FiveDataMonthReportUpdateResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).FiveDataMonthReportUpdate(inValue)
        ' The result is read straight from the response Body, so callers get exactly the string
        ' the service returned, including Nothing if the service sent none.
        Return retVal.Body.FiveDataMonthReportUpdateResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataMonthReportUpdate(ByVal request As VoiceBoxService.MainService.FiveDataMonthReportUpdateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginFiveDataMonthReportUpdate
        Return MyBase.Channel.BeginFiveDataMonthReportUpdate(request, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataMonthReportUpdate(ByVal csn As Integer, ByVal monthReportStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.FiveDataMonthReportUpdateRequest = New VoiceBoxService.MainService.FiveDataMonthReportUpdateRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataMonthReportUpdateRequestBody()
        inValue.Body.csn = csn
        inValue.Body.monthReportStr = monthReportStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginFiveDataMonthReportUpdate(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndFiveDataMonthReportUpdate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataMonthReportUpdateResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndFiveDataMonthReportUpdate
        Return MyBase.Channel.EndFiveDataMonthReportUpdate(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndFiveDataMonthReportUpdate(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.FiveDataMonthReportUpdateResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndFiveDataMonthReportUpdate(result)
        Return retVal.Body.FiveDataMonthReportUpdateResult
    End Function
    
    ''' <summary>
    ''' Adapter that lets InvokeAsync start the call. It reads the arguments positionally from the
    ''' array built in FiveDataMonthReportUpdateAsync: index 0 is csn and index 1 is monthReportStr.
    ''' Under Option Strict the casts only unbox matching types, so if the packing order changes,
    ''' this method throws InvalidCastException.
    ''' </summary>
    Private Function OnBeginFiveDataMonthReportUpdate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim monthReportStr As String = CType(inValues(1),String)
        Return Me.BeginFiveDataMonthReportUpdate(csn, monthReportStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the single result in a one-element array. InvokeAsync passes that array on as Results,
    ''' and the Completed event arguments are built from it.
    ''' </summary>
    Private Function OnEndFiveDataMonthReportUpdate(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndFiveDataMonthReportUpdate(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' InvokeAsync calls this method once per finished call, with state holding the completion
    ''' arguments (results, error, cancellation flag, user state).
    ''' FiveDataMonthReportUpdateCompletedEvent is the event's backing delegate, so the event is
    ''' raised only when at least one handler is subscribed.
    ''' </summary>
    Private Sub OnFiveDataMonthReportUpdateCompleted(ByVal state As Object)
        If (Not (Me.FiveDataMonthReportUpdateCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' A failed call does not throw here. Its exception travels inside e.Error, and
            ' handlers should check it before reading the result.
            RaiseEvent FiveDataMonthReportUpdateCompleted(Me, New VoiceBoxService.MainService.FiveDataMonthReportUpdateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub FiveDataMonthReportUpdateAsync(ByVal csn As Integer, ByVal monthReportStr As String)
        ' Same as the three-argument overload with no user state, so handlers receive Nothing as
        ' UserState.
        Me.FiveDataMonthReportUpdateAsync(csn, monthReportStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based call. The three delegates are created on first use and reused afterwards, and
    ''' the per-call values travel in the object array rather than in the delegates. The userState
    ''' object comes back in the Completed event, which lets a handler tell overlapping calls apart.
    ''' </summary>
    Public Overloads Sub FiveDataMonthReportUpdateAsync(ByVal csn As Integer, ByVal monthReportStr As String, ByVal userState As Object)
        If (Me.onBeginFiveDataMonthReportUpdateDelegate Is Nothing) Then
            Me.onBeginFiveDataMonthReportUpdateDelegate = AddressOf Me.OnBeginFiveDataMonthReportUpdate
        End If
        If (Me.onEndFiveDataMonthReportUpdateDelegate Is Nothing) Then
            Me.onEndFiveDataMonthReportUpdateDelegate = AddressOf Me.OnEndFiveDataMonthReportUpdate
        End If
        If (Me.onFiveDataMonthReportUpdateCompletedDelegate Is Nothing) Then
            Me.onFiveDataMonthReportUpdateCompletedDelegate = AddressOf Me.OnFiveDataMonthReportUpdateCompleted
        End If
        ' InvokeAsync runs the begin adapter with the packed array. When the call finishes, it
        ' runs the end adapter and then invokes the completion delegate through the
        ' synchronization context captured for this operation. For example, csn 7 and "x" travel
        ' as {7, "x"} and are unpacked in that order.
        MyBase.InvokeAsync(Me.onBeginFiveDataMonthReportUpdateDelegate, New Object() {csn, monthReportStr}, Me.onEndFiveDataMonthReportUpdateDelegate, Me.onFiveDataMonthReportUpdateCompletedDelegate, userState)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FiveDataMonthReportAdd(ByVal request As VoiceBoxService.MainService.FiveDataMonthReportAddRequest) As VoiceBoxService.MainService.FiveDataMonthReportAddResponse Implements VoiceBoxService.MainService.MainServiceSoap.FiveDataMonthReportAdd
        Return MyBase.Channel.FiveDataMonthReportAdd(request)
    End Function
    
    ''' <summary>
    ''' Same wrapping as the update call: csn and monthReportStr fill a new Add request Body, and
    ''' only the result string is returned. Communication errors propagate to the caller as
    ''' exceptions.
    ''' </summary>
    Public Function FiveDataMonthReportAdd(ByVal csn As Integer, ByVal monthReportStr As String) As String
        Dim inValue As VoiceBoxService.MainService.FiveDataMonthReportAddRequest = New VoiceBoxService.MainService.FiveDataMonthReportAddRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataMonthReportAddRequestBody()
        inValue.Body.csn = csn
        inValue.Body.monthReportStr = monthReportStr
        ' The interface cast chooses the request/response implementation, not this flat overload.
        Dim retVal As VoiceBoxService.MainService.FiveDataMonthReportAddResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).FiveDataMonthReportAdd(inValue)
        Return retVal.Body.FiveDataMonthReportAddResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataMonthReportAdd(ByVal request As VoiceBoxService.MainService.FiveDataMonthReportAddRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginFiveDataMonthReportAdd
        Return MyBase.Channel.BeginFiveDataMonthReportAdd(request, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataMonthReportAdd(ByVal csn As Integer, ByVal monthReportStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.FiveDataMonthReportAddRequest = New VoiceBoxService.MainService.FiveDataMonthReportAddRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataMonthReportAddRequestBody()
        inValue.Body.csn = csn
        inValue.Body.monthReportStr = monthReportStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginFiveDataMonthReportAdd(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndFiveDataMonthReportAdd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataMonthReportAddResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndFiveDataMonthReportAdd
        Return MyBase.Channel.EndFiveDataMonthReportAdd(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndFiveDataMonthReportAdd(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.FiveDataMonthReportAddResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndFiveDataMonthReportAdd(result)
        Return retVal.Body.FiveDataMonthReportAddResult
    End Function
    
    ''' <summary>
    ''' Unpacks index 0 as csn and index 1 as monthReportStr, matching the array built in
    ''' FiveDataMonthReportAddAsync.
    ''' </summary>
    Private Function OnBeginFiveDataMonthReportAdd(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim monthReportStr As String = CType(inValues(1),String)
        Return Me.BeginFiveDataMonthReportAdd(csn, monthReportStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' One-element array, so the Completed event arguments find the result at index 0 of Results.
    ''' </summary>
    Private Function OnEndFiveDataMonthReportAdd(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndFiveDataMonthReportAdd(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raised only when a handler is subscribed to FiveDataMonthReportAddCompleted. Without one,
    ''' the finished call's result and any error are discarded.
    ''' </summary>
    Private Sub OnFiveDataMonthReportAddCompleted(ByVal state As Object)
        If (Not (Me.FiveDataMonthReportAddCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent FiveDataMonthReportAddCompleted(Me, New VoiceBoxService.MainService.FiveDataMonthReportAddCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub FiveDataMonthReportAddAsync(ByVal csn As Integer, ByVal monthReportStr As String)
        Me.FiveDataMonthReportAddAsync(csn, monthReportStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Delegates are cached on the first Add call. Each later call builds only a new argument
    ''' array.
    ''' </summary>
    Public Overloads Sub FiveDataMonthReportAddAsync(ByVal csn As Integer, ByVal monthReportStr As String, ByVal userState As Object)
        If (Me.onBeginFiveDataMonthReportAddDelegate Is Nothing) Then
            Me.onBeginFiveDataMonthReportAddDelegate = AddressOf Me.OnBeginFiveDataMonthReportAdd
        End If
        If (Me.onEndFiveDataMonthReportAddDelegate Is Nothing) Then
            Me.onEndFiveDataMonthReportAddDelegate = AddressOf Me.OnEndFiveDataMonthReportAdd
        End If
        If (Me.onFiveDataMonthReportAddCompletedDelegate Is Nothing) Then
            Me.onFiveDataMonthReportAddCompletedDelegate = AddressOf Me.OnFiveDataMonthReportAddCompleted
        End If
        ' The array order must stay in step with OnBeginFiveDataMonthReportAdd: csn first, then
        ' monthReportStr.
        MyBase.InvokeAsync(Me.onBeginFiveDataMonthReportAddDelegate, New Object() {csn, monthReportStr}, Me.onEndFiveDataMonthReportAddDelegate, Me.onFiveDataMonthReportAddCompletedDelegate, userState)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FiveDataDailyReportModify(ByVal request As VoiceBoxService.MainService.FiveDataDailyReportModifyRequest) As VoiceBoxService.MainService.FiveDataDailyReportModifyResponse Implements VoiceBoxService.MainService.MainServiceSoap.FiveDataDailyReportModify
        Return MyBase.Channel.FiveDataDailyReportModify(request)
    End Function
    
    ''' <summary>
    ''' Like the monthly calls, but the second value travels in the Body's dailyReportStr field. The
    ''' result string is returned as the service sent it.
    ''' </summary>
    Public Function FiveDataDailyReportModify(ByVal csn As Integer, ByVal dailyReportStr As String) As String
        Dim inValue As VoiceBoxService.MainService.FiveDataDailyReportModifyRequest = New VoiceBoxService.MainService.FiveDataDailyReportModifyRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataDailyReportModifyRequestBody()
        inValue.Body.csn = csn
        inValue.Body.dailyReportStr = dailyReportStr
        Dim retVal As VoiceBoxService.MainService.FiveDataDailyReportModifyResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).FiveDataDailyReportModify(inValue)
        Return retVal.Body.FiveDataDailyReportModifyResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataDailyReportModify(ByVal request As VoiceBoxService.MainService.FiveDataDailyReportModifyRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginFiveDataDailyReportModify
        Return MyBase.Channel.BeginFiveDataDailyReportModify(request, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataDailyReportModify(ByVal csn As Integer, ByVal dailyReportStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.FiveDataDailyReportModifyRequest = New VoiceBoxService.MainService.FiveDataDailyReportModifyRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataDailyReportModifyRequestBody()
        inValue.Body.csn = csn
        inValue.Body.dailyReportStr = dailyReportStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginFiveDataDailyReportModify(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndFiveDataDailyReportModify(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataDailyReportModifyResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndFiveDataDailyReportModify
        Return MyBase.Channel.EndFiveDataDailyReportModify(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndFiveDataDailyReportModify(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.FiveDataDailyReportModifyResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndFiveDataDailyReportModify(result)
        Return retVal.Body.FiveDataDailyReportModifyResult
    End Function
    
    ''' <summary>
    ''' Index 0 must be a boxed Integer csn and index 1 a String dailyReportStr. The String cast
    ''' accepts Nothing, so a null report string passes through to the request.
    ''' </summary>
    Private Function OnBeginFiveDataDailyReportModify(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim dailyReportStr As String = CType(inValues(1),String)
        Return Me.BeginFiveDataDailyReportModify(csn, dailyReportStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Result packed as a single element for InvokeAsync's Results.
    ''' </summary>
    Private Function OnEndFiveDataDailyReportModify(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndFiveDataDailyReportModify(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises FiveDataDailyReportModifyCompleted only when handlers exist, with the error,
    ''' cancellation flag and user state carried over unchanged.
    ''' </summary>
    Private Sub OnFiveDataDailyReportModifyCompleted(ByVal state As Object)
        If (Not (Me.FiveDataDailyReportModifyCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent FiveDataDailyReportModifyCompleted(Me, New VoiceBoxService.MainService.FiveDataDailyReportModifyCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub FiveDataDailyReportModifyAsync(ByVal csn As Integer, ByVal dailyReportStr As String)
        Me.FiveDataDailyReportModifyAsync(csn, dailyReportStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily creates and caches the three daily-report delegates, then starts the call with the
    ''' caller's user state.
    ''' </summary>
    Public Overloads Sub FiveDataDailyReportModifyAsync(ByVal csn As Integer, ByVal dailyReportStr As String, ByVal userState As Object)
        If (Me.onBeginFiveDataDailyReportModifyDelegate Is Nothing) Then
            Me.onBeginFiveDataDailyReportModifyDelegate = AddressOf Me.OnBeginFiveDataDailyReportModify
        End If
        If (Me.onEndFiveDataDailyReportModifyDelegate Is Nothing) Then
            Me.onEndFiveDataDailyReportModifyDelegate = AddressOf Me.OnEndFiveDataDailyReportModify
        End If
        If (Me.onFiveDataDailyReportModifyCompletedDelegate Is Nothing) Then
            Me.onFiveDataDailyReportModifyCompletedDelegate = AddressOf Me.OnFiveDataDailyReportModifyCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginFiveDataDailyReportModifyDelegate, New Object() {csn, dailyReportStr}, Me.onEndFiveDataDailyReportModifyDelegate, Me.onFiveDataDailyReportModifyCompletedDelegate, userState)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FiveDataCountReport(ByVal request As VoiceBoxService.MainService.FiveDataCountReportRequest) As VoiceBoxService.MainService.FiveDataCountReportResponse Implements VoiceBoxService.MainService.MainServiceSoap.FiveDataCountReport
        Return MyBase.Channel.FiveDataCountReport(request)
    End Function
    
    ''' <summary>
    ''' The second argument here is projName, not a report string. It is placed in the Body's
    ''' projName field next to csn.
    ''' </summary>
    Public Function FiveDataCountReport(ByVal csn As Integer, ByVal projName As String) As String
        Dim inValue As VoiceBoxService.MainService.FiveDataCountReportRequest = New VoiceBoxService.MainService.FiveDataCountReportRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataCountReportRequestBody()
        inValue.Body.csn = csn
        inValue.Body.projName = projName
        Dim retVal As VoiceBoxService.MainService.FiveDataCountReportResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).FiveDataCountReport(inValue)
        Return retVal.Body.FiveDataCountReportResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataCountReport(ByVal request As VoiceBoxService.MainService.FiveDataCountReportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginFiveDataCountReport
        Return MyBase.Channel.BeginFiveDataCountReport(request, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataCountReport(ByVal csn As Integer, ByVal projName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.FiveDataCountReportRequest = New VoiceBoxService.MainService.FiveDataCountReportRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataCountReportRequestBody()
        inValue.Body.csn = csn
        inValue.Body.projName = projName
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginFiveDataCountReport(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndFiveDataCountReport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataCountReportResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndFiveDataCountReport
        Return MyBase.Channel.EndFiveDataCountReport(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndFiveDataCountReport(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.FiveDataCountReportResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndFiveDataCountReport(result)
        Return retVal.Body.FiveDataCountReportResult
    End Function
    
    ''' <summary>
    ''' For a call such as FiveDataCountReportAsync(7, "A"), the array is {7, "A"}. Index 0 unboxes
    ''' to csn 7 and index 1 becomes projName "A".
    ''' </summary>
    Private Function OnBeginFiveDataCountReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim projName As String = CType(inValues(1),String)
        Return Me.BeginFiveDataCountReport(csn, projName, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Single result element for the Completed event arguments.
    ''' </summary>
    Private Function OnEndFiveDataCountReport(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndFiveDataCountReport(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Handlers read the result from the event arguments built from Results, and any failure from
    ''' e.Error.
    ''' </summary>
    Private Sub OnFiveDataCountReportCompleted(ByVal state As Object)
        If (Not (Me.FiveDataCountReportCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent FiveDataCountReportCompleted(Me, New VoiceBoxService.MainService.FiveDataCountReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub FiveDataCountReportAsync(ByVal csn As Integer, ByVal projName As String)
        Me.FiveDataCountReportAsync(csn, projName, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the count-report delegates once, then hands InvokeAsync the two-element argument
    ''' array.
    ''' </summary>
    Public Overloads Sub FiveDataCountReportAsync(ByVal csn As Integer, ByVal projName As String, ByVal userState As Object)
        If (Me.onBeginFiveDataCountReportDelegate Is Nothing) Then
            Me.onBeginFiveDataCountReportDelegate = AddressOf Me.OnBeginFiveDataCountReport
        End If
        If (Me.onEndFiveDataCountReportDelegate Is Nothing) Then
            Me.onEndFiveDataCountReportDelegate = AddressOf Me.OnEndFiveDataCountReport
        End If
        If (Me.onFiveDataCountReportCompletedDelegate Is Nothing) Then
            Me.onFiveDataCountReportCompletedDelegate = AddressOf Me.OnFiveDataCountReportCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginFiveDataCountReportDelegate, New Object() {csn, projName}, Me.onEndFiveDataCountReportDelegate, Me.onFiveDataCountReportCompletedDelegate, userState)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetPlanetDataByFivedatanum(ByVal request As VoiceBoxService.MainService.GetPlanetDataByFivedatanumRequest) As VoiceBoxService.MainService.GetPlanetDataByFivedatanumResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetPlanetDataByFivedatanum
        Return MyBase.Channel.GetPlanetDataByFivedatanum(request)
    End Function
    
    ''' <summary>
    ''' Copies all six arguments into the request Body by name: one string, three flags and two
    ''' ULong time values. No arguments are checked here, so the service sees statTime and endTime
    ''' exactly as given.
    ''' </summary>
    Public Function GetPlanetDataByFivedatanum(ByVal fiveDataNum As String, ByVal downloadZero As Boolean, ByVal isReal As Boolean, ByVal isContainsInvalid As Boolean, ByVal statTime As ULong, ByVal endTime As ULong) As String
        Dim inValue As VoiceBoxService.MainService.GetPlanetDataByFivedatanumRequest = New VoiceBoxService.MainService.GetPlanetDataByFivedatanumRequest()
        inValue.Body = New VoiceBoxService.MainService.GetPlanetDataByFivedatanumRequestBody()
        inValue.Body.fiveDataNum = fiveDataNum
        inValue.Body.downloadZero = downloadZero
        inValue.Body.isReal = isReal
        inValue.Body.isContainsInvalid = isContainsInvalid
        inValue.Body.statTime = statTime
        inValue.Body.endTime = endTime
        Dim retVal As VoiceBoxService.MainService.GetPlanetDataByFivedatanumResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetPlanetDataByFivedatanum(inValue)
        Return retVal.Body.GetPlanetDataByFivedatanumResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetPlanetDataByFivedatanum(ByVal request As VoiceBoxService.MainService.GetPlanetDataByFivedatanumRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetPlanetDataByFivedatanum
        Return MyBase.Channel.BeginGetPlanetDataByFivedatanum(request, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetPlanetDataByFivedatanum(ByVal fiveDataNum As String, ByVal downloadZero As Boolean, ByVal isReal As Boolean, ByVal isContainsInvalid As Boolean, ByVal statTime As ULong, ByVal endTime As ULong, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetPlanetDataByFivedatanumRequest = New VoiceBoxService.MainService.GetPlanetDataByFivedatanumRequest()
        inValue.Body = New VoiceBoxService.MainService.GetPlanetDataByFivedatanumRequestBody()
        inValue.Body.fiveDataNum = fiveDataNum
        inValue.Body.downloadZero = downloadZero
        inValue.Body.isReal = isReal
        inValue.Body.isContainsInvalid = isContainsInvalid
        inValue.Body.statTime = statTime
        inValue.Body.endTime = endTime
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetPlanetDataByFivedatanum(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetPlanetDataByFivedatanum(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetPlanetDataByFivedatanumResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetPlanetDataByFivedatanum
        Return MyBase.Channel.EndGetPlanetDataByFivedatanum(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetPlanetDataByFivedatanum(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetPlanetDataByFivedatanumResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetPlanetDataByFivedatanum(result)
        Return retVal.Body.GetPlanetDataByFivedatanumResult
    End Function
    
    ''' <summary>
    ''' Positional unpacking of six values in the order packed by GetPlanetDataByFivedatanumAsync.
    ''' For statTime 100 and endTime 200, indexes 4 and 5 hold boxed ULong values 100 and 200. Under
    ''' Option Strict a boxed value of another type, such as an Integer, fails these casts.
    ''' </summary>
    Private Function OnBeginGetPlanetDataByFivedatanum(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim fiveDataNum As String = CType(inValues(0),String)
        Dim downloadZero As Boolean = CType(inValues(1),Boolean)
        Dim isReal As Boolean = CType(inValues(2),Boolean)
        Dim isContainsInvalid As Boolean = CType(inValues(3),Boolean)
        Dim statTime As ULong = CType(inValues(4),ULong)
        Dim endTime As ULong = CType(inValues(5),ULong)
        Return Me.BeginGetPlanetDataByFivedatanum(fiveDataNum, downloadZero, isReal, isContainsInvalid, statTime, endTime, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the query result for InvokeAsync's Results array.
    ''' </summary>
    Private Function OnEndGetPlanetDataByFivedatanum(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetPlanetDataByFivedatanum(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetPlanetDataByFivedatanumCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnGetPlanetDataByFivedatanumCompleted(ByVal state As Object)
        If (Not (Me.GetPlanetDataByFivedatanumCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetPlanetDataByFivedatanumCompleted(Me, New VoiceBoxService.MainService.GetPlanetDataByFivedatanumCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub GetPlanetDataByFivedatanumAsync(ByVal fiveDataNum As String, ByVal downloadZero As Boolean, ByVal isReal As Boolean, ByVal isContainsInvalid As Boolean, ByVal statTime As ULong, ByVal endTime As ULong)
        Me.GetPlanetDataByFivedatanumAsync(fiveDataNum, downloadZero, isReal, isContainsInvalid, statTime, endTime, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based planet-data query. The delegates are cached on first use, and the six arguments
    ''' plus userState are passed to InvokeAsync.
    ''' </summary>
    Public Overloads Sub GetPlanetDataByFivedatanumAsync(ByVal fiveDataNum As String, ByVal downloadZero As Boolean, ByVal isReal As Boolean, ByVal isContainsInvalid As Boolean, ByVal statTime As ULong, ByVal endTime As ULong, ByVal userState As Object)
        If (Me.onBeginGetPlanetDataByFivedatanumDelegate Is Nothing) Then
            Me.onBeginGetPlanetDataByFivedatanumDelegate = AddressOf Me.OnBeginGetPlanetDataByFivedatanum
        End If
        If (Me.onEndGetPlanetDataByFivedatanumDelegate Is Nothing) Then
            Me.onEndGetPlanetDataByFivedatanumDelegate = AddressOf Me.OnEndGetPlanetDataByFivedatanum
        End If
        If (Me.onGetPlanetDataByFivedatanumCompletedDelegate Is Nothing) Then
            Me.onGetPlanetDataByFivedatanumCompletedDelegate = AddressOf Me.OnGetPlanetDataByFivedatanumCompleted
        End If
        ' The six-element array must keep the order fiveDataNum, downloadZero, isReal,
        ' isContainsInvalid, statTime, endTime, because OnBeginGetPlanetDataByFivedatanum reads by
        ' index. Swapping the two Boolean flags would compile and run but send the wrong values.
        MyBase.InvokeAsync(Me.onBeginGetPlanetDataByFivedatanumDelegate, New Object() {fiveDataNum, downloadZero, isReal, isContainsInvalid, statTime, endTime}, Me.onEndGetPlanetDataByFivedatanumDelegate, Me.onGetPlanetDataByFivedatanumCompletedDelegate, userState)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function WuLiuStoreQueryByStoreId(ByVal request As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdRequest) As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdResponse Implements VoiceBoxService.MainService.MainServiceSoap.WuLiuStoreQueryByStoreId
        Return MyBase.Channel.WuLiuStoreQueryByStoreId(request)
    End Function
    
    ''' <summary>
    ''' Puts csn and StoreID into the request Body and returns the string from the response Body.
    ''' Exceptions from the channel reach the caller.
    ''' </summary>
    Public Function WuLiuStoreQueryByStoreId(ByVal csn As Integer, ByVal StoreID As String) As String
        Dim inValue As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdRequest = New VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdRequest()
        inValue.Body = New VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdRequestBody()
        inValue.Body.csn = csn
        inValue.Body.StoreID = StoreID
        Dim retVal As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).WuLiuStoreQueryByStoreId(inValue)
        Return retVal.Body.WuLiuStoreQueryByStoreIdResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginWuLiuStoreQueryByStoreId(ByVal request As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginWuLiuStoreQueryByStoreId
        Return MyBase.Channel.BeginWuLiuStoreQueryByStoreId(request, callback, asyncState)
    End Function
    
End Class

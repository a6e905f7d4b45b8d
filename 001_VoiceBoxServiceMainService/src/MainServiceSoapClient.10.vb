' Client-side proxy methods for a SOAP service, built on WCF's ClientBase. Each remote operation
' has three synchronous-style entry points: a request-object method that goes straight to the
' channel, a flat-parameter wrapper that builds the request body and returns only the result
' string, and a Begin/End pair in the IAsyncResult pattern. For the event-based pattern, an
' XxxAsync method packs its arguments into an object array and hands three cached delegates to
' ClientBase.InvokeAsync. The OnBegin delegate unpacks that array by position and calls Begin,
' OnEnd calls End and wraps the string in a one-element array, and OnCompleted converts the base
' event args into the operation's own completed args and raises its event. The delegate fields and
' events are per-instance state of the class, and the array order in each XxxAsync must match the
' indexes its OnBegin reads.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Starts the event-based TaxiQueryJiFeiRecord call. Each of the three delegate fields is
    ''' filled on first use and reused on later calls. InvokeAsync receives the arguments as
    ''' {centersn, tid, startTime, endTime, FeaType}, and whatever unpacks inValues must read them
    ''' back by these same indexes.
    ''' </summary>
    Public Overloads Sub TaxiQueryJiFeiRecordAsync(ByVal centersn As Integer, ByVal tid As String, ByVal startTime As Double, ByVal endTime As Double, ByVal FeaType As Integer, ByVal userState As Object)
        If (Me.onBeginTaxiQueryJiFeiRecordDelegate Is Nothing) Then
            Me.onBeginTaxiQueryJiFeiRecordDelegate = AddressOf Me.OnBeginTaxiQueryJiFeiRecord
        End If
        If (Me.onEndTaxiQueryJiFeiRecordDelegate Is Nothing) Then
            Me.onEndTaxiQueryJiFeiRecordDelegate = AddressOf Me.OnEndTaxiQueryJiFeiRecord
        End If
        If (Me.onTaxiQueryJiFeiRecordCompletedDelegate Is Nothing) Then
            Me.onTaxiQueryJiFeiRecordCompletedDelegate = AddressOf Me.OnTaxiQueryJiFeiRecordCompleted
        End If
        ' userState is carried through to the completed event args, so a caller running several
        ' overlapping calls can tell their completions apart.
        MyBase.InvokeAsync(Me.onBeginTaxiQueryJiFeiRecordDelegate, New Object() {centersn, tid, startTime, endTime, FeaType}, Me.onEndTaxiQueryJiFeiRecordDelegate, Me.onTaxiQueryJiFeiRecordCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface implementation for TaxiQueryAckTotalLog. The typed request goes unchanged to the
    ''' WCF channel, which sends it and blocks until the reply arrives. EditorBrowsable Advanced
    ''' only hides the member from IntelliSense; it stays callable.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TaxiQueryAckTotalLog(ByVal request As VoiceBoxService.MainService.TaxiQueryAckTotalLogRequest) As VoiceBoxService.MainService.TaxiQueryAckTotalLogResponse Implements VoiceBoxService.MainService.MainServiceSoap.TaxiQueryAckTotalLog
        Return MyBase.Channel.TaxiQueryAckTotalLog(request)
    End Function
    
    ''' <summary>
    ''' Flat-parameter wrapper: attaches a fresh body, copies the three values in, sends the request
    ''' through the interface method and returns the result string. For example,
    ''' TaxiQueryAckTotalLog(3, 100.0, 200.0) sends a body with centersn=3, startTime=100.0,
    ''' endTime=200.0.
    ''' </summary>
    Public Function TaxiQueryAckTotalLog(ByVal centersn As Integer, ByVal startTime As Double, ByVal endTime As Double) As String
        Dim inValue As VoiceBoxService.MainService.TaxiQueryAckTotalLogRequest = New VoiceBoxService.MainService.TaxiQueryAckTotalLogRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiQueryAckTotalLogRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        ' The cast to the service interface routes the call through the interface implementation
        ' above, which forwards it to the channel. Nothing is caught here, so communication and
        ' fault exceptions from the channel reach the caller.
        Dim retVal As VoiceBoxService.MainService.TaxiQueryAckTotalLogResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TaxiQueryAckTotalLog(inValue)
        ' The response body is dereferenced directly, so a response whose Body is Nothing raises a
        ' NullReferenceException here rather than returning Nothing.
        Return retVal.Body.TaxiQueryAckTotalLogResult
    End Function
    
    ''' <summary>
    ''' Starts the call on the channel and returns at once. callback runs when the reply is ready,
    ''' asyncState comes back through the returned IAsyncResult, and that same IAsyncResult must be
    ''' passed to End.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiQueryAckTotalLog(ByVal request As VoiceBoxService.MainService.TaxiQueryAckTotalLogRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTaxiQueryAckTotalLog
        Return MyBase.Channel.BeginTaxiQueryAckTotalLog(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat-parameter Begin: builds the request just as the synchronous wrapper does, then starts
    ''' it through the interface, so the call can be finished by either End method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiQueryAckTotalLog(ByVal centersn As Integer, ByVal startTime As Double, ByVal endTime As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TaxiQueryAckTotalLogRequest = New VoiceBoxService.MainService.TaxiQueryAckTotalLogRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiQueryAckTotalLogRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTaxiQueryAckTotalLog(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Named apart from EndTaxiQueryAckTotalLog below because both take only an IAsyncResult, and
    ''' Visual Basic cannot overload on return type alone. The Implements clause binds it to the
    ''' interface's End member, which is how the code here reaches it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndTaxiQueryAckTotalLog(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiQueryAckTotalLogResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTaxiQueryAckTotalLog
        Return MyBase.Channel.EndTaxiQueryAckTotalLog(result)
    End Function
    
    ''' <summary>
    ''' Finishes a call started by either Begin overload and unwraps the result string. The cast is
    ''' what reaches the renamed interface method; calling EndTaxiQueryAckTotalLog on Me would bind
    ''' back to this function. Errors from the remote call are thrown here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTaxiQueryAckTotalLog(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TaxiQueryAckTotalLogResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTaxiQueryAckTotalLog(result)
        Return retVal.Body.TaxiQueryAckTotalLogResult
    End Function
    
    ''' <summary>
    ''' Begin delegate for InvokeAsync: reads index 0 as centersn and indexes 1 and 2 as the times,
    ''' matching the array built in TaxiQueryAckTotalLogAsync. If the order drifts, CType from
    ''' Object either converts silently (a boxed Double becomes a rounded Integer) or throws
    ''' InvalidCastException.
    ''' </summary>
    Private Function OnBeginTaxiQueryAckTotalLog(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim startTime As Double = CType(inValues(1),Double)
        Dim endTime As Double = CType(inValues(2),Double)
        Return Me.BeginTaxiQueryAckTotalLog(centersn, startTime, endTime, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End delegate: the one-element array it returns becomes Results in the args that InvokeAsync
    ''' hands to OnTaxiQueryAckTotalLogCompleted.
    ''' </summary>
    Private Function OnEndTaxiQueryAckTotalLog(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTaxiQueryAckTotalLog(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback: the state is the base InvokeAsyncCompletedEventArgs. Its Results,
    ''' Error, Cancelled and UserState are copied into the operation-specific args, so handlers see
    ''' failures through Error instead of an exception.
    ''' </summary>
    Private Sub OnTaxiQueryAckTotalLogCompleted(ByVal state As Object)
        ' Not applies to the whole Is comparison, so the event is raised only when the event's
        ' backing field holds at least one handler; with no subscriber the result is dropped.
        If (Not (Me.TaxiQueryAckTotalLogCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TaxiQueryAckTotalLogCompleted(Me, New VoiceBoxService.MainService.TaxiQueryAckTotalLogCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without userState; it passes Nothing, so handlers see a null UserState and cannot
    ''' tell concurrent calls apart by it.
    ''' </summary>
    Public Overloads Sub TaxiQueryAckTotalLogAsync(ByVal centersn As Integer, ByVal startTime As Double, ByVal endTime As Double)
        Me.TaxiQueryAckTotalLogAsync(centersn, startTime, endTime, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based start for TaxiQueryAckTotalLog. InvokeAsync calls OnBegin, then OnEnd when the
    ''' reply arrives, and posts OnCompleted through the AsyncOperation it creates for userState.
    ''' The array {centersn, startTime, endTime} fixes indexes 0 to 2 for
    ''' OnBeginTaxiQueryAckTotalLog.
    ''' </summary>
    Public Overloads Sub TaxiQueryAckTotalLogAsync(ByVal centersn As Integer, ByVal startTime As Double, ByVal endTime As Double, ByVal userState As Object)
        If (Me.onBeginTaxiQueryAckTotalLogDelegate Is Nothing) Then
            Me.onBeginTaxiQueryAckTotalLogDelegate = AddressOf Me.OnBeginTaxiQueryAckTotalLog
        End If
        If (Me.onEndTaxiQueryAckTotalLogDelegate Is Nothing) Then
            Me.onEndTaxiQueryAckTotalLogDelegate = AddressOf Me.OnEndTaxiQueryAckTotalLog
        End If
        If (Me.onTaxiQueryAckTotalLogCompletedDelegate Is Nothing) Then
            Me.onTaxiQueryAckTotalLogCompletedDelegate = AddressOf Me.OnTaxiQueryAckTotalLogCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginTaxiQueryAckTotalLogDelegate, New Object() {centersn, startTime, endTime}, Me.onEndTaxiQueryAckTotalLogDelegate, Me.onTaxiQueryAckTotalLogCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Report operation following the same pattern, with an extra tag string; the request object is
    ''' passed to the channel as is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TaxiQueryAckTotalReport(ByVal request As VoiceBoxService.MainService.TaxiQueryAckTotalReportRequest) As VoiceBoxService.MainService.TaxiQueryAckTotalReportResponse Implements VoiceBoxService.MainService.MainServiceSoap.TaxiQueryAckTotalReport
        Return MyBase.Channel.TaxiQueryAckTotalReport(request)
    End Function
    
    ''' <summary>
    ''' Builds a body with centersn, startTime, endTime and tag, then returns the result string from
    ''' the response. tag is copied as given, so Nothing is sent just as the serializer handles a
    ''' null string.
    ''' </summary>
    Public Function TaxiQueryAckTotalReport(ByVal centersn As Integer, ByVal startTime As Double, ByVal endTime As Double, ByVal tag As String) As String
        Dim inValue As VoiceBoxService.MainService.TaxiQueryAckTotalReportRequest = New VoiceBoxService.MainService.TaxiQueryAckTotalReportRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiQueryAckTotalReportRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.tag = tag
        Dim retVal As VoiceBoxService.MainService.TaxiQueryAckTotalReportResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TaxiQueryAckTotalReport(inValue)
        Return retVal.Body.TaxiQueryAckTotalReportResult
    End Function
    
    ''' <summary>
    ''' Starts the report call on the channel. It is finished with either End overload below, using
    ''' the IAsyncResult returned here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiQueryAckTotalReport(ByVal request As VoiceBoxService.MainService.TaxiQueryAckTotalReportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTaxiQueryAckTotalReport
        Return MyBase.Channel.BeginTaxiQueryAckTotalReport(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Same body construction as the synchronous report wrapper, with callback and asyncState
    ''' passed through untouched.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiQueryAckTotalReport(ByVal centersn As Integer, ByVal startTime As Double, ByVal endTime As Double, ByVal tag As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TaxiQueryAckTotalReportRequest = New VoiceBoxService.MainService.TaxiQueryAckTotalReportRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiQueryAckTotalReportRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.tag = tag
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTaxiQueryAckTotalReport(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed for the same reason as the other interface End members: it would otherwise clash
    ''' with the string-returning EndTaxiQueryAckTotalReport, which has the same parameter list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndTaxiQueryAckTotalReport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiQueryAckTotalReportResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTaxiQueryAckTotalReport
        Return MyBase.Channel.EndTaxiQueryAckTotalReport(result)
    End Function
    
    ''' <summary>
    ''' Completes the report call through the interface method and returns only the result string;
    ''' any error from the call is thrown here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTaxiQueryAckTotalReport(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TaxiQueryAckTotalReportResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTaxiQueryAckTotalReport(result)
        Return retVal.Body.TaxiQueryAckTotalReportResult
    End Function
    
    ''' <summary>
    ''' Unpacks four positions: 0 centersn, 1 startTime, 2 endTime, 3 tag. CType of a Nothing
    ''' element gives Nothing for tag but 0 for centersn, so a missing entry does not fail here.
    ''' </summary>
    Private Function OnBeginTaxiQueryAckTotalReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim startTime As Double = CType(inValues(1),Double)
        Dim endTime As Double = CType(inValues(2),Double)
        Dim tag As String = CType(inValues(3),String)
        Return Me.BeginTaxiQueryAckTotalReport(centersn, startTime, endTime, tag, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the report string for InvokeAsync, which exposes it as Results[0] to the completed
    ''' args.
    ''' </summary>
    Private Function OnEndTaxiQueryAckTotalReport(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTaxiQueryAckTotalReport(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises TaxiQueryAckTotalReportCompleted only when a handler is attached, converting the base
    ''' args the same way as the total-log callback does.
    ''' </summary>
    Private Sub OnTaxiQueryAckTotalReportCompleted(ByVal state As Object)
        If (Not (Me.TaxiQueryAckTotalReportCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TaxiQueryAckTotalReportCompleted(Me, New VoiceBoxService.MainService.TaxiQueryAckTotalReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' No-userState overload; it forwards Nothing as the state.
    ''' </summary>
    Public Overloads Sub TaxiQueryAckTotalReportAsync(ByVal centersn As Integer, ByVal startTime As Double, ByVal endTime As Double, ByVal tag As String)
        Me.TaxiQueryAckTotalReportAsync(centersn, startTime, endTime, tag, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily creates the three report delegates once per client instance, then starts the call
    ''' through InvokeAsync.
    ''' </summary>
    Public Overloads Sub TaxiQueryAckTotalReportAsync(ByVal centersn As Integer, ByVal startTime As Double, ByVal endTime As Double, ByVal tag As String, ByVal userState As Object)
        If (Me.onBeginTaxiQueryAckTotalReportDelegate Is Nothing) Then
            Me.onBeginTaxiQueryAckTotalReportDelegate = AddressOf Me.OnBeginTaxiQueryAckTotalReport
        End If
        If (Me.onEndTaxiQueryAckTotalReportDelegate Is Nothing) Then
            Me.onEndTaxiQueryAckTotalReportDelegate = AddressOf Me.OnEndTaxiQueryAckTotalReport
        End If
        If (Me.onTaxiQueryAckTotalReportCompletedDelegate Is Nothing) Then
            Me.onTaxiQueryAckTotalReportCompletedDelegate = AddressOf Me.OnTaxiQueryAckTotalReportCompleted
        End If
        ' Example: TaxiQueryAckTotalReportAsync(7, 10.0, 20.0, "x", st) builds {7, 10.0, 20.0,
        ' "x"}, OnBeginTaxiQueryAckTotalReport reads "x" from index 3, and handlers later receive
        ' st as UserState.
        MyBase.InvokeAsync(Me.onBeginTaxiQueryAckTotalReportDelegate, New Object() {centersn, startTime, endTime, tag}, Me.onEndTaxiQueryAckTotalReportDelegate, Me.onTaxiQueryAckTotalReportCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' SMS-count operation: the request object goes to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TaxiQueryAckSmsCount(ByVal request As VoiceBoxService.MainService.TaxiQueryAckSmsCountRequest) As VoiceBoxService.MainService.TaxiQueryAckSmsCountResponse Implements VoiceBoxService.MainService.MainServiceSoap.TaxiQueryAckSmsCount
        Return MyBase.Channel.TaxiQueryAckSmsCount(request)
    End Function
    
    ''' <summary>
    ''' Six values go into the body: centersn, the two times, callSrc, tidListStr and ackSmsType.
    ''' tidListStr is sent as one string with no splitting or checking here.
    ''' </summary>
    Public Function TaxiQueryAckSmsCount(ByVal centersn As Integer, ByVal startTime As Double, ByVal endTime As Double, ByVal callSrc As Integer, ByVal tidListStr As String, ByVal ackSmsType As Integer) As String
        Dim inValue As VoiceBoxService.MainService.TaxiQueryAckSmsCountRequest = New VoiceBoxService.MainService.TaxiQueryAckSmsCountRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiQueryAckSmsCountRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.callSrc = callSrc
        inValue.Body.tidListStr = tidListStr
        inValue.Body.ackSmsType = ackSmsType
        ' Routed through the interface implementation like the other synchronous wrappers; the
        ' string result is taken from the response body.
        Dim retVal As VoiceBoxService.MainService.TaxiQueryAckSmsCountResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TaxiQueryAckSmsCount(inValue)
        Return retVal.Body.TaxiQueryAckSmsCountResult
    End Function
    
    ''' <summary>
    ''' Starts the SMS-count call on the channel; the returned IAsyncResult must be given to an
    ''' EndTaxiQueryAckSmsCount method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiQueryAckSmsCount(ByVal request As VoiceBoxService.MainService.TaxiQueryAckSmsCountRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTaxiQueryAckSmsCount
        Return MyBase.Channel.BeginTaxiQueryAckSmsCount(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the same six-field body as the synchronous wrapper before starting the call through
    ''' the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiQueryAckSmsCount(ByVal centersn As Integer, ByVal startTime As Double, ByVal endTime As Double, ByVal callSrc As Integer, ByVal tidListStr As String, ByVal ackSmsType As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TaxiQueryAckSmsCountRequest = New VoiceBoxService.MainService.TaxiQueryAckSmsCountRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiQueryAckSmsCountRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.callSrc = callSrc
        inValue.Body.tidListStr = tidListStr
        inValue.Body.ackSmsType = ackSmsType
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTaxiQueryAckSmsCount(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Interface End member, renamed so it can coexist with the string-returning
    ''' EndTaxiQueryAckSmsCount that has the same parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndTaxiQueryAckSmsCount(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiQueryAckSmsCountResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTaxiQueryAckSmsCount
        Return MyBase.Channel.EndTaxiQueryAckSmsCount(result)
    End Function
    
    ''' <summary>
    ''' Finishes the SMS-count call and unwraps its result string; remote errors are thrown here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTaxiQueryAckSmsCount(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TaxiQueryAckSmsCountResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTaxiQueryAckSmsCount(result)
        Return retVal.Body.TaxiQueryAckSmsCountResult
    End Function
    
    ''' <summary>
    ''' Positions 0 to 5 map to centersn, startTime, endTime, callSrc, tidListStr and ackSmsType.
    ''' For {5, 1.0, 2.0, 1, "a", 2}, index 4 yields "a" and index 5 yields 2; swapping 3 and 4
    ''' would convert the Integer to a string and then fail on "a".
    ''' </summary>
    Private Function OnBeginTaxiQueryAckSmsCount(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim startTime As Double = CType(inValues(1),Double)
        Dim endTime As Double = CType(inValues(2),Double)
        Dim callSrc As Integer = CType(inValues(3),Integer)
        Dim tidListStr As String = CType(inValues(4),String)
        Dim ackSmsType As Integer = CType(inValues(5),Integer)
        Return Me.BeginTaxiQueryAckSmsCount(centersn, startTime, endTime, callSrc, tidListStr, ackSmsType, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Single-element array so the completed args can expose the SMS-count string as their only
    ''' result.
    ''' </summary>
    Private Function OnEndTaxiQueryAckSmsCount(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTaxiQueryAckSmsCount(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raised only for subscribed handlers; otherwise the finished result is discarded.
    ''' </summary>
    Private Sub OnTaxiQueryAckSmsCountCompleted(ByVal state As Object)
        If (Not (Me.TaxiQueryAckSmsCountCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TaxiQueryAckSmsCountCompleted(Me, New VoiceBoxService.MainService.TaxiQueryAckSmsCountCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' No-userState overload; it forwards Nothing.
    ''' </summary>
    Public Overloads Sub TaxiQueryAckSmsCountAsync(ByVal centersn As Integer, ByVal startTime As Double, ByVal endTime As Double, ByVal callSrc As Integer, ByVal tidListStr As String, ByVal ackSmsType As Integer)
        Me.TaxiQueryAckSmsCountAsync(centersn, startTime, endTime, callSrc, tidListStr, ackSmsType, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the SMS-count delegates on first use, then passes the six arguments to InvokeAsync
    ''' in the order OnBeginTaxiQueryAckSmsCount reads them.
    ''' </summary>
    Public Overloads Sub TaxiQueryAckSmsCountAsync(ByVal centersn As Integer, ByVal startTime As Double, ByVal endTime As Double, ByVal callSrc As Integer, ByVal tidListStr As String, ByVal ackSmsType As Integer, ByVal userState As Object)
        If (Me.onBeginTaxiQueryAckSmsCountDelegate Is Nothing) Then
            Me.onBeginTaxiQueryAckSmsCountDelegate = AddressOf Me.OnBeginTaxiQueryAckSmsCount
        End If
        If (Me.onEndTaxiQueryAckSmsCountDelegate Is Nothing) Then
            Me.onEndTaxiQueryAckSmsCountDelegate = AddressOf Me.OnEndTaxiQueryAckSmsCount
        End If
        If (Me.onTaxiQueryAckSmsCountCompletedDelegate Is Nothing) Then
            Me.onTaxiQueryAckSmsCountCompletedDelegate = AddressOf Me.OnTaxiQueryAckSmsCountCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginTaxiQueryAckSmsCountDelegate, New Object() {centersn, startTime, endTime, callSrc, tidListStr, ackSmsType}, Me.onEndTaxiQueryAckSmsCountDelegate, Me.onTaxiQueryAckSmsCountCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' SMS-list operation with the same parameter shape as the count operation but a separate
    ''' request, response and result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TaxiQueryAckSmsList(ByVal request As VoiceBoxService.MainService.TaxiQueryAckSmsListRequest) As VoiceBoxService.MainService.TaxiQueryAckSmsListResponse Implements VoiceBoxService.MainService.MainServiceSoap.TaxiQueryAckSmsList
        Return MyBase.Channel.TaxiQueryAckSmsList(request)
    End Function
    
    ''' <summary>
    ''' Same six body fields as the count wrapper; only the request type and the result member
    ''' differ, so the two wrappers must be changed together if the shared parameters change.
    ''' </summary>
    Public Function TaxiQueryAckSmsList(ByVal centersn As Integer, ByVal startTime As Double, ByVal endTime As Double, ByVal callSrc As Integer, ByVal tidListStr As String, ByVal ackSmsType As Integer) As String
        Dim inValue As VoiceBoxService.MainService.TaxiQueryAckSmsListRequest = New VoiceBoxService.MainService.TaxiQueryAckSmsListRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiQueryAckSmsListRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.callSrc = callSrc
        inValue.Body.tidListStr = tidListStr
        inValue.Body.ackSmsType = ackSmsType
        Dim retVal As VoiceBoxService.MainService.TaxiQueryAckSmsListResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TaxiQueryAckSmsList(inValue)
        Return retVal.Body.TaxiQueryAckSmsListResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiQueryAckSmsList(ByVal request As VoiceBoxService.MainService.TaxiQueryAckSmsListRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTaxiQueryAckSmsList
        Return MyBase.Channel.BeginTaxiQueryAckSmsList(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts the list call on the channel with the six-field body built in the same order as the
    ''' synchronous wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiQueryAckSmsList(ByVal centersn As Integer, ByVal startTime As Double, ByVal endTime As Double, ByVal callSrc As Integer, ByVal tidListStr As String, ByVal ackSmsType As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TaxiQueryAckSmsListRequest = New VoiceBoxService.MainService.TaxiQueryAckSmsListRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiQueryAckSmsListRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.callSrc = callSrc
        inValue.Body.tidListStr = tidListStr
        inValue.Body.ackSmsType = ackSmsType
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTaxiQueryAckSmsList(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed interface End member; it avoids a clash with the string-returning
    ''' EndTaxiQueryAckSmsList.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndTaxiQueryAckSmsList(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiQueryAckSmsListResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTaxiQueryAckSmsList
        Return MyBase.Channel.EndTaxiQueryAckSmsList(result)
    End Function
    
    ''' <summary>
    ''' Finishes the list call and returns its result string; remote errors are thrown here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTaxiQueryAckSmsList(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TaxiQueryAckSmsListResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTaxiQueryAckSmsList(result)
        Return retVal.Body.TaxiQueryAckSmsListResult
    End Function
    
    ''' <summary>
    ''' Reads the same six positions as the count OnBegin, and must match the array built in
    ''' TaxiQueryAckSmsListAsync.
    ''' </summary>
    Private Function OnBeginTaxiQueryAckSmsList(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim startTime As Double = CType(inValues(1),Double)
        Dim endTime As Double = CType(inValues(2),Double)
        Dim callSrc As Integer = CType(inValues(3),Integer)
        Dim tidListStr As String = CType(inValues(4),String)
        Dim ackSmsType As Integer = CType(inValues(5),Integer)
        Return Me.BeginTaxiQueryAckSmsList(centersn, startTime, endTime, callSrc, tidListStr, ackSmsType, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the list string for InvokeAsync's Results.
    ''' </summary>
    Private Function OnEndTaxiQueryAckSmsList(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTaxiQueryAckSmsList(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Builds TaxiQueryAckSmsListCompletedEventArgs from the base args and raises the event when a
    ''' handler exists.
    ''' </summary>
    Private Sub OnTaxiQueryAckSmsListCompleted(ByVal state As Object)
        If (Not (Me.TaxiQueryAckSmsListCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TaxiQueryAckSmsListCompleted(Me, New VoiceBoxService.MainService.TaxiQueryAckSmsListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' No-userState overload; it forwards Nothing.
    ''' </summary>
    Public Overloads Sub TaxiQueryAckSmsListAsync(ByVal centersn As Integer, ByVal startTime As Double, ByVal endTime As Double, ByVal callSrc As Integer, ByVal tidListStr As String, ByVal ackSmsType As Integer)
        Me.TaxiQueryAckSmsListAsync(centersn, startTime, endTime, callSrc, tidListStr, ackSmsType, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the three list delegates once per client instance, then starts the call with the
    ''' arguments packed in OnBegin's index order.
    ''' </summary>
    Public Overloads Sub TaxiQueryAckSmsListAsync(ByVal centersn As Integer, ByVal startTime As Double, ByVal endTime As Double, ByVal callSrc As Integer, ByVal tidListStr As String, ByVal ackSmsType As Integer, ByVal userState As Object)
        If (Me.onBeginTaxiQueryAckSmsListDelegate Is Nothing) Then
            Me.onBeginTaxiQueryAckSmsListDelegate = AddressOf Me.OnBeginTaxiQueryAckSmsList
        End If
        If (Me.onEndTaxiQueryAckSmsListDelegate Is Nothing) Then
            Me.onEndTaxiQueryAckSmsListDelegate = AddressOf Me.OnEndTaxiQueryAckSmsList
        End If
        If (Me.onTaxiQueryAckSmsListCompletedDelegate Is Nothing) Then
            Me.onTaxiQueryAckSmsListCompletedDelegate = AddressOf Me.OnTaxiQueryAckSmsListCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginTaxiQueryAckSmsListDelegate, New Object() {centersn, startTime, endTime, callSrc, tidListStr, ackSmsType}, Me.onEndTaxiQueryAckSmsListDelegate, Me.onTaxiQueryAckSmsListCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' SMS-send operation: the request goes to the channel unchanged and the call blocks until the
    ''' service replies.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TaxiSendSmsLcqxt(ByVal request As VoiceBoxService.MainService.TaxiSendSmsLcqxtRequest) As VoiceBoxService.MainService.TaxiSendSmsLcqxtResponse Implements VoiceBoxService.MainService.MainServiceSoap.TaxiSendSmsLcqxt
        Return MyBase.Channel.TaxiSendSmsLcqxt(request)
    End Function
    
    ''' <summary>
    ''' Wraps a Long key and three strings into the send body and returns the service's result
    ''' string. sendDateStr is passed as text, so no date parsing or formatting happens here.
    ''' </summary>
    Public Function TaxiSendSmsLcqxt(ByVal key As Long, ByVal sendDateStr As String, ByVal sendPhoneNum As String, ByVal sendContent As String) As String
        Dim inValue As VoiceBoxService.MainService.TaxiSendSmsLcqxtRequest = New VoiceBoxService.MainService.TaxiSendSmsLcqxtRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiSendSmsLcqxtRequestBody()
        inValue.Body.key = key
        inValue.Body.sendDateStr = sendDateStr
        inValue.Body.sendPhoneNum = sendPhoneNum
        inValue.Body.sendContent = sendContent
        Dim retVal As VoiceBoxService.MainService.TaxiSendSmsLcqxtResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TaxiSendSmsLcqxt(inValue)
        Return retVal.Body.TaxiSendSmsLcqxtResult
    End Function
    
    ''' <summary>
    ''' Starts the send call on the channel; the returned IAsyncResult must be finished with an
    ''' EndTaxiSendSmsLcqxt method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiSendSmsLcqxt(ByVal request As VoiceBoxService.MainService.TaxiSendSmsLcqxtRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTaxiSendSmsLcqxt
        Return MyBase.Channel.BeginTaxiSendSmsLcqxt(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the send body in the same field order as the synchronous wrapper and starts it
    ''' through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiSendSmsLcqxt(ByVal key As Long, ByVal sendDateStr As String, ByVal sendPhoneNum As String, ByVal sendContent As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TaxiSendSmsLcqxtRequest = New VoiceBoxService.MainService.TaxiSendSmsLcqxtRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiSendSmsLcqxtRequestBody()
        inValue.Body.key = key
        inValue.Body.sendDateStr = sendDateStr
        inValue.Body.sendPhoneNum = sendPhoneNum
        inValue.Body.sendContent = sendContent
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTaxiSendSmsLcqxt(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed interface End member, distinct from the string-returning EndTaxiSendSmsLcqxt that
    ''' takes the same parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndTaxiSendSmsLcqxt(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiSendSmsLcqxtResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTaxiSendSmsLcqxt
        Return MyBase.Channel.EndTaxiSendSmsLcqxt(result)
    End Function
    
    ''' <summary>
    ''' Completes the send call through the interface and returns the result string; errors from the
    ''' remote call are thrown here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTaxiSendSmsLcqxt(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TaxiSendSmsLcqxtResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTaxiSendSmsLcqxt(result)
        Return retVal.Body.TaxiSendSmsLcqxtResult
    End Function
    
End Class

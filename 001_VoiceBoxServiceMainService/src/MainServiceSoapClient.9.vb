' Wraps the operations of a SOAP service contract in a WCF ClientBase proxy and offers them in
' three calling styles: a blocking call, a Begin/End pair built on IAsyncResult, and an
' event-based Async method. The flat-parameter methods copy their arguments into a request
' object's Body and send it through the contract interface, whose implementation hands it to the
' base class's Channel. They then return the single String result from the response Body. The
' event-based style goes through ClientBase.InvokeAsync, which chains a private OnBegin method
' that reads arguments from an object array, an OnEnd method that turns the reply into a
' one-element result array, and an OnCompleted method that raises the public Completed event. The
' positions in that object array must match the indices each OnBegin method reads, and every Begin
' must be paired with the End of the same operation on the same IAsyncResult.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    '''<remarks/>
    Public Function DownloadVoiceDataByUserTid(ByVal centersn As Integer, ByVal tid As String, ByVal uStartTime As ULong, ByVal uEndTime As ULong, ByVal isTidLogin As Boolean) As String
        ' The request wrapper and its Body are created as two separate steps, and the Body is
        ' assigned before any field is set, because the field assignments below would fail on a
        ' Nothing Body.
        Dim inValue As VoiceBoxService.MainService.DownloadVoiceDataByUserTidRequest = New VoiceBoxService.MainService.DownloadVoiceDataByUserTidRequest()
        inValue.Body = New VoiceBoxService.MainService.DownloadVoiceDataByUserTidRequestBody()
        ' Each argument is copied into the Body field with the same name, unchanged; no validation
        ' of tid or the time range happens on this side.
        inValue.Body.centersn = centersn
        inValue.Body.tid = tid
        inValue.Body.uStartTime = uStartTime
        inValue.Body.uEndTime = uEndTime
        inValue.Body.isTidLogin = isTidLogin
        ' The cast to the contract interface selects the member that takes the whole request
        ' object rather than this flat overload; any fault or communication exception from the
        ' channel propagates out of this call.
        Dim retVal As VoiceBoxService.MainService.DownloadVoiceDataByUserTidResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).DownloadVoiceDataByUserTid(inValue)
        ' Only the result string from the response Body reaches the caller, so a caller needing
        ' the full response object must call the interface member instead.
        Return retVal.Body.DownloadVoiceDataByUserTidResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDownloadVoiceDataByUserTid(ByVal request As VoiceBoxService.MainService.DownloadVoiceDataByUserTidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginDownloadVoiceDataByUserTid
        ' Starts the call with a request that is already built and passes it to the channel
        ' unchanged; the IAsyncResult it returns must later be given to an
        ' EndDownloadVoiceDataByUserTid method to collect the reply.
        Return MyBase.Channel.BeginDownloadVoiceDataByUserTid(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDownloadVoiceDataByUserTid(ByVal centersn As Integer, ByVal tid As String, ByVal uStartTime As ULong, ByVal uEndTime As ULong, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Packs the Body exactly as the synchronous overload does; keep the two in step if the
        ' request Body gains or loses fields.
        Dim inValue As VoiceBoxService.MainService.DownloadVoiceDataByUserTidRequest = New VoiceBoxService.MainService.DownloadVoiceDataByUserTidRequest()
        inValue.Body = New VoiceBoxService.MainService.DownloadVoiceDataByUserTidRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.tid = tid
        inValue.Body.uStartTime = uStartTime
        inValue.Body.uEndTime = uEndTime
        inValue.Body.isTidLogin = isTidLogin
        ' Starts the call through the interface member, so the channel invokes callback when the
        ' reply arrives and asyncState comes back as the IAsyncResult's AsyncState.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginDownloadVoiceDataByUserTid(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndDownloadVoiceDataByUserTid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DownloadVoiceDataByUserTidResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndDownloadVoiceDataByUserTid
        ' Visual Basic cannot overload methods that differ only in return type, so this End method
        ' gets a different name from the public String-returning one; the Implements clause binds
        ' it to the contract.
        Return MyBase.Channel.EndDownloadVoiceDataByUserTid(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndDownloadVoiceDataByUserTid(ByVal result As System.IAsyncResult) As String
        ' The interface cast reaches the renamed implementation above, which completes the channel
        ' call; a remote fault appears as an exception here rather than in Begin.
        Dim retVal As VoiceBoxService.MainService.DownloadVoiceDataByUserTidResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndDownloadVoiceDataByUserTid(result)
        ' Unwraps the same result field as the synchronous method, so both calling styles return
        ' identical strings for the same reply.
        Return retVal.Body.DownloadVoiceDataByUserTidResult
    End Function
    
    ''' <summary>
    ''' Unpacks the object array built by DownloadVoiceDataByUserTidAsync. Index n here must hold
    ''' the n-th value of that array: from {centersn, tid, uStartTime, uEndTime, isTidLogin},
    ''' centersn is at 0 and isTidLogin is at 4.
    ''' </summary>
    Private Function OnBeginDownloadVoiceDataByUserTid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' CType converts each boxed element back to its parameter type; if an element sits at the
        ' wrong position, the conversion can throw InvalidCastException before any request is
        ' sent.
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim tid As String = CType(inValues(1),String)
        Dim uStartTime As ULong = CType(inValues(2),ULong)
        Dim uEndTime As ULong = CType(inValues(3),ULong)
        Dim isTidLogin As Boolean = CType(inValues(4),Boolean)
        ' Reuses the flat Begin overload, so the event-based path and the Begin/End path share one
        ' packing routine.
        Return Me.BeginDownloadVoiceDataByUserTid(centersn, tid, uStartTime, uEndTime, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' InvokeAsync calls this once the channel finishes; it wraps the string in a one-element
    ''' array, which later arrives as e.Results in the completion callback.
    ''' </summary>
    Private Function OnEndDownloadVoiceDataByUserTid(ByVal result As System.IAsyncResult) As Object()
        ' An exception thrown by End here is captured by the base class and delivered as the
        ' completed event's Error instead of reaching the code that called the Async method.
        Dim retVal As String = Me.EndDownloadVoiceDataByUserTid(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' The base class passes its InvokeAsyncCompletedEventArgs as an untyped state object, and the
    ''' method casts it back to that type.
    ''' </summary>
    Private Sub OnDownloadVoiceDataByUserTidCompleted(ByVal state As Object)
        ' DownloadVoiceDataByUserTidCompletedEvent is the hidden backing field that Visual Basic
        ' generates for the event; it stays Nothing until a handler is added, so when no one is
        ' subscribed the cast and the allocation are skipped.
        If (Not (Me.DownloadVoiceDataByUserTidCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Copies Results, Error, Cancelled and UserState into the operation-specific event
            ' args unchanged, so handlers see exactly what the base class recorded.
            RaiseEvent DownloadVoiceDataByUserTidCompleted(Me, New DownloadVoiceDataByUserTidCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DownloadVoiceDataByUserTidAsync(ByVal centersn As Integer, ByVal tid As String, ByVal uStartTime As ULong, ByVal uEndTime As ULong, ByVal isTidLogin As Boolean)
        ' Forwards to the overload below with Nothing as userState, so handlers of this call
        ' receive Nothing in e.UserState.
        Me.DownloadVoiceDataByUserTidAsync(centersn, tid, uStartTime, uEndTime, isTidLogin, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DownloadVoiceDataByUserTidAsync(ByVal centersn As Integer, ByVal tid As String, ByVal uStartTime As ULong, ByVal uEndTime As ULong, ByVal isTidLogin As Boolean, ByVal userState As Object)
        ' The three delegates are created on first use and kept in instance fields, so later calls
        ' on the same client reuse them instead of building new ones.
        If (Me.onBeginDownloadVoiceDataByUserTidDelegate Is Nothing) Then
            Me.onBeginDownloadVoiceDataByUserTidDelegate = AddressOf Me.OnBeginDownloadVoiceDataByUserTid
        End If
        If (Me.onEndDownloadVoiceDataByUserTidDelegate Is Nothing) Then
            Me.onEndDownloadVoiceDataByUserTidDelegate = AddressOf Me.OnEndDownloadVoiceDataByUserTid
        End If
        If (Me.onDownloadVoiceDataByUserTidCompletedDelegate Is Nothing) Then
            Me.onDownloadVoiceDataByUserTidCompletedDelegate = AddressOf Me.OnDownloadVoiceDataByUserTidCompleted
        End If
        ' InvokeAsync passes this array to the OnBegin delegate, calls the OnEnd delegate when the
        ' channel completes, and then posts the completed delegate through the synchronization
        ' context that was current when this method ran. In a UI application the event is
        ' therefore raised on the UI thread, and the order of this array fixes the indices OnBegin
        ' reads.
        MyBase.InvokeAsync(Me.onBeginDownloadVoiceDataByUserTidDelegate, New Object() {centersn, tid, uStartTime, uEndTime, isTidLogin}, Me.onEndDownloadVoiceDataByUserTidDelegate, Me.onDownloadVoiceDataByUserTidCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TaxiAddYuEByTid(ByVal request As VoiceBoxService.MainService.TaxiAddYuEByTidRequest) As VoiceBoxService.MainService.TaxiAddYuEByTidResponse Implements VoiceBoxService.MainService.MainServiceSoap.TaxiAddYuEByTid
        ' The synchronous request-typed implementation passes the request straight to the channel,
        ' so the flat overload below and any caller that holds the contract interface both end up
        ' here.
        Return MyBase.Channel.TaxiAddYuEByTid(request)
    End Function
    
    '''<remarks/>
    Public Function TaxiAddYuEByTid(ByVal centersn As Integer, ByVal tid As String, ByVal money As Double) As String
        ' Builds the wrapper and then its Body in the same order as the other flat methods; money
        ' is sent as the Double given, with no rounding or range check.
        Dim inValue As VoiceBoxService.MainService.TaxiAddYuEByTidRequest = New VoiceBoxService.MainService.TaxiAddYuEByTidRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiAddYuEByTidRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.tid = tid
        inValue.Body.money = money
        ' Goes through the interface member above, so channel exceptions surface to the caller of
        ' this flat overload.
        Dim retVal As VoiceBoxService.MainService.TaxiAddYuEByTidResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TaxiAddYuEByTid(inValue)
        ' Only the result string is returned; callers needing the full response object call the
        ' request-typed overload.
        Return retVal.Body.TaxiAddYuEByTidResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiAddYuEByTid(ByVal request As VoiceBoxService.MainService.TaxiAddYuEByTidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTaxiAddYuEByTid
        ' Starts the call with the caller's prebuilt request; the IAsyncResult must be finished by
        ' an EndTaxiAddYuEByTid method of this same client.
        Return MyBase.Channel.BeginTaxiAddYuEByTid(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiAddYuEByTid(ByVal centersn As Integer, ByVal tid As String, ByVal money As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Duplicates the Body packing of the synchronous flat overload; a field added to one must
        ' be added to the other.
        Dim inValue As VoiceBoxService.MainService.TaxiAddYuEByTidRequest = New VoiceBoxService.MainService.TaxiAddYuEByTidRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiAddYuEByTidRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.tid = tid
        inValue.Body.money = money
        ' Starting through the interface keeps a single path to the channel, and the channel hands
        ' callback and asyncState back on completion.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTaxiAddYuEByTid(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndTaxiAddYuEByTid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiAddYuEByTidResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTaxiAddYuEByTid
        ' Renamed for the same reason as the other contract End methods: the public End below has
        ' the same parameters and differs only in return type.
        Return MyBase.Channel.EndTaxiAddYuEByTid(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTaxiAddYuEByTid(ByVal result As System.IAsyncResult) As String
        ' Completes through the renamed interface member; a remote fault surfaces here as an
        ' exception.
        Dim retVal As VoiceBoxService.MainService.TaxiAddYuEByTidResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTaxiAddYuEByTid(result)
        ' Returns the same result field as the synchronous call, so callers can switch styles
        ' without reparsing.
        Return retVal.Body.TaxiAddYuEByTidResult
    End Function
    
    ''' <summary>
    ''' The three indices match the array {centersn, tid, money} built by TaxiAddYuEByTidAsync, so
    ''' money must stay at position 2.
    ''' </summary>
    Private Function OnBeginTaxiAddYuEByTid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim tid As String = CType(inValues(1),String)
        Dim money As Double = CType(inValues(2),Double)
        ' Hands off to the flat Begin overload so packing logic exists only once for the Begin and
        ' event-based paths.
        Return Me.BeginTaxiAddYuEByTid(centersn, tid, money, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Runs after the channel completes and produces the single-element array that later appears as
    ''' e.Results.
    ''' </summary>
    Private Function OnEndTaxiAddYuEByTid(ByVal result As System.IAsyncResult) As Object()
        ' If End throws here, the base class reports the exception through the completed event's
        ' Error rather than to the original caller.
        Dim retVal As String = Me.EndTaxiAddYuEByTid(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Receives the base class's completion args boxed as Object and casts them back.
    ''' </summary>
    Private Sub OnTaxiAddYuEByTidCompleted(ByVal state As Object)
        ' The generated backing field for TaxiAddYuEByTidCompleted is Nothing while no handler is
        ' attached, and then nothing is raised.
        If (Not (Me.TaxiAddYuEByTidCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Carries Results, Error, Cancelled and UserState across unchanged into the
            ' operation-specific args.
            RaiseEvent TaxiAddYuEByTidCompleted(Me, New TaxiAddYuEByTidCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub TaxiAddYuEByTidAsync(ByVal centersn As Integer, ByVal tid As String, ByVal money As Double)
        ' Forwards with a userState of Nothing, so handlers see Nothing in e.UserState.
        Me.TaxiAddYuEByTidAsync(centersn, tid, money, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub TaxiAddYuEByTidAsync(ByVal centersn As Integer, ByVal tid As String, ByVal money As Double, ByVal userState As Object)
        ' The delegates are cached per client instance after the first call, so repeated Async
        ' calls do not allocate new ones.
        If (Me.onBeginTaxiAddYuEByTidDelegate Is Nothing) Then
            Me.onBeginTaxiAddYuEByTidDelegate = AddressOf Me.OnBeginTaxiAddYuEByTid
        End If
        If (Me.onEndTaxiAddYuEByTidDelegate Is Nothing) Then
            Me.onEndTaxiAddYuEByTidDelegate = AddressOf Me.OnEndTaxiAddYuEByTid
        End If
        If (Me.onTaxiAddYuEByTidCompletedDelegate Is Nothing) Then
            Me.onTaxiAddYuEByTidCompletedDelegate = AddressOf Me.OnTaxiAddYuEByTidCompleted
        End If
        ' The array order here fixes the indices OnBeginTaxiAddYuEByTid reads; completion is
        ' posted back through the synchronization context captured at this call.
        MyBase.InvokeAsync(Me.onBeginTaxiAddYuEByTidDelegate, New Object() {centersn, tid, money}, Me.onEndTaxiAddYuEByTidDelegate, Me.onTaxiAddYuEByTidCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TaxiUpdateYueByTid(ByVal request As VoiceBoxService.MainService.TaxiUpdateYueByTidRequest) As VoiceBoxService.MainService.TaxiUpdateYueByTidResponse Implements VoiceBoxService.MainService.MainServiceSoap.TaxiUpdateYueByTid
        ' Forwards the prebuilt request to the channel; the flat overload below also routes
        ' through here.
        Return MyBase.Channel.TaxiUpdateYueByTid(request)
    End Function
    
    '''<remarks/>
    Public Function TaxiUpdateYueByTid(ByVal centersn As Integer, ByVal tid As String, ByVal money As Double) As String
        ' Packs centersn, tid and money into a fresh Body; the shape is the same as the add
        ' operation, but the request and response types are different.
        Dim inValue As VoiceBoxService.MainService.TaxiUpdateYueByTidRequest = New VoiceBoxService.MainService.TaxiUpdateYueByTidRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiUpdateYueByTidRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.tid = tid
        inValue.Body.money = money
        ' The interface cast reaches the request-typed member above; channel and fault exceptions
        ' propagate from this line.
        Dim retVal As VoiceBoxService.MainService.TaxiUpdateYueByTidResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TaxiUpdateYueByTid(inValue)
        ' Unwraps only the result string from the response Body.
        Return retVal.Body.TaxiUpdateYueByTidResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiUpdateYueByTid(ByVal request As VoiceBoxService.MainService.TaxiUpdateYueByTidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTaxiUpdateYueByTid
        ' Starts the call with the caller's request object; pair its IAsyncResult with
        ' EndTaxiUpdateYueByTid on the same client.
        Return MyBase.Channel.BeginTaxiUpdateYueByTid(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiUpdateYueByTid(ByVal centersn As Integer, ByVal tid As String, ByVal money As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Mirrors the synchronous packing; keep the two overloads consistent when the Body
        ' changes.
        Dim inValue As VoiceBoxService.MainService.TaxiUpdateYueByTidRequest = New VoiceBoxService.MainService.TaxiUpdateYueByTidRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiUpdateYueByTidRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.tid = tid
        inValue.Body.money = money
        ' The channel invokes callback on completion and returns asyncState through the
        ' IAsyncResult.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTaxiUpdateYueByTid(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndTaxiUpdateYueByTid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiUpdateYueByTidResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTaxiUpdateYueByTid
        ' Given a different name because the public EndTaxiUpdateYueByTid shares its parameter
        ' list and differs only in return type.
        Return MyBase.Channel.EndTaxiUpdateYueByTid(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTaxiUpdateYueByTid(ByVal result As System.IAsyncResult) As String
        ' Ends the channel call through the interface; a remote fault is thrown here.
        Dim retVal As VoiceBoxService.MainService.TaxiUpdateYueByTidResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTaxiUpdateYueByTid(result)
        ' Returns the result string exactly as the synchronous overload does.
        Return retVal.Body.TaxiUpdateYueByTidResult
    End Function
    
    ''' <summary>
    ''' Reads positions 0 to 2 of the array {centersn, tid, money} built by TaxiUpdateYueByTidAsync;
    ''' reordering either side breaks the other.
    ''' </summary>
    Private Function OnBeginTaxiUpdateYueByTid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim tid As String = CType(inValues(1),String)
        Dim money As Double = CType(inValues(2),Double)
        ' Delegates to the flat Begin overload so packing happens in one place.
        Return Me.BeginTaxiUpdateYueByTid(centersn, tid, money, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the returned string as a one-element result array for the completed event.
    ''' </summary>
    Private Function OnEndTaxiUpdateYueByTid(ByVal result As System.IAsyncResult) As Object()
        ' Exceptions from End are captured by the base class and surface as the event's Error.
        Dim retVal As String = Me.EndTaxiUpdateYueByTid(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Casts the untyped state back to the base class's completion args.
    ''' </summary>
    Private Sub OnTaxiUpdateYueByTidCompleted(ByVal state As Object)
        ' Skips raising when the generated event backing field is Nothing, meaning no handler is
        ' attached.
        If (Not (Me.TaxiUpdateYueByTidCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Passes the base class's Results, Error, Cancelled and UserState through unchanged.
            RaiseEvent TaxiUpdateYueByTidCompleted(Me, New TaxiUpdateYueByTidCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub TaxiUpdateYueByTidAsync(ByVal centersn As Integer, ByVal tid As String, ByVal money As Double)
        ' Supplies Nothing as userState to the full overload.
        Me.TaxiUpdateYueByTidAsync(centersn, tid, money, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub TaxiUpdateYueByTidAsync(ByVal centersn As Integer, ByVal tid As String, ByVal money As Double, ByVal userState As Object)
        ' Creates each delegate once per client instance and reuses it on later calls.
        If (Me.onBeginTaxiUpdateYueByTidDelegate Is Nothing) Then
            Me.onBeginTaxiUpdateYueByTidDelegate = AddressOf Me.OnBeginTaxiUpdateYueByTid
        End If
        If (Me.onEndTaxiUpdateYueByTidDelegate Is Nothing) Then
            Me.onEndTaxiUpdateYueByTidDelegate = AddressOf Me.OnEndTaxiUpdateYueByTid
        End If
        If (Me.onTaxiUpdateYueByTidCompletedDelegate Is Nothing) Then
            Me.onTaxiUpdateYueByTidCompletedDelegate = AddressOf Me.OnTaxiUpdateYueByTidCompleted
        End If
        ' The array {centersn, tid, money} must keep this order for OnBeginTaxiUpdateYueByTid;
        ' completion is posted through the synchronization context captured here.
        MyBase.InvokeAsync(Me.onBeginTaxiUpdateYueByTidDelegate, New Object() {centersn, tid, money}, Me.onEndTaxiUpdateYueByTidDelegate, Me.onTaxiUpdateYueByTidCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TaxiQueryYueByUserId(ByVal request As VoiceBoxService.MainService.TaxiQueryYueByUserIdRequest) As VoiceBoxService.MainService.TaxiQueryYueByUserIdResponse Implements VoiceBoxService.MainService.MainServiceSoap.TaxiQueryYueByUserId
        ' The request-typed implementation sends the request to the channel as given.
        Return MyBase.Channel.TaxiQueryYueByUserId(request)
    End Function
    
    '''<remarks/>
    Public Function TaxiQueryYueByUserId(ByVal centersn As Integer, ByVal tid As String, ByVal tag As String) As String
        ' Here the third argument is the String tag rather than an amount; it is copied into the
        ' Body unchanged, including when it is Nothing.
        Dim inValue As VoiceBoxService.MainService.TaxiQueryYueByUserIdRequest = New VoiceBoxService.MainService.TaxiQueryYueByUserIdRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiQueryYueByUserIdRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.tid = tid
        inValue.Body.tag = tag
        ' Routes through the interface member above, so channel exceptions reach the caller.
        Dim retVal As VoiceBoxService.MainService.TaxiQueryYueByUserIdResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TaxiQueryYueByUserId(inValue)
        ' Only the result string is handed back.
        Return retVal.Body.TaxiQueryYueByUserIdResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiQueryYueByUserId(ByVal request As VoiceBoxService.MainService.TaxiQueryYueByUserIdRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTaxiQueryYueByUserId
        ' Starts with a prebuilt request; finish it with an EndTaxiQueryYueByUserId method on the
        ' same client.
        Return MyBase.Channel.BeginTaxiQueryYueByUserId(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiQueryYueByUserId(ByVal centersn As Integer, ByVal tid As String, ByVal tag As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Packs the Body the same way as the synchronous flat overload.
        Dim inValue As VoiceBoxService.MainService.TaxiQueryYueByUserIdRequest = New VoiceBoxService.MainService.TaxiQueryYueByUserIdRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiQueryYueByUserIdRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.tid = tid
        inValue.Body.tag = tag
        ' The channel calls callback when the reply arrives, with asyncState available from the
        ' IAsyncResult.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTaxiQueryYueByUserId(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndTaxiQueryYueByUserId(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiQueryYueByUserIdResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTaxiQueryYueByUserId
        ' Renamed because the public End below takes the same IAsyncResult parameter and differs
        ' only in return type.
        Return MyBase.Channel.EndTaxiQueryYueByUserId(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTaxiQueryYueByUserId(ByVal result As System.IAsyncResult) As String
        ' Completes the channel call; a remote fault is raised here rather than at Begin.
        Dim retVal As VoiceBoxService.MainService.TaxiQueryYueByUserIdResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTaxiQueryYueByUserId(result)
        ' Unwraps the same result field as the synchronous call.
        Return retVal.Body.TaxiQueryYueByUserIdResult
    End Function
    
    ''' <summary>
    ''' Both tid at index 1 and tag at index 2 are Strings, so swapping them in the array would not
    ''' throw; each value would simply be sent in the wrong field.
    ''' </summary>
    Private Function OnBeginTaxiQueryYueByUserId(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim tid As String = CType(inValues(1),String)
        Dim tag As String = CType(inValues(2),String)
        ' Uses the flat Begin overload to build and send the request.
        Return Me.BeginTaxiQueryYueByUserId(centersn, tid, tag, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Turns the reply string into the one-element array that the base class stores as Results.
    ''' </summary>
    Private Function OnEndTaxiQueryYueByUserId(ByVal result As System.IAsyncResult) As Object()
        ' An exception thrown by End here is reported through the completed event's Error.
        Dim retVal As String = Me.EndTaxiQueryYueByUserId(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Receives the completion args from the base class as Object and casts them back.
    ''' </summary>
    Private Sub OnTaxiQueryYueByUserIdCompleted(ByVal state As Object)
        ' Raises nothing while the generated backing field for the event is Nothing.
        If (Not (Me.TaxiQueryYueByUserIdCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Copies the base-class results and status into the operation's own event args.
            RaiseEvent TaxiQueryYueByUserIdCompleted(Me, New TaxiQueryYueByUserIdCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub TaxiQueryYueByUserIdAsync(ByVal centersn As Integer, ByVal tid As String, ByVal tag As String)
        ' Calls the full overload with a userState of Nothing.
        Me.TaxiQueryYueByUserIdAsync(centersn, tid, tag, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub TaxiQueryYueByUserIdAsync(ByVal centersn As Integer, ByVal tid As String, ByVal tag As String, ByVal userState As Object)
        ' Delegates are built on first use and kept for reuse on this client.
        If (Me.onBeginTaxiQueryYueByUserIdDelegate Is Nothing) Then
            Me.onBeginTaxiQueryYueByUserIdDelegate = AddressOf Me.OnBeginTaxiQueryYueByUserId
        End If
        If (Me.onEndTaxiQueryYueByUserIdDelegate Is Nothing) Then
            Me.onEndTaxiQueryYueByUserIdDelegate = AddressOf Me.OnEndTaxiQueryYueByUserId
        End If
        If (Me.onTaxiQueryYueByUserIdCompletedDelegate Is Nothing) Then
            Me.onTaxiQueryYueByUserIdCompletedDelegate = AddressOf Me.OnTaxiQueryYueByUserIdCompleted
        End If
        ' The array order {centersn, tid, tag} is what OnBeginTaxiQueryYueByUserId reads back by
        ' index.
        MyBase.InvokeAsync(Me.onBeginTaxiQueryYueByUserIdDelegate, New Object() {centersn, tid, tag}, Me.onEndTaxiQueryYueByUserIdDelegate, Me.onTaxiQueryYueByUserIdCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TaxiQueryJiFeiRecord(ByVal request As VoiceBoxService.MainService.TaxiQueryJiFeiRecordRequest) As VoiceBoxService.MainService.TaxiQueryJiFeiRecordResponse Implements VoiceBoxService.MainService.MainServiceSoap.TaxiQueryJiFeiRecord
        ' Sends the caller's request object to the channel unchanged.
        Return MyBase.Channel.TaxiQueryJiFeiRecord(request)
    End Function
    
    '''<remarks/>
    Public Function TaxiQueryJiFeiRecord(ByVal centersn As Integer, ByVal tid As String, ByVal startTime As Double, ByVal endTime As Double, ByVal FeaType As Integer) As String
        ' Copies startTime and endTime as Doubles, unlike the ULong times of the voice download
        ' call; nothing here checks that startTime precedes endTime.
        Dim inValue As VoiceBoxService.MainService.TaxiQueryJiFeiRecordRequest = New VoiceBoxService.MainService.TaxiQueryJiFeiRecordRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiQueryJiFeiRecordRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.tid = tid
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        ' FeaType goes into the Body as given, with no range check on this side.
        inValue.Body.FeaType = FeaType
        ' The interface cast reaches the request-typed member above; exceptions from the channel
        ' propagate.
        Dim retVal As VoiceBoxService.MainService.TaxiQueryJiFeiRecordResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TaxiQueryJiFeiRecord(inValue)
        ' Returns just the result string from the response Body.
        Return retVal.Body.TaxiQueryJiFeiRecordResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiQueryJiFeiRecord(ByVal request As VoiceBoxService.MainService.TaxiQueryJiFeiRecordRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTaxiQueryJiFeiRecord
        ' Begins the call with a ready request; pair the returned IAsyncResult with an
        ' EndTaxiQueryJiFeiRecord method of this client.
        Return MyBase.Channel.BeginTaxiQueryJiFeiRecord(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiQueryJiFeiRecord(ByVal centersn As Integer, ByVal tid As String, ByVal startTime As Double, ByVal endTime As Double, ByVal FeaType As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same five-field packing as the synchronous flat overload; change both together.
        Dim inValue As VoiceBoxService.MainService.TaxiQueryJiFeiRecordRequest = New VoiceBoxService.MainService.TaxiQueryJiFeiRecordRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiQueryJiFeiRecordRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.tid = tid
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.FeaType = FeaType
        ' The channel invokes callback on completion and keeps asyncState on the IAsyncResult.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTaxiQueryJiFeiRecord(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndTaxiQueryJiFeiRecord(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiQueryJiFeiRecordResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTaxiQueryJiFeiRecord
        ' Named apart from the public End method because the two have the same parameter and
        ' differ only in return type.
        Return MyBase.Channel.EndTaxiQueryJiFeiRecord(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTaxiQueryJiFeiRecord(ByVal result As System.IAsyncResult) As String
        ' Completes via the interface; any remote fault becomes an exception here.
        Dim retVal As VoiceBoxService.MainService.TaxiQueryJiFeiRecordResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTaxiQueryJiFeiRecord(result)
        ' Unwraps the result field used by the synchronous call as well.
        Return retVal.Body.TaxiQueryJiFeiRecordResult
    End Function
    
    ''' <summary>
    ''' Expects the array {centersn, tid, startTime, endTime, FeaType}: both times are Doubles at 2
    ''' and 3, so swapping them would not throw and would send a reversed range.
    ''' </summary>
    Private Function OnBeginTaxiQueryJiFeiRecord(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim tid As String = CType(inValues(1),String)
        Dim startTime As Double = CType(inValues(2),Double)
        Dim endTime As Double = CType(inValues(3),Double)
        Dim FeaType As Integer = CType(inValues(4),Integer)
        ' Forwards to the flat Begin overload so packing stays in one place.
        Return Me.BeginTaxiQueryJiFeiRecord(centersn, tid, startTime, endTime, FeaType, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the reply string as the single element of the results array.
    ''' </summary>
    Private Function OnEndTaxiQueryJiFeiRecord(ByVal result As System.IAsyncResult) As Object()
        ' Exceptions thrown by End here are delivered through the completed event's Error.
        Dim retVal As String = Me.EndTaxiQueryJiFeiRecord(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Casts the untyped state back to the base class's completion args.
    ''' </summary>
    Private Sub OnTaxiQueryJiFeiRecordCompleted(ByVal state As Object)
        ' No event is raised while the generated backing field is Nothing.
        If (Not (Me.TaxiQueryJiFeiRecordCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Passes Results, Error, Cancelled and UserState through unchanged.
            RaiseEvent TaxiQueryJiFeiRecordCompleted(Me, New TaxiQueryJiFeiRecordCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub TaxiQueryJiFeiRecordAsync(ByVal centersn As Integer, ByVal tid As String, ByVal startTime As Double, ByVal endTime As Double, ByVal FeaType As Integer)
        ' Forwards to the overload that takes a userState, passing Nothing, so handlers receive
        ' Nothing in e.UserState.
        Me.TaxiQueryJiFeiRecordAsync(centersn, tid, startTime, endTime, FeaType, Nothing)
    End Sub
    
End Class

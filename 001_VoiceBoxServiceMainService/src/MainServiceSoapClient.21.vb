
' A client-side proxy over a WCF channel for a SOAP service that answers order queries by date, by
' date and road, vehicle-state queries, and road-history lookups by road name or by departure and
' destination, each returning one string. Each operation has several layers. An interface member
' passes a wrapped request message straight to the shared Channel. A convenience overload packs
' plain arguments into a request Body and unwraps the string result. A Begin/End pair follows the
' IAsyncResult pattern, and an event-based ...Async method drives ClientBase.InvokeAsync through
' private OnBegin, OnEnd and On...Completed callbacks. The convenience overloads reach the channel
' by casting Me to the service interface, so they land on the implementing member whatever its
' public name.
Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Each delegate is created on first use and kept in a field, so later calls reuse the same
    ''' instance. The two values are packed as {csn, ordersn}, and the begin delegate must read them
    ''' back at those positions.
    ''' </summary>
    Public Sub TransOrdersQueryByRoadOrdersnAsync(ByVal csn As Integer, ByVal ordersn As Integer, ByVal userState As Object)
        ' The three null checks are independent, so one call fills in any field that is still
        ' empty without touching the ones already set.
        If (Me.onBeginTransOrdersQueryByRoadOrdersnDelegate Is Nothing) Then
            Me.onBeginTransOrdersQueryByRoadOrdersnDelegate = AddressOf Me.OnBeginTransOrdersQueryByRoadOrdersn
        End If
        If (Me.onEndTransOrdersQueryByRoadOrdersnDelegate Is Nothing) Then
            Me.onEndTransOrdersQueryByRoadOrdersnDelegate = AddressOf Me.OnEndTransOrdersQueryByRoadOrdersn
        End If
        If (Me.onTransOrdersQueryByRoadOrdersnCompletedDelegate Is Nothing) Then
            Me.onTransOrdersQueryByRoadOrdersnCompletedDelegate = AddressOf Me.OnTransOrdersQueryByRoadOrdersnCompleted
        End If
        ' InvokeAsync calls the begin delegate with the packed values, then the end delegate once
        ' the call finishes, then posts the completed delegate with the results, error state and
        ' userState.
        MyBase.InvokeAsync(Me.onBeginTransOrdersQueryByRoadOrdersnDelegate, New Object() {csn, ordersn}, Me.onEndTransOrdersQueryByRoadOrdersnDelegate, Me.onTransOrdersQueryByRoadOrdersnCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' This is the interface member for the synchronous query. It sends the already-built message
    ''' as is, so the caller must fill the request Body itself.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TransOrdersQueryByDate(ByVal request As VoiceBoxService.MainService.TransOrdersQueryByDateRequest) As VoiceBoxService.MainService.TransOrdersQueryByDateResponse Implements VoiceBoxService.MainService.MainServiceSoap.TransOrdersQueryByDate
        Return MyBase.Channel.TransOrdersQueryByDate(request)
    End Function
    
    ''' <summary>
    ''' Wraps the three arguments in a new request and Body. The conversion is one-to-one, so csn 7
    ''' with startTime 100.0 and endTime 200.0 go out exactly as csn=7, startTime=100.0,
    ''' endTime=200.0.
    ''' </summary>
    Public Function TransOrdersQueryByDate(ByVal csn As Integer, ByVal startTime As Double, ByVal endTime As Double) As String
        Dim inValue As VoiceBoxService.MainService.TransOrdersQueryByDateRequest = New VoiceBoxService.MainService.TransOrdersQueryByDateRequest()
        inValue.Body = New VoiceBoxService.MainService.TransOrdersQueryByDateRequestBody()
        inValue.Body.csn = csn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        ' The cast to the interface sends the call to the Implements member above, which forwards
        ' it to Channel; the call blocks until the reply arrives or the channel throws.
        Dim retVal As VoiceBoxService.MainService.TransOrdersQueryByDateResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TransOrdersQueryByDate(inValue)
        ' Only the single string result is taken from the response Body; the wrapper message
        ' itself is dropped.
        Return retVal.Body.TransOrdersQueryByDateResult
    End Function
    
    ''' <summary>
    ''' The interface Begin member starts the call on the channel and returns at once. The callback
    ''' and asyncState pass through untouched, so they come back on the IAsyncResult given to the
    ''' matching End.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTransOrdersQueryByDate(ByVal request As VoiceBoxService.MainService.TransOrdersQueryByDateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTransOrdersQueryByDate
        Return MyBase.Channel.BeginTransOrdersQueryByDate(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the request the same way as the synchronous overload and starts it asynchronously;
    ''' the returned IAsyncResult must be passed to EndTransOrdersQueryByDate to get the string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTransOrdersQueryByDate(ByVal csn As Integer, ByVal startTime As Double, ByVal endTime As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TransOrdersQueryByDateRequest = New VoiceBoxService.MainService.TransOrdersQueryByDateRequest()
        inValue.Body = New VoiceBoxService.MainService.TransOrdersQueryByDateRequestBody()
        inValue.Body.csn = csn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        ' The call goes through the interface cast so it reaches the Implements member instead of
        ' recursing into this overload.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTransOrdersQueryByDate(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' This member implements the interface End under a different public name. A public
    ''' EndTransOrdersQueryByDate(IAsyncResult) returning String already exists, and the two
    ''' signatures would differ only in return type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndTransOrdersQueryByDate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TransOrdersQueryByDateResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTransOrdersQueryByDate
        Return MyBase.Channel.EndTransOrdersQueryByDate(result)
    End Function
    
    ''' <summary>
    ''' Finishes a call started by either Begin overload. Any fault from the channel is thrown here,
    ''' not at Begin.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTransOrdersQueryByDate(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TransOrdersQueryByDateResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTransOrdersQueryByDate(result)
        Return retVal.Body.TransOrdersQueryByDateResult
    End Function
    
    ''' <summary>
    ''' Used only as InvokeAsync's begin delegate. It unpacks the Object array in the exact order
    ''' TransOrdersQueryByDateAsync packed it: index 0 csn, 1 startTime, 2 endTime.
    ''' </summary>
    Private Function OnBeginTransOrdersQueryByDate(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Each element is converted back from Object. If the array order ever changes, these
        ' positions must change with it, or startTime and csn would be swapped or the conversion
        ' would fail.
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim startTime As Double = CType(inValues(1),Double)
        Dim endTime As Double = CType(inValues(2),Double)
        Return Me.BeginTransOrdersQueryByDate(csn, startTime, endTime, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The end delegate must return an Object array. The single string result is wrapped as element
    ''' 0, and it reaches the completed handler as e.Results.
    ''' </summary>
    Private Function OnEndTransOrdersQueryByDate(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTransOrdersQueryByDate(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Runs as InvokeAsync's completion callback. state is the base class's
    ''' InvokeAsyncCompletedEventArgs, which carries the results, any error, the cancelled flag and
    ''' the caller's userState.
    ''' </summary>
    Private Sub OnTransOrdersQueryByDateCompleted(ByVal state As Object)
        ' TransOrdersQueryByDateCompletedEvent is the hidden backing field VB creates for the
        ' event. When nobody has subscribed, the result and any error are simply discarded.
        If (Not (Me.TransOrdersQueryByDateCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Repackages the generic arguments into the typed event arguments for this operation.
            ' A failure in the End call shows up in e.Error here instead of being thrown to the
            ' code that called the Async method.
            RaiseEvent TransOrdersQueryByDateCompleted(Me, New TransOrdersQueryByDateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as userState, so the handler cannot tell apart
    ''' concurrent calls made this way.
    ''' </summary>
    Public Sub TransOrdersQueryByDateAsync(ByVal csn As Integer, ByVal startTime As Double, ByVal endTime As Double)
        Me.TransOrdersQueryByDateAsync(csn, startTime, endTime, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based entry point. It returns as soon as the call is started, and the string arrives
    ''' later through the TransOrdersQueryByDateCompleted event.
    ''' </summary>
    Public Sub TransOrdersQueryByDateAsync(ByVal csn As Integer, ByVal startTime As Double, ByVal endTime As Double, ByVal userState As Object)
        If (Me.onBeginTransOrdersQueryByDateDelegate Is Nothing) Then
            Me.onBeginTransOrdersQueryByDateDelegate = AddressOf Me.OnBeginTransOrdersQueryByDate
        End If
        If (Me.onEndTransOrdersQueryByDateDelegate Is Nothing) Then
            Me.onEndTransOrdersQueryByDateDelegate = AddressOf Me.OnEndTransOrdersQueryByDate
        End If
        If (Me.onTransOrdersQueryByDateCompletedDelegate Is Nothing) Then
            Me.onTransOrdersQueryByDateCompletedDelegate = AddressOf Me.OnTransOrdersQueryByDateCompleted
        End If
        ' The array {csn, startTime, endTime} is what OnBeginTransOrdersQueryByDate reads back by
        ' index. For example, (3, 1.5, 9.0) becomes inValues(0)=3, inValues(1)=1.5,
        ' inValues(2)=9.0.
        MyBase.InvokeAsync(Me.onBeginTransOrdersQueryByDateDelegate, New Object() {csn, startTime, endTime}, Me.onEndTransOrdersQueryByDateDelegate, Me.onTransOrdersQueryByDateCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface member for the date-and-road query. It forwards the prepared message to the
    ''' channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TransOrdersQueryByDateRoad(ByVal request As VoiceBoxService.MainService.TransOrdersQueryByDateRoadRequest) As VoiceBoxService.MainService.TransOrdersQueryByDateRoadResponse Implements VoiceBoxService.MainService.MainServiceSoap.TransOrdersQueryByDateRoad
        Return MyBase.Channel.TransOrdersQueryByDateRoad(request)
    End Function
    
    ''' <summary>
    ''' Same as TransOrdersQueryByDate with an extra roadsn field in the Body. All four arguments
    ''' are copied into the request in the same order they are declared.
    ''' </summary>
    Public Function TransOrdersQueryByDateRoad(ByVal csn As Integer, ByVal startTime As Double, ByVal endTime As Double, ByVal roadsn As Integer) As String
        Dim inValue As VoiceBoxService.MainService.TransOrdersQueryByDateRoadRequest = New VoiceBoxService.MainService.TransOrdersQueryByDateRoadRequest()
        inValue.Body = New VoiceBoxService.MainService.TransOrdersQueryByDateRoadRequestBody()
        inValue.Body.csn = csn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        ' roadsn is the only field that sets this request apart from the plain date query. Leaving
        ' it out would send the Body's default value for that field.
        inValue.Body.roadsn = roadsn
        ' The interface cast routes the call to the Implements member, which calls Channel
        ' synchronously.
        Dim retVal As VoiceBoxService.MainService.TransOrdersQueryByDateRoadResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TransOrdersQueryByDateRoad(inValue)
        Return retVal.Body.TransOrdersQueryByDateRoadResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTransOrdersQueryByDateRoad(ByVal request As VoiceBoxService.MainService.TransOrdersQueryByDateRoadRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTransOrdersQueryByDateRoad
        Return MyBase.Channel.BeginTransOrdersQueryByDateRoad(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Asynchronous start for the date-and-road query. The request it builds matches the
    ''' synchronous overload field for field.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTransOrdersQueryByDateRoad(ByVal csn As Integer, ByVal startTime As Double, ByVal endTime As Double, ByVal roadsn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TransOrdersQueryByDateRoadRequest = New VoiceBoxService.MainService.TransOrdersQueryByDateRoadRequest()
        inValue.Body = New VoiceBoxService.MainService.TransOrdersQueryByDateRoadRequestBody()
        inValue.Body.csn = csn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.roadsn = roadsn
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTransOrdersQueryByDateRoad(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Implements the interface End under another name, because the public
    ''' EndTransOrdersQueryByDateRoad returning String has the same parameter list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndTransOrdersQueryByDateRoad(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TransOrdersQueryByDateRoadResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTransOrdersQueryByDateRoad
        Return MyBase.Channel.EndTransOrdersQueryByDateRoad(result)
    End Function
    
    ''' <summary>
    ''' Completes a call started by either Begin overload and unwraps the string result from the
    ''' response Body. Channel faults surface here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTransOrdersQueryByDateRoad(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TransOrdersQueryByDateRoadResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTransOrdersQueryByDateRoad(result)
        Return retVal.Body.TransOrdersQueryByDateRoadResult
    End Function
    
    ''' <summary>
    ''' Begin delegate for the event-based path. It reads four values by position: csn, startTime,
    ''' endTime, roadsn.
    ''' </summary>
    Private Function OnBeginTransOrdersQueryByDateRoad(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim startTime As Double = CType(inValues(1),Double)
        Dim endTime As Double = CType(inValues(2),Double)
        ' roadsn is at index 3, the last slot of the array built in
        ' TransOrdersQueryByDateRoadAsync.
        Dim roadsn As Integer = CType(inValues(3),Integer)
        Return Me.BeginTransOrdersQueryByDateRoad(csn, startTime, endTime, roadsn, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the string in a one-element array so InvokeAsync can hand it to the completed callback
    ''' as Results.
    ''' </summary>
    Private Function OnEndTransOrdersQueryByDateRoad(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTransOrdersQueryByDateRoad(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback. It raises TransOrdersQueryByDateRoadCompleted only when a handler is
    ''' attached.
    ''' </summary>
    Private Sub OnTransOrdersQueryByDateRoadCompleted(ByVal state As Object)
        If (Not (Me.TransOrdersQueryByDateRoadCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TransOrdersQueryByDateRoadCompleted(Me, New TransOrdersQueryByDateRoadCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Passes Nothing for userState and delegates to the full overload.
    ''' </summary>
    Public Sub TransOrdersQueryByDateRoadAsync(ByVal csn As Integer, ByVal startTime As Double, ByVal endTime As Double, ByVal roadsn As Integer)
        Me.TransOrdersQueryByDateRoadAsync(csn, startTime, endTime, roadsn, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily caches the three delegates, then starts the call without blocking; the result comes
    ''' through the TransOrdersQueryByDateRoadCompleted event.
    ''' </summary>
    Public Sub TransOrdersQueryByDateRoadAsync(ByVal csn As Integer, ByVal startTime As Double, ByVal endTime As Double, ByVal roadsn As Integer, ByVal userState As Object)
        If (Me.onBeginTransOrdersQueryByDateRoadDelegate Is Nothing) Then
            Me.onBeginTransOrdersQueryByDateRoadDelegate = AddressOf Me.OnBeginTransOrdersQueryByDateRoad
        End If
        If (Me.onEndTransOrdersQueryByDateRoadDelegate Is Nothing) Then
            Me.onEndTransOrdersQueryByDateRoadDelegate = AddressOf Me.OnEndTransOrdersQueryByDateRoad
        End If
        If (Me.onTransOrdersQueryByDateRoadCompletedDelegate Is Nothing) Then
            Me.onTransOrdersQueryByDateRoadCompletedDelegate = AddressOf Me.OnTransOrdersQueryByDateRoadCompleted
        End If
        ' The packing order {csn, startTime, endTime, roadsn} must stay in step with the indexes
        ' read in OnBeginTransOrdersQueryByDateRoad.
        MyBase.InvokeAsync(Me.onBeginTransOrdersQueryByDateRoadDelegate, New Object() {csn, startTime, endTime, roadsn}, Me.onEndTransOrdersQueryByDateRoadDelegate, Me.onTransOrdersQueryByDateRoadCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface implementation for the vehicle-state query. The public name
    ''' TransOrdersVehicleState belongs to the csn overload below; callers inside this class reach
    ''' this member through the interface cast.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_TransOrdersVehicleState(ByVal request As VoiceBoxService.MainService.TransOrdersVehicleStateRequest) As VoiceBoxService.MainService.TransOrdersVehicleStateResponse Implements VoiceBoxService.MainService.MainServiceSoap.TransOrdersVehicleState
        Return MyBase.Channel.TransOrdersVehicleState(request)
    End Function
    
    ''' <summary>
    ''' Builds a request whose Body holds only csn and returns the service's string answer
    ''' synchronously.
    ''' </summary>
    Public Function TransOrdersVehicleState(ByVal csn As Integer) As String
        Dim inValue As VoiceBoxService.MainService.TransOrdersVehicleStateRequest = New VoiceBoxService.MainService.TransOrdersVehicleStateRequest()
        inValue.Body = New VoiceBoxService.MainService.TransOrdersVehicleStateRequestBody()
        inValue.Body.csn = csn
        Dim retVal As VoiceBoxService.MainService.TransOrdersVehicleStateResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TransOrdersVehicleState(inValue)
        Return retVal.Body.TransOrdersVehicleStateResult
    End Function
    
    ''' <summary>
    ''' Interface Begin member for the vehicle-state query. It forwards straight to the channel with
    ''' the caller's callback and state.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_BeginTransOrdersVehicleState(ByVal request As VoiceBoxService.MainService.TransOrdersVehicleStateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTransOrdersVehicleState
        Return MyBase.Channel.BeginTransOrdersVehicleState(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Convenience Begin overload. Its IAsyncResult must go to EndTransOrdersVehicleState to get
    ''' the result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTransOrdersVehicleState(ByVal csn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TransOrdersVehicleStateRequest = New VoiceBoxService.MainService.TransOrdersVehicleStateRequest()
        inValue.Body = New VoiceBoxService.MainService.TransOrdersVehicleStateRequestBody()
        inValue.Body.csn = csn
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTransOrdersVehicleState(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Interface End member; it returns the whole response message and leaves the unwrapping to the
    ''' String overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndTransOrdersVehicleState(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TransOrdersVehicleStateResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTransOrdersVehicleState
        Return MyBase.Channel.EndTransOrdersVehicleState(result)
    End Function
    
    ''' <summary>
    ''' Finishes the asynchronous call and returns only the TransOrdersVehicleStateResult string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTransOrdersVehicleState(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TransOrdersVehicleStateResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTransOrdersVehicleState(result)
        Return retVal.Body.TransOrdersVehicleStateResult
    End Function
    
    ''' <summary>
    ''' The begin delegate for this operation reads a single value, csn, from index 0.
    ''' </summary>
    Private Function OnBeginTransOrdersVehicleState(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Return Me.BeginTransOrdersVehicleState(csn, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packs the string result as element 0 for the completion callback.
    ''' </summary>
    Private Function OnEndTransOrdersVehicleState(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTransOrdersVehicleState(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback. It converts the base event arguments into
    ''' TransOrdersVehicleStateCompletedEventArgs and raises the event only if a handler is
    ''' subscribed.
    ''' </summary>
    Private Sub OnTransOrdersVehicleStateCompleted(ByVal state As Object)
        If (Not (Me.TransOrdersVehicleStateCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TransOrdersVehicleStateCompleted(Me, New TransOrdersVehicleStateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without userState; it calls the full version with Nothing.
    ''' </summary>
    Public Sub TransOrdersVehicleStateAsync(ByVal csn As Integer)
        Me.TransOrdersVehicleStateAsync(csn, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based vehicle-state query. It creates any missing delegate once, then hands the call
    ''' to InvokeAsync.
    ''' </summary>
    Public Sub TransOrdersVehicleStateAsync(ByVal csn As Integer, ByVal userState As Object)
        If (Me.onBeginTransOrdersVehicleStateDelegate Is Nothing) Then
            Me.onBeginTransOrdersVehicleStateDelegate = AddressOf Me.OnBeginTransOrdersVehicleState
        End If
        If (Me.onEndTransOrdersVehicleStateDelegate Is Nothing) Then
            Me.onEndTransOrdersVehicleStateDelegate = AddressOf Me.OnEndTransOrdersVehicleState
        End If
        If (Me.onTransOrdersVehicleStateCompletedDelegate Is Nothing) Then
            Me.onTransOrdersVehicleStateCompletedDelegate = AddressOf Me.OnTransOrdersVehicleStateCompleted
        End If
        ' The array holds only {csn}, matching the single index read in
        ' OnBeginTransOrdersVehicleState.
        MyBase.InvokeAsync(Me.onBeginTransOrdersVehicleStateDelegate, New Object() {csn}, Me.onEndTransOrdersVehicleStateDelegate, Me.onTransOrdersVehicleStateCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface member for the road-history lookup by road name. It forwards the message to the
    ''' channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function HistoryRoadinfoByRoadName(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoByRoadNameRequest) As VoiceBoxService.MainService.HistoryRoadinfoByRoadNameResponse Implements VoiceBoxService.MainService.MainServiceSoap.HistoryRoadinfoByRoadName
        Return MyBase.Channel.HistoryRoadinfoByRoadName(request)
    End Function
    
    ''' <summary>
    ''' Copies csn, roadName and sortRule into the request Body as given. roadName is passed as is,
    ''' with no trimming or null check, and sortRule is sent as a plain integer.
    ''' </summary>
    Public Function HistoryRoadinfoByRoadName(ByVal csn As Integer, ByVal roadName As String, ByVal sortRule As Integer) As String
        Dim inValue As VoiceBoxService.MainService.HistoryRoadinfoByRoadNameRequest = New VoiceBoxService.MainService.HistoryRoadinfoByRoadNameRequest()
        inValue.Body = New VoiceBoxService.MainService.HistoryRoadinfoByRoadNameRequestBody()
        inValue.Body.csn = csn
        inValue.Body.roadName = roadName
        inValue.Body.sortRule = sortRule
        Dim retVal As VoiceBoxService.MainService.HistoryRoadinfoByRoadNameResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).HistoryRoadinfoByRoadName(inValue)
        Return retVal.Body.HistoryRoadinfoByRoadNameResult
    End Function
    
    ''' <summary>
    ''' Interface Begin member for the road-name lookup; it starts the call on the shared channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginHistoryRoadinfoByRoadName(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoByRoadNameRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginHistoryRoadinfoByRoadName
        Return MyBase.Channel.BeginHistoryRoadinfoByRoadName(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the road-name request and starts it asynchronously through the interface cast.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginHistoryRoadinfoByRoadName(ByVal csn As Integer, ByVal roadName As String, ByVal sortRule As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.HistoryRoadinfoByRoadNameRequest = New VoiceBoxService.MainService.HistoryRoadinfoByRoadNameRequest()
        inValue.Body = New VoiceBoxService.MainService.HistoryRoadinfoByRoadNameRequestBody()
        inValue.Body.csn = csn
        inValue.Body.roadName = roadName
        inValue.Body.sortRule = sortRule
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginHistoryRoadinfoByRoadName(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed interface End, because the public EndHistoryRoadinfoByRoadName(IAsyncResult) already
    ''' returns String.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndHistoryRoadinfoByRoadName(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.HistoryRoadinfoByRoadNameResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndHistoryRoadinfoByRoadName
        Return MyBase.Channel.EndHistoryRoadinfoByRoadName(result)
    End Function
    
    ''' <summary>
    ''' Completes the road-name lookup and returns the HistoryRoadinfoByRoadNameResult string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndHistoryRoadinfoByRoadName(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.HistoryRoadinfoByRoadNameResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndHistoryRoadinfoByRoadName(result)
        Return retVal.Body.HistoryRoadinfoByRoadNameResult
    End Function
    
    ''' <summary>
    ''' Unpacks index 0 csn, index 1 roadName, index 2 sortRule. A Nothing roadName converts back to
    ''' Nothing and is passed through.
    ''' </summary>
    Private Function OnBeginHistoryRoadinfoByRoadName(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim roadName As String = CType(inValues(1),String)
        Dim sortRule As Integer = CType(inValues(2),Integer)
        Return Me.BeginHistoryRoadinfoByRoadName(csn, roadName, sortRule, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the lookup result in a one-element array for InvokeAsync.
    ''' </summary>
    Private Function OnEndHistoryRoadinfoByRoadName(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndHistoryRoadinfoByRoadName(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises HistoryRoadinfoByRoadNameCompleted with the results, error, cancelled flag and
    ''' userState carried by the base class's event arguments.
    ''' </summary>
    Private Sub OnHistoryRoadinfoByRoadNameCompleted(ByVal state As Object)
        If (Not (Me.HistoryRoadinfoByRoadNameCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent HistoryRoadinfoByRoadNameCompleted(Me, New HistoryRoadinfoByRoadNameCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Calls the full overload with Nothing as userState.
    ''' </summary>
    Public Sub HistoryRoadinfoByRoadNameAsync(ByVal csn As Integer, ByVal roadName As String, ByVal sortRule As Integer)
        Me.HistoryRoadinfoByRoadNameAsync(csn, roadName, sortRule, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the road-name lookup without blocking, after making sure all three delegate fields
    ''' are set.
    ''' </summary>
    Public Sub HistoryRoadinfoByRoadNameAsync(ByVal csn As Integer, ByVal roadName As String, ByVal sortRule As Integer, ByVal userState As Object)
        If (Me.onBeginHistoryRoadinfoByRoadNameDelegate Is Nothing) Then
            Me.onBeginHistoryRoadinfoByRoadNameDelegate = AddressOf Me.OnBeginHistoryRoadinfoByRoadName
        End If
        If (Me.onEndHistoryRoadinfoByRoadNameDelegate Is Nothing) Then
            Me.onEndHistoryRoadinfoByRoadNameDelegate = AddressOf Me.OnEndHistoryRoadinfoByRoadName
        End If
        If (Me.onHistoryRoadinfoByRoadNameCompletedDelegate Is Nothing) Then
            Me.onHistoryRoadinfoByRoadNameCompletedDelegate = AddressOf Me.OnHistoryRoadinfoByRoadNameCompleted
        End If
        ' The order {csn, roadName, sortRule} matches the indexes read in
        ' OnBeginHistoryRoadinfoByRoadName.
        MyBase.InvokeAsync(Me.onBeginHistoryRoadinfoByRoadNameDelegate, New Object() {csn, roadName, sortRule}, Me.onEndHistoryRoadinfoByRoadNameDelegate, Me.onHistoryRoadinfoByRoadNameCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface member for the road-history lookup by departure and destination. It passes the
    ''' prepared message straight to Channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function HistoryRoadinfoByDepDest(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoByDepDestRequest) As VoiceBoxService.MainService.HistoryRoadinfoByDepDestResponse Implements VoiceBoxService.MainService.MainServiceSoap.HistoryRoadinfoByDepDest
        Return MyBase.Channel.HistoryRoadinfoByDepDest(request)
    End Function
    
    ''' <summary>
    ''' Fills csn, departure, destination and sortRule into a new Body. departure and destination
    ''' are separate string fields, so swapping the arguments swaps them in the request.
    ''' </summary>
    Public Function HistoryRoadinfoByDepDest(ByVal csn As Integer, ByVal departure As String, ByVal destination As String, ByVal sortRule As Integer) As String
        Dim inValue As VoiceBoxService.MainService.HistoryRoadinfoByDepDestRequest = New VoiceBoxService.MainService.HistoryRoadinfoByDepDestRequest()
        inValue.Body = New VoiceBoxService.MainService.HistoryRoadinfoByDepDestRequestBody()
        inValue.Body.csn = csn
        inValue.Body.departure = departure
        inValue.Body.destination = destination
        inValue.Body.sortRule = sortRule
        Dim retVal As VoiceBoxService.MainService.HistoryRoadinfoByDepDestResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).HistoryRoadinfoByDepDest(inValue)
        Return retVal.Body.HistoryRoadinfoByDepDestResult
    End Function
    
    ''' <summary>
    ''' Interface Begin member; it forwards the departure/destination request with the caller's
    ''' callback and state.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginHistoryRoadinfoByDepDest(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoByDepDestRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginHistoryRoadinfoByDepDest
        Return MyBase.Channel.BeginHistoryRoadinfoByDepDest(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the four-field request and starts it through the interface, returning the
    ''' IAsyncResult needed by EndHistoryRoadinfoByDepDest.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginHistoryRoadinfoByDepDest(ByVal csn As Integer, ByVal departure As String, ByVal destination As String, ByVal sortRule As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.HistoryRoadinfoByDepDestRequest = New VoiceBoxService.MainService.HistoryRoadinfoByDepDestRequest()
        inValue.Body = New VoiceBoxService.MainService.HistoryRoadinfoByDepDestRequestBody()
        inValue.Body.csn = csn
        inValue.Body.departure = departure
        inValue.Body.destination = destination
        inValue.Body.sortRule = sortRule
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginHistoryRoadinfoByDepDest(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Implements the interface End under a separate name, so it does not clash with the
    ''' String-returning EndHistoryRoadinfoByDepDest.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndHistoryRoadinfoByDepDest(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.HistoryRoadinfoByDepDestResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndHistoryRoadinfoByDepDest
        Return MyBase.Channel.EndHistoryRoadinfoByDepDest(result)
    End Function
    
    ''' <summary>
    ''' Completes the call and extracts the HistoryRoadinfoByDepDestResult string; a channel fault
    ''' is thrown from here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndHistoryRoadinfoByDepDest(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.HistoryRoadinfoByDepDestResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndHistoryRoadinfoByDepDest(result)
        Return retVal.Body.HistoryRoadinfoByDepDestResult
    End Function
    
    ''' <summary>
    ''' Reads four values in order: csn at 0, departure at 1, destination at 2, sortRule at 3. This
    ''' must mirror the array built by the event-based entry point.
    ''' </summary>
    Private Function OnBeginHistoryRoadinfoByDepDest(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim departure As String = CType(inValues(1),String)
        Dim destination As String = CType(inValues(2),String)
        Dim sortRule As Integer = CType(inValues(3),Integer)
        Return Me.BeginHistoryRoadinfoByDepDest(csn, departure, destination, sortRule, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packs the string result as element 0 of the Object array the completion step receives.
    ''' </summary>
    Private Function OnEndHistoryRoadinfoByDepDest(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndHistoryRoadinfoByDepDest(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Converts the base completion arguments into HistoryRoadinfoByDepDestCompletedEventArgs and
    ''' raises the event when a handler is attached.
    ''' </summary>
    Private Sub OnHistoryRoadinfoByDepDestCompleted(ByVal state As Object)
        If (Not (Me.HistoryRoadinfoByDepDestCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent HistoryRoadinfoByDepDestCompleted(Me, New HistoryRoadinfoByDepDestCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload that passes Nothing for userState, so the completed handler receives Nothing as
    ''' UserState.
    ''' </summary>
    Public Sub HistoryRoadinfoByDepDestAsync(ByVal csn As Integer, ByVal departure As String, ByVal destination As String, ByVal sortRule As Integer)
        Me.HistoryRoadinfoByDepDestAsync(csn, departure, destination, sortRule, Nothing)
    End Sub
    
End Class

' Implements the client side of several SOAP operations by forwarding each one to the channel that
' System.ServiceModel.ClientBase owns, in three calling styles: blocking, Begin/End with an
' IAsyncResult, and event-based Async methods. The blocking and Begin styles copy loose parameters
' into a new request object with a Body, then call back through the MainServiceSoap interface so
' the interface-implementing member reaches MyBase.Channel. The End style takes the typed response
' and returns only the string result from its Body. The event style packs its arguments into an
' Object array for ClientBase.InvokeAsync, which hands them to a private OnBegin method and sends
' the OnEnd method's output to a private OnCompleted method that raises the public Completed
' event. That path relies on the three delegate fields for each operation, which are created on
' first use and then reused.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Event-based entry point. userState is passed through unchanged to the completed event
    ''' arguments, so a caller can tell apart several calls that are in flight at once.
    ''' </summary>
    Public Overloads Sub GetAllLastPlanetDataByCenterSNAsync(ByVal centersn As Integer, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean, ByVal userState As Object)
        ' The three delegate fields are filled only on the first call. Later calls reuse the same
        ' delegate instances instead of allocating new ones each time.
        If (Me.onBeginGetAllLastPlanetDataByCenterSNDelegate Is Nothing) Then
            Me.onBeginGetAllLastPlanetDataByCenterSNDelegate = AddressOf Me.OnBeginGetAllLastPlanetDataByCenterSN
        End If
        If (Me.onEndGetAllLastPlanetDataByCenterSNDelegate Is Nothing) Then
            Me.onEndGetAllLastPlanetDataByCenterSNDelegate = AddressOf Me.OnEndGetAllLastPlanetDataByCenterSN
        End If
        If (Me.onGetAllLastPlanetDataByCenterSNCompletedDelegate Is Nothing) Then
            Me.onGetAllLastPlanetDataByCenterSNCompletedDelegate = AddressOf Me.OnGetAllLastPlanetDataByCenterSNCompleted
        End If
        ' The order in this array (centersn, isReal, isTidLogin, isContainsInvalid) is a contract
        ' with OnBeginGetAllLastPlanetDataByCenterSN, which reads the values back by index.
        ' Reordering either side would give the service the wrong arguments.
        MyBase.InvokeAsync(Me.onBeginGetAllLastPlanetDataByCenterSNDelegate, New Object() {centersn, isReal, isTidLogin, isContainsInvalid}, Me.onEndGetAllLastPlanetDataByCenterSNDelegate, Me.onGetAllLastPlanetDataByCenterSNCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' EditorBrowsableState.Advanced hides this overload from IntelliSense by default, which steers
    ''' callers toward the loose-parameter overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetAllNextLevelSubUsersByCenterSN(ByVal request As VoiceBoxService.MainService.GetAllNextLevelSubUsersByCenterSNRequest) As VoiceBoxService.MainService.GetAllNextLevelSubUsersByCenterSNResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetAllNextLevelSubUsersByCenterSN
        ' This is the only step in the blocking path that touches the channel. The typed response
        ' is returned unchanged, and any communication or fault exception from the channel reaches
        ' the caller as-is.
        Return MyBase.Channel.GetAllNextLevelSubUsersByCenterSN(request)
    End Function
    
    ''' <summary>
    ''' Blocking convenience overload that builds the request and returns just the string result,
    ''' hiding the request and response wrappers.
    ''' </summary>
    Public Function GetAllNextLevelSubUsersByCenterSN(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal serviceType As Integer) As String
        ' The request and its Body are separate objects. Body has to be created before any field
        ' is set, or the assignments below would dereference Nothing.
        Dim inValue As VoiceBoxService.MainService.GetAllNextLevelSubUsersByCenterSNRequest = New VoiceBoxService.MainService.GetAllNextLevelSubUsersByCenterSNRequest
        inValue.Body = New VoiceBoxService.MainService.GetAllNextLevelSubUsersByCenterSNRequestBody
        inValue.Body.centersn = centersn
        inValue.Body.userName = userName
        inValue.Body.pass = pass
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.serviceType = serviceType
        ' The CType to MainServiceSoap dispatches to the Implements member above, which forwards
        ' to MyBase.Channel. Both overloads share the name, so casting to the interface is what
        ' selects the request-object version.
        Dim retVal As VoiceBoxService.MainService.GetAllNextLevelSubUsersByCenterSNResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetAllNextLevelSubUsersByCenterSN(inValue)
        ' Body is read without a check, so a response whose Body is Nothing raises
        ' NullReferenceException here rather than returning Nothing.
        Return retVal.Body.GetAllNextLevelSubUsersByCenterSNResult
    End Function
    
    ''' <summary>
    ''' Begin half of the interface contract. callback and asyncState go straight to the channel,
    ''' which calls callback when the reply arrives and exposes asyncState on the returned
    ''' IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetAllNextLevelSubUsersByCenterSN(ByVal request As VoiceBoxService.MainService.GetAllNextLevelSubUsersByCenterSNRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetAllNextLevelSubUsersByCenterSN
        Return MyBase.Channel.BeginGetAllNextLevelSubUsersByCenterSN(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the same request as the blocking overload but starts the call without waiting. The
    ''' IAsyncResult returned must later be passed to EndGetAllNextLevelSubUsersByCenterSN to
    ''' collect the string or the exception.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetAllNextLevelSubUsersByCenterSN(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal serviceType As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetAllNextLevelSubUsersByCenterSNRequest = New VoiceBoxService.MainService.GetAllNextLevelSubUsersByCenterSNRequest
        inValue.Body = New VoiceBoxService.MainService.GetAllNextLevelSubUsersByCenterSNRequestBody
        inValue.Body.centersn = centersn
        inValue.Body.userName = userName
        inValue.Body.pass = pass
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.serviceType = serviceType
        ' The interface cast selects the request-object Begin overload. A direct call by name
        ' would be ambiguous only in the number of parameters, but going through the interface
        ' keeps every path on the channel-forwarding member.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetAllNextLevelSubUsersByCenterSN(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' This member has a prefixed name because the string-returning
    ''' EndGetAllNextLevelSubUsersByCenterSN below takes the same single IAsyncResult parameter. VB
    ''' cannot overload on return type alone, so the interface method is mapped here through
    ''' Implements.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetAllNextLevelSubUsersByCenterSN(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetAllNextLevelSubUsersByCenterSNResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetAllNextLevelSubUsersByCenterSN
        ' Completes the channel call started by BeginGetAllNextLevelSubUsersByCenterSN. A fault or
        ' communication error from the request is thrown here, not at Begin.
        Return MyBase.Channel.EndGetAllNextLevelSubUsersByCenterSN(result)
    End Function
    
    ''' <summary>
    ''' Pairs with either Begin overload, since both reach the same channel call. The result must
    ''' come from a Begin of this same operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetAllNextLevelSubUsersByCenterSN(ByVal result As System.IAsyncResult) As String
        ' The only way to reach the prefixed interface member by its contract name is this cast to
        ' MainServiceSoap.
        Dim retVal As VoiceBoxService.MainService.GetAllNextLevelSubUsersByCenterSNResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetAllNextLevelSubUsersByCenterSN(result)
        Return retVal.Body.GetAllNextLevelSubUsersByCenterSNResult
    End Function
    
    ''' <summary>
    ''' Called by ClientBase.InvokeAsync with the array built in
    ''' GetAllNextLevelSubUsersByCenterSNAsync. For example,
    ''' GetAllNextLevelSubUsersByCenterSNAsync(7, "a", "b", True, 2) produces {7, "a", "b", True,
    ''' 2}, so index 0 yields 7 and index 4 yields 2.
    ''' </summary>
    Private Function OnBeginGetAllNextLevelSubUsersByCenterSN(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' With Option Strict On each element is unboxed explicitly. An element of the wrong type
        ' throws InvalidCastException, which happens if the array order no longer matches this
        ' unpacking.
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim userName As String = CType(inValues(1),String)
        Dim pass As String = CType(inValues(2),String)
        Dim isTidLogin As Boolean = CType(inValues(3),Boolean)
        Dim serviceType As Integer = CType(inValues(4),Integer)
        ' Delegates to the loose-parameter Begin overload, so the event path and the Begin/End
        ' path send identical requests.
        Return Me.BeginGetAllNextLevelSubUsersByCenterSN(centersn, userName, pass, isTidLogin, serviceType, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' InvokeAsync expects the end step to return an Object array. Its contents become
    ''' InvokeAsyncCompletedEventArgs.Results.
    ''' </summary>
    Private Function OnEndGetAllNextLevelSubUsersByCenterSN(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetAllNextLevelSubUsersByCenterSN(result)
        ' A one-element array. The completed event arguments read the string back from Results at
        ' index 0.
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Receives the InvokeAsyncCompletedEventArgs that ClientBase builds from the end step's
    ''' output, or from the exception it threw, and re-wraps it in the operation-specific event
    ''' arguments.
    ''' </summary>
    Private Sub OnGetAllNextLevelSubUsersByCenterSNCompleted(ByVal state As Object)
        ' GetAllNextLevelSubUsersByCenterSNCompletedEvent is the hidden backing field VB creates
        ' for the event. Testing it skips building event arguments when no handler is attached, in
        ' which case the result is dropped.
        If (Not (Me.GetAllNextLevelSubUsersByCenterSNCompletedEvent) Is Nothing) Then
            ' state is always the ClientBase completion arguments here, because this method is
            ' only reached as the completion delegate passed to InvokeAsync.
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied as they are. When Error is set,
            ' the caller is expected to check it before reading the result.
            RaiseEvent GetAllNextLevelSubUsersByCenterSNCompleted(Me, New VoiceBoxService.MainService.GetAllNextLevelSubUsersByCenterSNCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload for callers that do not need to correlate calls. It passes Nothing as userState.
    ''' </summary>
    Public Sub GetAllNextLevelSubUsersByCenterSNAsync(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal serviceType As Integer)
        Me.GetAllNextLevelSubUsersByCenterSNAsync(centersn, userName, pass, isTidLogin, serviceType, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns at once. The string result or error arrives later through the
    ''' GetAllNextLevelSubUsersByCenterSNCompleted event.
    ''' </summary>
    Public Sub GetAllNextLevelSubUsersByCenterSNAsync(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal serviceType As Integer, ByVal userState As Object)
        ' Delegates are created lazily and cached in fields, so each operation allocates its three
        ' delegates at most once per client instance.
        If (Me.onBeginGetAllNextLevelSubUsersByCenterSNDelegate Is Nothing) Then
            Me.onBeginGetAllNextLevelSubUsersByCenterSNDelegate = AddressOf Me.OnBeginGetAllNextLevelSubUsersByCenterSN
        End If
        If (Me.onEndGetAllNextLevelSubUsersByCenterSNDelegate Is Nothing) Then
            Me.onEndGetAllNextLevelSubUsersByCenterSNDelegate = AddressOf Me.OnEndGetAllNextLevelSubUsersByCenterSN
        End If
        If (Me.onGetAllNextLevelSubUsersByCenterSNCompletedDelegate Is Nothing) Then
            Me.onGetAllNextLevelSubUsersByCenterSNCompletedDelegate = AddressOf Me.OnGetAllNextLevelSubUsersByCenterSNCompleted
        End If
        ' Argument order here must match the indexes read in
        ' OnBeginGetAllNextLevelSubUsersByCenterSN: centersn 0, userName 1, pass 2, isTidLogin 3,
        ' serviceType 4.
        MyBase.InvokeAsync(Me.onBeginGetAllNextLevelSubUsersByCenterSNDelegate, New Object() {centersn, userName, pass, isTidLogin, serviceType}, Me.onEndGetAllNextLevelSubUsersByCenterSNDelegate, Me.onGetAllNextLevelSubUsersByCenterSNCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface member for GetAllSubObjectByCenterSN. It forwards the request unchanged, just as
    ''' the other request-object members forward theirs.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetAllSubObjectByCenterSN(ByVal request As VoiceBoxService.MainService.GetAllSubObjectByCenterSNRequest) As VoiceBoxService.MainService.GetAllSubObjectByCenterSNResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetAllSubObjectByCenterSN
        Return MyBase.Channel.GetAllSubObjectByCenterSN(request)
    End Function
    
    ''' <summary>
    ''' Takes the same five parameters as GetAllNextLevelSubUsersByCenterSN but fills a
    ''' GetAllSubObjectByCenterSNRequestBody. The two request types are distinct, so the bodies
    ''' cannot be swapped.
    ''' </summary>
    Public Function GetAllSubObjectByCenterSN(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal serviceType As Integer) As String
        Dim inValue As VoiceBoxService.MainService.GetAllSubObjectByCenterSNRequest = New VoiceBoxService.MainService.GetAllSubObjectByCenterSNRequest
        inValue.Body = New VoiceBoxService.MainService.GetAllSubObjectByCenterSNRequestBody
        inValue.Body.centersn = centersn
        inValue.Body.userName = userName
        inValue.Body.pass = pass
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.serviceType = serviceType
        ' The interface cast routes to the channel-forwarding member, so exceptions from the
        ' service surface from this line.
        Dim retVal As VoiceBoxService.MainService.GetAllSubObjectByCenterSNResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetAllSubObjectByCenterSN(inValue)
        ' Returns the string exactly as the response Body holds it. Nothing here parses or checks
        ' it.
        Return retVal.Body.GetAllSubObjectByCenterSNResult
    End Function
    
    ''' <summary>
    ''' Starts the call on the channel. callback runs when the call completes, and asyncState comes
    ''' back on the IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetAllSubObjectByCenterSN(ByVal request As VoiceBoxService.MainService.GetAllSubObjectByCenterSNRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetAllSubObjectByCenterSN
        Return MyBase.Channel.BeginGetAllSubObjectByCenterSN(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Fills the request body exactly like the blocking overload, so the synchronous and
    ''' asynchronous calls send the same payload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetAllSubObjectByCenterSN(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal serviceType As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetAllSubObjectByCenterSNRequest = New VoiceBoxService.MainService.GetAllSubObjectByCenterSNRequest
        inValue.Body = New VoiceBoxService.MainService.GetAllSubObjectByCenterSNRequestBody
        inValue.Body.centersn = centersn
        inValue.Body.userName = userName
        inValue.Body.pass = pass
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.serviceType = serviceType
        ' The IAsyncResult returned here has to be given to EndGetAllSubObjectByCenterSN to get
        ' the result and to surface any error.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetAllSubObjectByCenterSN(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Given a prefixed name so the string-returning EndGetAllSubObjectByCenterSN can keep the
    ''' contract name with the same parameter list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetAllSubObjectByCenterSN(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetAllSubObjectByCenterSNResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetAllSubObjectByCenterSN
        Return MyBase.Channel.EndGetAllSubObjectByCenterSN(result)
    End Function
    
    ''' <summary>
    ''' Unwraps the string result. Any exception from the call is thrown from this End call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetAllSubObjectByCenterSN(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetAllSubObjectByCenterSNResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetAllSubObjectByCenterSN(result)
        Return retVal.Body.GetAllSubObjectByCenterSNResult
    End Function
    
    ''' <summary>
    ''' Unpacks the array built by GetAllSubObjectByCenterSNAsync by position. Indexes 0 through 4
    ''' must stay in step with that array.
    ''' </summary>
    Private Function OnBeginGetAllSubObjectByCenterSN(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim userName As String = CType(inValues(1),String)
        Dim pass As String = CType(inValues(2),String)
        Dim isTidLogin As Boolean = CType(inValues(3),Boolean)
        Dim serviceType As Integer = CType(inValues(4),Integer)
        ' Reuses the public Begin overload, so the request built for the event path matches the
        ' one built for the direct Begin call.
        Return Me.BeginGetAllSubObjectByCenterSN(centersn, userName, pass, isTidLogin, serviceType, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the string as the only element of the Results array that InvokeAsync expects.
    ''' </summary>
    Private Function OnEndGetAllSubObjectByCenterSN(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetAllSubObjectByCenterSN(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raised only when a handler is attached. Otherwise the completion, including any error, goes
    ''' unobserved.
    ''' </summary>
    Private Sub OnGetAllSubObjectByCenterSNCompleted(ByVal state As Object)
        If (Not (Me.GetAllSubObjectByCenterSNCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetAllSubObjectByCenterSNCompleted(Me, New VoiceBoxService.MainService.GetAllSubObjectByCenterSNCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as userState, so handlers see Nothing in UserState for calls made through
    ''' this overload.
    ''' </summary>
    Public Sub GetAllSubObjectByCenterSNAsync(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal serviceType As Integer)
        Me.GetAllSubObjectByCenterSNAsync(centersn, userName, pass, isTidLogin, serviceType, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form. The result is delivered through GetAllSubObjectByCenterSNCompleted rather
    ''' than returned.
    ''' </summary>
    Public Sub GetAllSubObjectByCenterSNAsync(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal serviceType As Integer, ByVal userState As Object)
        If (Me.onBeginGetAllSubObjectByCenterSNDelegate Is Nothing) Then
            Me.onBeginGetAllSubObjectByCenterSNDelegate = AddressOf Me.OnBeginGetAllSubObjectByCenterSN
        End If
        If (Me.onEndGetAllSubObjectByCenterSNDelegate Is Nothing) Then
            Me.onEndGetAllSubObjectByCenterSNDelegate = AddressOf Me.OnEndGetAllSubObjectByCenterSN
        End If
        If (Me.onGetAllSubObjectByCenterSNCompletedDelegate Is Nothing) Then
            Me.onGetAllSubObjectByCenterSNCompletedDelegate = AddressOf Me.OnGetAllSubObjectByCenterSNCompleted
        End If
        ' The array order centersn, userName, pass, isTidLogin, serviceType is the contract that
        ' OnBeginGetAllSubObjectByCenterSN unpacks by index.
        MyBase.InvokeAsync(Me.onBeginGetAllSubObjectByCenterSNDelegate, New Object() {centersn, userName, pass, isTidLogin, serviceType}, Me.onEndGetAllSubObjectByCenterSNDelegate, Me.onGetAllSubObjectByCenterSNCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface member for CreateUserByCenterSN. Its request body carries newUserStr where the
    ''' lookup operations carry serviceType.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateUserByCenterSN(ByVal request As VoiceBoxService.MainService.CreateUserByCenterSNRequest) As VoiceBoxService.MainService.CreateUserByCenterSNResponse Implements VoiceBoxService.MainService.MainServiceSoap.CreateUserByCenterSN
        Return MyBase.Channel.CreateUserByCenterSN(request)
    End Function
    
    ''' <summary>
    ''' newUserStr is a String placed as-is into the body. Its format is whatever the service
    ''' expects, and this method neither builds nor validates it.
    ''' </summary>
    Public Function CreateUserByCenterSN(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal newUserStr As String) As String
        Dim inValue As VoiceBoxService.MainService.CreateUserByCenterSNRequest = New VoiceBoxService.MainService.CreateUserByCenterSNRequest
        inValue.Body = New VoiceBoxService.MainService.CreateUserByCenterSNRequestBody
        inValue.Body.centersn = centersn
        inValue.Body.userName = userName
        inValue.Body.pass = pass
        inValue.Body.isTidLogin = isTidLogin
        ' newUserStr is assigned after the four parameters it shares with the other operations,
        ' matching its position in the Async argument array.
        inValue.Body.newUserStr = newUserStr
        ' Goes through the interface so the call reaches MyBase.Channel. Because the call is
        ' blocking, the calling thread waits here until the reply or an exception arrives.
        Dim retVal As VoiceBoxService.MainService.CreateUserByCenterSNResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CreateUserByCenterSN(inValue)
        Return retVal.Body.CreateUserByCenterSNResult
    End Function
    
    ''' <summary>
    ''' Starts CreateUserByCenterSN on the channel without blocking.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCreateUserByCenterSN(ByVal request As VoiceBoxService.MainService.CreateUserByCenterSNRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCreateUserByCenterSN
        Return MyBase.Channel.BeginCreateUserByCenterSN(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Same body construction as the blocking CreateUserByCenterSN. The request reaches the channel
    ''' through the interface cast.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCreateUserByCenterSN(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal newUserStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CreateUserByCenterSNRequest = New VoiceBoxService.MainService.CreateUserByCenterSNRequest
        inValue.Body = New VoiceBoxService.MainService.CreateUserByCenterSNRequestBody
        inValue.Body.centersn = centersn
        inValue.Body.userName = userName
        inValue.Body.pass = pass
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.newUserStr = newUserStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCreateUserByCenterSN(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed name for the same reason as the other End members: the string-returning
    ''' EndCreateUserByCenterSN keeps the contract name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndCreateUserByCenterSN(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CreateUserByCenterSNResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCreateUserByCenterSN
        Return MyBase.Channel.EndCreateUserByCenterSN(result)
    End Function
    
    ''' <summary>
    ''' Unwraps CreateUserByCenterSNResult from the typed response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCreateUserByCenterSN(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.CreateUserByCenterSNResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCreateUserByCenterSN(result)
        Return retVal.Body.CreateUserByCenterSNResult
    End Function
    
    ''' <summary>
    ''' Index 4 holds newUserStr as a String. For the lookup operations the same slot holds an
    ''' Integer, so the unpacking is specific to each operation.
    ''' </summary>
    Private Function OnBeginCreateUserByCenterSN(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim userName As String = CType(inValues(1),String)
        Dim pass As String = CType(inValues(2),String)
        Dim isTidLogin As Boolean = CType(inValues(3),Boolean)
        Dim newUserStr As String = CType(inValues(4),String)
        ' Forwards to the loose-parameter Begin overload together with the callback and state that
        ' InvokeAsync supplies.
        Return Me.BeginCreateUserByCenterSN(centersn, userName, pass, isTidLogin, newUserStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the result so it appears as Results(0) in the completion arguments.
    ''' </summary>
    Private Function OnEndCreateUserByCenterSN(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCreateUserByCenterSN(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Turns ClientBase's generic completion arguments into CreateUserByCenterSNCompletedEventArgs,
    ''' but only if a handler is subscribed.
    ''' </summary>
    Private Sub OnCreateUserByCenterSNCompleted(ByVal state As Object)
        If (Not (Me.CreateUserByCenterSNCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CreateUserByCenterSNCompleted(Me, New VoiceBoxService.MainService.CreateUserByCenterSNCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Convenience overload that passes Nothing for userState.
    ''' </summary>
    Public Sub CreateUserByCenterSNAsync(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal newUserStr As String)
        Me.CreateUserByCenterSNAsync(centersn, userName, pass, isTidLogin, newUserStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts CreateUserByCenterSN through InvokeAsync. The outcome arrives later through the
    ''' CreateUserByCenterSNCompleted event.
    ''' </summary>
    Public Sub CreateUserByCenterSNAsync(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal newUserStr As String, ByVal userState As Object)
        If (Me.onBeginCreateUserByCenterSNDelegate Is Nothing) Then
            Me.onBeginCreateUserByCenterSNDelegate = AddressOf Me.OnBeginCreateUserByCenterSN
        End If
        If (Me.onEndCreateUserByCenterSNDelegate Is Nothing) Then
            Me.onEndCreateUserByCenterSNDelegate = AddressOf Me.OnEndCreateUserByCenterSN
        End If
        If (Me.onCreateUserByCenterSNCompletedDelegate Is Nothing) Then
            Me.onCreateUserByCenterSNCompletedDelegate = AddressOf Me.OnCreateUserByCenterSNCompleted
        End If
        ' The order of newUserStr and the other values must match the indexes read in
        ' OnBeginCreateUserByCenterSN.
        MyBase.InvokeAsync(Me.onBeginCreateUserByCenterSNDelegate, New Object() {centersn, userName, pass, isTidLogin, newUserStr}, Me.onEndCreateUserByCenterSNDelegate, Me.onCreateUserByCenterSNCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface member for ModifyUserByCenterSN. It has the same parameter shape as
    ''' CreateUserByCenterSN, but its request and response types are separate.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ModifyUserByCenterSN(ByVal request As VoiceBoxService.MainService.ModifyUserByCenterSNRequest) As VoiceBoxService.MainService.ModifyUserByCenterSNResponse Implements VoiceBoxService.MainService.MainServiceSoap.ModifyUserByCenterSN
        Return MyBase.Channel.ModifyUserByCenterSN(request)
    End Function
    
    ''' <summary>
    ''' Sends newUserStr to the modify operation and returns the service's string reply unchanged.
    ''' </summary>
    Public Function ModifyUserByCenterSN(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal newUserStr As String) As String
        Dim inValue As VoiceBoxService.MainService.ModifyUserByCenterSNRequest = New VoiceBoxService.MainService.ModifyUserByCenterSNRequest
        inValue.Body = New VoiceBoxService.MainService.ModifyUserByCenterSNRequestBody
        inValue.Body.centersn = centersn
        inValue.Body.userName = userName
        inValue.Body.pass = pass
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.newUserStr = newUserStr
        ' Blocks until the channel returns. Faults are thrown from here to the caller.
        Dim retVal As VoiceBoxService.MainService.ModifyUserByCenterSNResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).ModifyUserByCenterSN(inValue)
        Return retVal.Body.ModifyUserByCenterSNResult
    End Function
    
    ''' <summary>
    ''' Starts ModifyUserByCenterSN on the channel without blocking.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginModifyUserByCenterSN(ByVal request As VoiceBoxService.MainService.ModifyUserByCenterSNRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginModifyUserByCenterSN
        Return MyBase.Channel.BeginModifyUserByCenterSN(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds a ModifyUserByCenterSNRequest and starts the call. The returned IAsyncResult must
    ''' later be passed to EndModifyUserByCenterSN.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginModifyUserByCenterSN(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal newUserStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.ModifyUserByCenterSNRequest = New VoiceBoxService.MainService.ModifyUserByCenterSNRequest
        inValue.Body = New VoiceBoxService.MainService.ModifyUserByCenterSNRequestBody
        inValue.Body.centersn = centersn
        inValue.Body.userName = userName
        inValue.Body.pass = pass
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.newUserStr = newUserStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginModifyUserByCenterSN(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed name so the string-returning EndModifyUserByCenterSN can keep the contract name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndModifyUserByCenterSN(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.ModifyUserByCenterSNResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndModifyUserByCenterSN
        Return MyBase.Channel.EndModifyUserByCenterSN(result)
    End Function
    
    ''' <summary>
    ''' Unwraps ModifyUserByCenterSNResult. Exceptions raised by the call surface here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndModifyUserByCenterSN(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.ModifyUserByCenterSNResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndModifyUserByCenterSN(result)
        Return retVal.Body.ModifyUserByCenterSNResult
    End Function
    
    ''' <summary>
    ''' Unpacks five positional values. A mismatch with the ModifyUserByCenterSNAsync array causes
    ''' an InvalidCastException at the first slot whose type differs.
    ''' </summary>
    Private Function OnBeginModifyUserByCenterSN(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim userName As String = CType(inValues(1),String)
        Dim pass As String = CType(inValues(2),String)
        Dim isTidLogin As Boolean = CType(inValues(3),Boolean)
        Dim newUserStr As String = CType(inValues(4),String)
        Return Me.BeginModifyUserByCenterSN(centersn, userName, pass, isTidLogin, newUserStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the one-element array that becomes Results for the completed event.
    ''' </summary>
    Private Function OnEndModifyUserByCenterSN(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndModifyUserByCenterSN(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises ModifyUserByCenterSNCompleted with the copied result, error, cancellation flag and
    ''' user state, and does nothing if no handler is attached.
    ''' </summary>
    Private Sub OnModifyUserByCenterSNCompleted(ByVal state As Object)
        If (Not (Me.ModifyUserByCenterSNCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent ModifyUserByCenterSNCompleted(Me, New VoiceBoxService.MainService.ModifyUserByCenterSNCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Sub ModifyUserByCenterSNAsync(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal newUserStr As String)
        Me.ModifyUserByCenterSNAsync(centersn, userName, pass, isTidLogin, newUserStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the begin, end and completed delegates on first use, then starts the call through
    ''' InvokeAsync.
    ''' </summary>
    Public Sub ModifyUserByCenterSNAsync(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal newUserStr As String, ByVal userState As Object)
        If (Me.onBeginModifyUserByCenterSNDelegate Is Nothing) Then
            Me.onBeginModifyUserByCenterSNDelegate = AddressOf Me.OnBeginModifyUserByCenterSN
        End If
        If (Me.onEndModifyUserByCenterSNDelegate Is Nothing) Then
            Me.onEndModifyUserByCenterSNDelegate = AddressOf Me.OnEndModifyUserByCenterSN
        End If
        If (Me.onModifyUserByCenterSNCompletedDelegate Is Nothing) Then
            Me.onModifyUserByCenterSNCompletedDelegate = AddressOf Me.OnModifyUserByCenterSNCompleted
        End If
        ' The array order must match the indexes read in OnBeginModifyUserByCenterSN.
        MyBase.InvokeAsync(Me.onBeginModifyUserByCenterSNDelegate, New Object() {centersn, userName, pass, isTidLogin, newUserStr}, Me.onEndModifyUserByCenterSNDelegate, Me.onModifyUserByCenterSNCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface member for DeleteUserByCenterSN. It takes the same five values as create and
    ''' modify, including newUserStr.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteUserByCenterSN(ByVal request As VoiceBoxService.MainService.DeleteUserByCenterSNRequest) As VoiceBoxService.MainService.DeleteUserByCenterSNResponse Implements VoiceBoxService.MainService.MainServiceSoap.DeleteUserByCenterSN
        Return MyBase.Channel.DeleteUserByCenterSN(request)
    End Function
    
    ''' <summary>
    ''' Even though this operation deletes, the body still carries newUserStr. Whatever the caller
    ''' passes is sent to the service as-is.
    ''' </summary>
    Public Function DeleteUserByCenterSN(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal newUserStr As String) As String
        Dim inValue As VoiceBoxService.MainService.DeleteUserByCenterSNRequest = New VoiceBoxService.MainService.DeleteUserByCenterSNRequest
        inValue.Body = New VoiceBoxService.MainService.DeleteUserByCenterSNRequestBody
        inValue.Body.centersn = centersn
        inValue.Body.userName = userName
        inValue.Body.pass = pass
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.newUserStr = newUserStr
        ' Blocking call through the interface to the channel. The string reply is read from the
        ' response Body on the next line.
        Dim retVal As VoiceBoxService.MainService.DeleteUserByCenterSNResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).DeleteUserByCenterSN(inValue)
        Return retVal.Body.DeleteUserByCenterSNResult
    End Function
    
    ''' <summary>
    ''' Starts DeleteUserByCenterSN on the channel and returns its IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDeleteUserByCenterSN(ByVal request As VoiceBoxService.MainService.DeleteUserByCenterSNRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginDeleteUserByCenterSN
        Return MyBase.Channel.BeginDeleteUserByCenterSN(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the delete request the same way as the blocking overload, so both paths send an
    ''' identical body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDeleteUserByCenterSN(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal newUserStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.DeleteUserByCenterSNRequest = New VoiceBoxService.MainService.DeleteUserByCenterSNRequest
        inValue.Body = New VoiceBoxService.MainService.DeleteUserByCenterSNRequestBody
        inValue.Body.centersn = centersn
        inValue.Body.userName = userName
        inValue.Body.pass = pass
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.newUserStr = newUserStr
        ' Dispatches through the interface to the channel's Begin call. callback runs once the
        ' reply is available.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginDeleteUserByCenterSN(inValue, callback, asyncState)
    End Function
    
End Class

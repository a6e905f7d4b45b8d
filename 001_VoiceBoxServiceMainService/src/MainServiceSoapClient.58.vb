' Gives callers three ways to run each of several remote SOAP operations over the WCF channel held
' by ClientBase: a blocking call, a Begin/End pair, and an event-based Async method. Each
' flat-parameter overload copies its arguments into a new request object and its Body, then calls
' through the MainServiceSoap interface so that the request-typed implementation forwards it to
' MyBase.Channel; the matching blocking or End overload unwraps the single string result from the
' response Body. The event-based path runs through ClientBase.InvokeAsync, which calls a private
' OnBegin method that unpacks an object array by position, an OnEnd method that wraps the string
' back into a one-element array, and an OnCompleted method that raises the operation's Completed
' event. The delegates for those three private methods are created on first use and kept in
' per-instance fields, so the order of values in each Async array must match the index reads in
' its OnBegin method.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Starts the latest alert log operation and returns at once; the result arrives later through
    ''' the completion delegate rather than as a return value. The values are boxed into an object
    ''' array in the order centersn, isTidLogin, interval, and InvokeAsync hands that array
    ''' unchanged to the begin delegate as its inValues, so that order is the contract the begin
    ''' side reads by index.
    ''' </summary>
    Public Overloads Sub GetLastestAlertLogAsync(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal interval As Integer, ByVal userState As Object)
        ' Each of these checks assigns only while the field is still Nothing, so the first call on
        ' a client creates the delegate and every later call reuses that same instance instead of
        ' allocating a new one.
        If (Me.onBeginGetLastestAlertLogDelegate Is Nothing) Then
            Me.onBeginGetLastestAlertLogDelegate = AddressOf Me.OnBeginGetLastestAlertLog
        End If
        If (Me.onEndGetLastestAlertLogDelegate Is Nothing) Then
            Me.onEndGetLastestAlertLogDelegate = AddressOf Me.OnEndGetLastestAlertLog
        End If
        If (Me.onGetLastestAlertLogCompletedDelegate Is Nothing) Then
            Me.onGetLastestAlertLogCompletedDelegate = AddressOf Me.OnGetLastestAlertLogCompleted
        End If
        ' InvokeAsync calls the begin delegate with the array, calls the end delegate once the
        ' channel finishes, and then posts the completed delegate with
        ' InvokeAsyncCompletedEventArgs carrying the results array, any error, the cancel flag and
        ' userState, which is how a caller tells overlapping calls apart.
        MyBase.InvokeAsync(Me.onBeginGetLastestAlertLogDelegate, New Object() {centersn, isTidLogin, interval}, Me.onEndGetLastestAlertLogDelegate, Me.onGetLastestAlertLogCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Request-typed implementation of the interface member, hidden from default IntelliSense by
    ''' EditorBrowsable Advanced; the flat overloads below reach the channel only through this
    ''' method, so it is the one place where GetOprLog leaves the client.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetOprLog(ByVal request As VoiceBoxService.MainService.GetOprLogRequest) As VoiceBoxService.MainService.GetOprLogResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetOprLog
        Return MyBase.Channel.GetOprLog(request)
    End Function
    
    ''' <summary>
    ''' Blocking overload: the calling thread waits for the reply, and any fault or communication
    ''' exception raised by the channel propagates straight to the caller.
    ''' </summary>
    Public Function GetOprLog(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal startTime As ULong, ByVal endTime As ULong) As String
        Dim inValue As VoiceBoxService.MainService.GetOprLogRequest = New VoiceBoxService.MainService.GetOprLogRequest()
        ' The Body has to exist before the field assignments below, since each of them writes
        ' through inValue.Body and would throw a NullReferenceException on a request whose Body is
        ' still Nothing.
        inValue.Body = New VoiceBoxService.MainService.GetOprLogRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        ' The cast to the interface makes the call dispatch to the Implements method above, which
        ' forwards the request to MyBase.Channel.
        Dim retVal As VoiceBoxService.MainService.GetOprLogResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetOprLog(inValue)
        ' The response Body is read without a check, so a reply with no Body surfaces to the
        ' caller as an exception rather than as a Nothing result.
        Return retVal.Body.GetOprLogResult
    End Function
    
    ''' <summary>
    ''' Forwards the caller's request, callback and state unchanged; the returned IAsyncResult must
    ''' later be passed to an EndGetOprLog overload to collect the reply.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetOprLog(ByVal request As VoiceBoxService.MainService.GetOprLogRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetOprLog
        Return MyBase.Channel.BeginGetOprLog(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the request exactly as the blocking overload does, but returns as soon as the call is
    ''' started; callback and asyncState pass through untouched to the channel's Begin method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetOprLog(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal startTime As ULong, ByVal endTime As ULong, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetOprLogRequest = New VoiceBoxService.MainService.GetOprLogRequest()
        inValue.Body = New VoiceBoxService.MainService.GetOprLogRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        ' Going through the interface reaches the request-typed BeginGetOprLog, since both Begin
        ' overloads are members of this class.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetOprLog(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Carries a prefixed name because Visual Basic cannot overload by return type alone: this
    ''' method and the string-returning EndGetOprLog both take only an IAsyncResult, so the
    ''' Implements clause binds this one to the interface's EndGetOprLog under a different name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetOprLog(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetOprLogResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetOprLog
        Return MyBase.Channel.EndGetOprLog(result)
    End Function
    
    ''' <summary>
    ''' Must be given the IAsyncResult returned by one of the BeginGetOprLog overloads; it blocks
    ''' until that call finishes and returns only the string result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetOprLog(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetOprLogResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetOprLog(result)
        Return retVal.Body.GetOprLogResult
    End Function
    
    ''' <summary>
    ''' Called by InvokeAsync with the array built in GetOprLogAsync, where indexes 0 to 3 hold
    ''' centersn, isTidLogin, startTime and endTime. CType on a boxed Object converts rather than
    ''' strictly unboxes, so a misordered array can give wrong values without any error: a True
    ''' landing at index 0 would arrive as centersn = -1.
    ''' </summary>
    Private Function OnBeginGetOprLog(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim isTidLogin As Boolean = CType(inValues(1),Boolean)
        ' startTime and endTime were boxed as ULong by GetOprLogAsync, so these conversions return
        ' them unchanged.
        Dim startTime As ULong = CType(inValues(2),ULong)
        Dim endTime As ULong = CType(inValues(3),ULong)
        Return Me.BeginGetOprLog(centersn, isTidLogin, startTime, endTime, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' InvokeAsync calls this once the channel reports completion; if EndGetOprLog throws here, the
    ''' exception is recorded as the Error of the completion arguments instead of reaching the
    ''' caller of GetOprLogAsync.
    ''' </summary>
    Private Function OnEndGetOprLog(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetOprLog(result)
        ' The one-element array becomes the Results of the completion arguments, with the returned
        ' string at index 0.
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Runs through the asynchronous operation that InvokeAsync created for the call, so handlers
    ''' run on the synchronization context that was current when GetOprLogAsync was called, such as
    ''' a UI thread.
    ''' </summary>
    Private Sub OnGetOprLogCompleted(ByVal state As Object)
        ' GetOprLogCompletedEvent is the hidden backing field Visual Basic creates for the
        ' GetOprLogCompleted event; it is Nothing while no handler is attached, and then no event
        ' arguments are built at all.
        If (Not (Me.GetOprLogCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied one-to-one into the
            ' operation-specific arguments, so a handler must inspect Error before relying on the
            ' results.
            RaiseEvent GetOprLogCompleted(Me, New VoiceBoxService.MainService.GetOprLogCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as userState, so every completion raised for calls started through this
    ''' overload carries the same Nothing state and cannot be matched to its call by state alone.
    ''' </summary>
    Public Shadows Sub GetOprLogAsync(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal startTime As ULong, ByVal endTime As ULong)
        Me.GetOprLogAsync(centersn, isTidLogin, startTime, endTime, Nothing)
    End Sub
    
    ''' <summary>
    ''' Shadows hides any base-class member of the same name, so only these overloads are visible on
    ''' this type.
    ''' </summary>
    Public Shadows Sub GetOprLogAsync(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal startTime As ULong, ByVal endTime As ULong, ByVal userState As Object)
        If (Me.onBeginGetOprLogDelegate Is Nothing) Then
            Me.onBeginGetOprLogDelegate = AddressOf Me.OnBeginGetOprLog
        End If
        If (Me.onEndGetOprLogDelegate Is Nothing) Then
            Me.onEndGetOprLogDelegate = AddressOf Me.OnEndGetOprLog
        End If
        If (Me.onGetOprLogCompletedDelegate Is Nothing) Then
            Me.onGetOprLogCompletedDelegate = AddressOf Me.OnGetOprLogCompleted
        End If
        ' The array order centersn, isTidLogin, startTime, endTime is what OnBeginGetOprLog reads
        ' at indexes 0 to 3; both methods must change together if a parameter is added or
        ' reordered.
        MyBase.InvokeAsync(Me.onBeginGetOprLogDelegate, New Object() {centersn, isTidLogin, startTime, endTime}, Me.onEndGetOprLogDelegate, Me.onGetOprLogCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Sole path from this client to the channel's GetMapAdditionalsSingle; the flat overloads
    ''' below build a request and land here through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetMapAdditionalsSingle(ByVal request As VoiceBoxService.MainService.GetMapAdditionalsSingleRequest) As VoiceBoxService.MainService.GetMapAdditionalsSingleResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetMapAdditionalsSingle
        Return MyBase.Channel.GetMapAdditionalsSingle(request)
    End Function
    
    ''' <summary>
    ''' Blocking form: copies the four arguments into a new request Body, waits for the reply and
    ''' returns its GetMapAdditionalsSingleResult string.
    ''' </summary>
    Public Function GetMapAdditionalsSingle(ByVal csn As Integer, ByVal infoType As Integer, ByVal isTidLogin As Boolean, ByVal sn As Integer) As String
        Dim inValue As VoiceBoxService.MainService.GetMapAdditionalsSingleRequest = New VoiceBoxService.MainService.GetMapAdditionalsSingleRequest()
        inValue.Body = New VoiceBoxService.MainService.GetMapAdditionalsSingleRequestBody()
        inValue.Body.csn = csn
        inValue.Body.infoType = infoType
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.sn = sn
        ' The interface cast selects the request-typed implementation rather than this overload,
        ' which differs from it only in its parameters.
        Dim retVal As VoiceBoxService.MainService.GetMapAdditionalsSingleResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetMapAdditionalsSingle(inValue)
        Return retVal.Body.GetMapAdditionalsSingleResult
    End Function
    
    ''' <summary>
    ''' Passes the caller's request, callback and state to the channel untouched and returns its
    ''' IAsyncResult for a later End call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetMapAdditionalsSingle(ByVal request As VoiceBoxService.MainService.GetMapAdditionalsSingleRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetMapAdditionalsSingle
        Return MyBase.Channel.BeginGetMapAdditionalsSingle(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Fills the request Body in the same field order as the blocking form and starts the call
    ''' without waiting for the reply.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetMapAdditionalsSingle(ByVal csn As Integer, ByVal infoType As Integer, ByVal isTidLogin As Boolean, ByVal sn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetMapAdditionalsSingleRequest = New VoiceBoxService.MainService.GetMapAdditionalsSingleRequest()
        inValue.Body = New VoiceBoxService.MainService.GetMapAdditionalsSingleRequestBody()
        inValue.Body.csn = csn
        inValue.Body.infoType = infoType
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.sn = sn
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetMapAdditionalsSingle(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Named with a prefix because the string-returning EndGetMapAdditionalsSingle has the same
    ''' single IAsyncResult parameter and could not share this name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetMapAdditionalsSingle(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetMapAdditionalsSingleResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetMapAdditionalsSingle
        Return MyBase.Channel.EndGetMapAdditionalsSingle(result)
    End Function
    
    ''' <summary>
    ''' Blocks until the started call completes, then discards the response wrapper and returns only
    ''' the result string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetMapAdditionalsSingle(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetMapAdditionalsSingleResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetMapAdditionalsSingle(result)
        Return retVal.Body.GetMapAdditionalsSingleResult
    End Function
    
    ''' <summary>
    ''' Unpacks the array built by GetMapAdditionalsSingleAsync by position. Three of the four
    ''' values are Integers, so misplacing one, for example swapping csn and sn between the array
    ''' and these reads, converts without error and sends the swapped numbers to the service.
    ''' </summary>
    Private Function OnBeginGetMapAdditionalsSingle(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim infoType As Integer = CType(inValues(1),Integer)
        Dim isTidLogin As Boolean = CType(inValues(2),Boolean)
        ' Index 3 holds sn, the last value placed in the array by GetMapAdditionalsSingleAsync.
        Dim sn As Integer = CType(inValues(3),Integer)
        Return Me.BeginGetMapAdditionalsSingle(csn, infoType, isTidLogin, sn, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Runs after completion and wraps the string into a one-element array for the completion
    ''' arguments; an exception thrown by the End call becomes their Error.
    ''' </summary>
    Private Function OnEndGetMapAdditionalsSingle(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetMapAdditionalsSingle(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetMapAdditionalsSingleCompleted only when a handler is attached, checked through the
    ''' event's hidden backing field, after converting state back to the ClientBase completion
    ''' arguments.
    ''' </summary>
    Private Sub OnGetMapAdditionalsSingleCompleted(ByVal state As Object)
        If (Not (Me.GetMapAdditionalsSingleCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetMapAdditionalsSingleCompleted(Me, New VoiceBoxService.MainService.GetMapAdditionalsSingleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shorthand overload that starts the call with a Nothing userState.
    ''' </summary>
    Public Shadows Sub GetMapAdditionalsSingleAsync(ByVal csn As Integer, ByVal infoType As Integer, ByVal isTidLogin As Boolean, ByVal sn As Integer)
        Me.GetMapAdditionalsSingleAsync(csn, infoType, isTidLogin, sn, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the three delegates on first use, then hands the boxed arguments to InvokeAsync and
    ''' returns without waiting.
    ''' </summary>
    Public Shadows Sub GetMapAdditionalsSingleAsync(ByVal csn As Integer, ByVal infoType As Integer, ByVal isTidLogin As Boolean, ByVal sn As Integer, ByVal userState As Object)
        If (Me.onBeginGetMapAdditionalsSingleDelegate Is Nothing) Then
            Me.onBeginGetMapAdditionalsSingleDelegate = AddressOf Me.OnBeginGetMapAdditionalsSingle
        End If
        If (Me.onEndGetMapAdditionalsSingleDelegate Is Nothing) Then
            Me.onEndGetMapAdditionalsSingleDelegate = AddressOf Me.OnEndGetMapAdditionalsSingle
        End If
        If (Me.onGetMapAdditionalsSingleCompletedDelegate Is Nothing) Then
            Me.onGetMapAdditionalsSingleCompletedDelegate = AddressOf Me.OnGetMapAdditionalsSingleCompleted
        End If
        ' The array order csn, infoType, isTidLogin, sn must stay in step with the index reads in
        ' OnBeginGetMapAdditionalsSingle.
        MyBase.InvokeAsync(Me.onBeginGetMapAdditionalsSingleDelegate, New Object() {csn, infoType, isTidLogin, sn}, Me.onEndGetMapAdditionalsSingleDelegate, Me.onGetMapAdditionalsSingleCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Request-typed interface implementation that forwards the request unchanged to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetMapAdditionals(ByVal request As VoiceBoxService.MainService.GetMapAdditionalsRequest) As VoiceBoxService.MainService.GetMapAdditionalsResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetMapAdditionals
        Return MyBase.Channel.GetMapAdditionals(request)
    End Function
    
    ''' <summary>
    ''' Blocking form with three arguments; unlike GetMapAdditionalsSingle it sends no sn value,
    ''' only csn, infoType and isTidLogin.
    ''' </summary>
    Public Function GetMapAdditionals(ByVal csn As Integer, ByVal infoType As Integer, ByVal isTidLogin As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.GetMapAdditionalsRequest = New VoiceBoxService.MainService.GetMapAdditionalsRequest()
        inValue.Body = New VoiceBoxService.MainService.GetMapAdditionalsRequestBody()
        inValue.Body.csn = csn
        inValue.Body.infoType = infoType
        inValue.Body.isTidLogin = isTidLogin
        Dim retVal As VoiceBoxService.MainService.GetMapAdditionalsResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetMapAdditionals(inValue)
        Return retVal.Body.GetMapAdditionalsResult
    End Function
    
    ''' <summary>
    ''' Forwards to the channel's Begin method and returns the IAsyncResult the caller must later
    ''' pass to EndGetMapAdditionals.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetMapAdditionals(ByVal request As VoiceBoxService.MainService.GetMapAdditionalsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetMapAdditionals
        Return MyBase.Channel.BeginGetMapAdditionals(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the three-field request Body and starts the call through the interface without
    ''' waiting for the reply.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetMapAdditionals(ByVal csn As Integer, ByVal infoType As Integer, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetMapAdditionalsRequest = New VoiceBoxService.MainService.GetMapAdditionalsRequest()
        inValue.Body = New VoiceBoxService.MainService.GetMapAdditionalsRequestBody()
        inValue.Body.csn = csn
        inValue.Body.infoType = infoType
        inValue.Body.isTidLogin = isTidLogin
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetMapAdditionals(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed name avoids a clash with the string-returning EndGetMapAdditionals, which takes the
    ''' same parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetMapAdditionals(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetMapAdditionalsResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetMapAdditionals
        Return MyBase.Channel.EndGetMapAdditionals(result)
    End Function
    
    ''' <summary>
    ''' Completes a call started by either BeginGetMapAdditionals overload and returns its result
    ''' string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetMapAdditionals(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetMapAdditionalsResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetMapAdditionals(result)
        Return retVal.Body.GetMapAdditionalsResult
    End Function
    
    ''' <summary>
    ''' Reads the three values that GetMapAdditionalsAsync boxed, by index 0 to 2; csn and infoType
    ''' are both Integers, so exchanging their positions would go unnoticed.
    ''' </summary>
    Private Function OnBeginGetMapAdditionals(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim infoType As Integer = CType(inValues(1),Integer)
        ' A Boolean at index 2 is converted back to Boolean; any other value placed here would be
        ' converted as well rather than rejected.
        Dim isTidLogin As Boolean = CType(inValues(2),Boolean)
        Return Me.BeginGetMapAdditionals(csn, infoType, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Turns the string from EndGetMapAdditionals into the one-element results array that
    ''' InvokeAsync passes on to the completion step.
    ''' </summary>
    Private Function OnEndGetMapAdditionals(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetMapAdditionals(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Builds GetMapAdditionalsCompletedEventArgs from the generic completion arguments only when
    ''' GetMapAdditionalsCompleted has at least one handler.
    ''' </summary>
    Private Sub OnGetMapAdditionalsCompleted(ByVal state As Object)
        If (Not (Me.GetMapAdditionalsCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetMapAdditionalsCompleted(Me, New VoiceBoxService.MainService.GetMapAdditionalsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the call with no userState, leaving UserState as Nothing in the completion arguments.
    ''' </summary>
    Public Shadows Sub GetMapAdditionalsAsync(ByVal csn As Integer, ByVal infoType As Integer, ByVal isTidLogin As Boolean)
        Me.GetMapAdditionalsAsync(csn, infoType, isTidLogin, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same three-step setup as the other Async methods: cache the begin, end and completion
    ''' delegates once, then start the call.
    ''' </summary>
    Public Shadows Sub GetMapAdditionalsAsync(ByVal csn As Integer, ByVal infoType As Integer, ByVal isTidLogin As Boolean, ByVal userState As Object)
        If (Me.onBeginGetMapAdditionalsDelegate Is Nothing) Then
            Me.onBeginGetMapAdditionalsDelegate = AddressOf Me.OnBeginGetMapAdditionals
        End If
        If (Me.onEndGetMapAdditionalsDelegate Is Nothing) Then
            Me.onEndGetMapAdditionalsDelegate = AddressOf Me.OnEndGetMapAdditionals
        End If
        If (Me.onGetMapAdditionalsCompletedDelegate Is Nothing) Then
            Me.onGetMapAdditionalsCompletedDelegate = AddressOf Me.OnGetMapAdditionalsCompleted
        End If
        ' The array csn, infoType, isTidLogin is read back by OnBeginGetMapAdditionals at indexes
        ' 0, 1 and 2.
        MyBase.InvokeAsync(Me.onBeginGetMapAdditionalsDelegate, New Object() {csn, infoType, isTidLogin}, Me.onEndGetMapAdditionalsDelegate, Me.onGetMapAdditionalsCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Request-typed implementation that sends the read request to the channel as given.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetComOilSetByVsn(ByVal request As VoiceBoxService.MainService.GetComOilSetByVsnRequest) As VoiceBoxService.MainService.GetComOilSetByVsnResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetComOilSetByVsn
        Return MyBase.Channel.GetComOilSetByVsn(request)
    End Function
    
    ''' <summary>
    ''' Blocking form: packs csn, vsn and isTidLogin into a new request Body and returns the
    ''' GetComOilSetByVsnResult string from the reply.
    ''' </summary>
    Public Function GetComOilSetByVsn(ByVal csn As Integer, ByVal vsn As Integer, ByVal isTidLogin As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.GetComOilSetByVsnRequest = New VoiceBoxService.MainService.GetComOilSetByVsnRequest()
        inValue.Body = New VoiceBoxService.MainService.GetComOilSetByVsnRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsn = vsn
        inValue.Body.isTidLogin = isTidLogin
        Dim retVal As VoiceBoxService.MainService.GetComOilSetByVsnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetComOilSetByVsn(inValue)
        Return retVal.Body.GetComOilSetByVsnResult
    End Function
    
    ''' <summary>
    ''' Forwards the Begin call with the caller's callback and state and returns the channel's
    ''' IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetComOilSetByVsn(ByVal request As VoiceBoxService.MainService.GetComOilSetByVsnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetComOilSetByVsn
        Return MyBase.Channel.BeginGetComOilSetByVsn(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts the read without waiting; the IAsyncResult returned here is what EndGetComOilSetByVsn
    ''' expects.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetComOilSetByVsn(ByVal csn As Integer, ByVal vsn As Integer, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetComOilSetByVsnRequest = New VoiceBoxService.MainService.GetComOilSetByVsnRequest()
        inValue.Body = New VoiceBoxService.MainService.GetComOilSetByVsnRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsn = vsn
        inValue.Body.isTidLogin = isTidLogin
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetComOilSetByVsn(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Bound to the interface's EndGetComOilSetByVsn under a prefixed name, since the
    ''' string-returning overload takes the same single parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetComOilSetByVsn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetComOilSetByVsnResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetComOilSetByVsn
        Return MyBase.Channel.EndGetComOilSetByVsn(result)
    End Function
    
    ''' <summary>
    ''' Waits for the started read and returns only the string result from the response Body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetComOilSetByVsn(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetComOilSetByVsnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetComOilSetByVsn(result)
        Return retVal.Body.GetComOilSetByVsnResult
    End Function
    
    ''' <summary>
    ''' csn and vsn sit at indexes 0 and 1 and are both Integers, so if GetComOilSetByVsnAsync
    ''' listed them in the other order the conversions would still succeed and the service would
    ''' receive the two numbers exchanged.
    ''' </summary>
    Private Function OnBeginGetComOilSetByVsn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim vsn As Integer = CType(inValues(1),Integer)
        Dim isTidLogin As Boolean = CType(inValues(2),Boolean)
        Return Me.BeginGetComOilSetByVsn(csn, vsn, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Produces the one-element results array for InvokeAsync; a failing End call is reported
    ''' through the completion Error instead.
    ''' </summary>
    Private Function OnEndGetComOilSetByVsn(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetComOilSetByVsn(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetComOilSetByVsnCompleted with the results, error, cancel flag and user state from
    ''' the generic completion arguments, but only if a handler is attached.
    ''' </summary>
    Private Sub OnGetComOilSetByVsnCompleted(ByVal state As Object)
        If (Not (Me.GetComOilSetByVsnCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetComOilSetByVsnCompleted(Me, New VoiceBoxService.MainService.GetComOilSetByVsnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Convenience form that starts the read with a Nothing userState.
    ''' </summary>
    Public Shadows Sub GetComOilSetByVsnAsync(ByVal csn As Integer, ByVal vsn As Integer, ByVal isTidLogin As Boolean)
        Me.GetComOilSetByVsnAsync(csn, vsn, isTidLogin, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the three delegates the first time through and reuses them afterwards, then starts
    ''' the read through InvokeAsync.
    ''' </summary>
    Public Shadows Sub GetComOilSetByVsnAsync(ByVal csn As Integer, ByVal vsn As Integer, ByVal isTidLogin As Boolean, ByVal userState As Object)
        If (Me.onBeginGetComOilSetByVsnDelegate Is Nothing) Then
            Me.onBeginGetComOilSetByVsnDelegate = AddressOf Me.OnBeginGetComOilSetByVsn
        End If
        If (Me.onEndGetComOilSetByVsnDelegate Is Nothing) Then
            Me.onEndGetComOilSetByVsnDelegate = AddressOf Me.OnEndGetComOilSetByVsn
        End If
        If (Me.onGetComOilSetByVsnCompletedDelegate Is Nothing) Then
            Me.onGetComOilSetByVsnCompletedDelegate = AddressOf Me.OnGetComOilSetByVsnCompleted
        End If
        ' The array order csn, vsn, isTidLogin is what OnBeginGetComOilSetByVsn reads back by
        ' index.
        MyBase.InvokeAsync(Me.onBeginGetComOilSetByVsnDelegate, New Object() {csn, vsn, isTidLogin}, Me.onEndGetComOilSetByVsnDelegate, Me.onGetComOilSetByVsnCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Request-typed implementation through which every UpdateComOilSetByVsn call reaches the
    ''' channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateComOilSetByVsn(ByVal request As VoiceBoxService.MainService.UpdateComOilSetByVsnRequest) As VoiceBoxService.MainService.UpdateComOilSetByVsnResponse Implements VoiceBoxService.MainService.MainServiceSoap.UpdateComOilSetByVsn
        Return MyBase.Channel.UpdateComOilSetByVsn(request)
    End Function
    
    ''' <summary>
    ''' Blocking update: sends comOilStr along with csn, vsn and isTidLogin and returns the
    ''' service's UpdateComOilSetByVsnResult string.
    ''' </summary>
    Public Function UpdateComOilSetByVsn(ByVal csn As Integer, ByVal vsn As Integer, ByVal isTidLogin As Boolean, ByVal comOilStr As String) As String
        Dim inValue As VoiceBoxService.MainService.UpdateComOilSetByVsnRequest = New VoiceBoxService.MainService.UpdateComOilSetByVsnRequest()
        inValue.Body = New VoiceBoxService.MainService.UpdateComOilSetByVsnRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsn = vsn
        inValue.Body.isTidLogin = isTidLogin
        ' comOilStr is copied into the Body as given, so a Nothing string is sent as Nothing and
        ' no content check happens on this side.
        inValue.Body.comOilStr = comOilStr
        Dim retVal As VoiceBoxService.MainService.UpdateComOilSetByVsnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).UpdateComOilSetByVsn(inValue)
        Return retVal.Body.UpdateComOilSetByVsnResult
    End Function
    
    ''' <summary>
    ''' Forwards the Begin call for the update with the caller's callback and state.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUpdateComOilSetByVsn(ByVal request As VoiceBoxService.MainService.UpdateComOilSetByVsnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginUpdateComOilSetByVsn
        Return MyBase.Channel.BeginUpdateComOilSetByVsn(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts the update without waiting; the fourth body field, comOilStr, is filled last,
    ''' matching the blocking form.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUpdateComOilSetByVsn(ByVal csn As Integer, ByVal vsn As Integer, ByVal isTidLogin As Boolean, ByVal comOilStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.UpdateComOilSetByVsnRequest = New VoiceBoxService.MainService.UpdateComOilSetByVsnRequest()
        inValue.Body = New VoiceBoxService.MainService.UpdateComOilSetByVsnRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsn = vsn
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.comOilStr = comOilStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginUpdateComOilSetByVsn(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed so that it can coexist with the string-returning EndUpdateComOilSetByVsn, which
    ''' takes the same IAsyncResult parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndUpdateComOilSetByVsn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateComOilSetByVsnResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndUpdateComOilSetByVsn
        Return MyBase.Channel.EndUpdateComOilSetByVsn(result)
    End Function
    
    ''' <summary>
    ''' Completes an update started by either BeginUpdateComOilSetByVsn overload and returns its
    ''' result string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndUpdateComOilSetByVsn(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.UpdateComOilSetByVsnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndUpdateComOilSetByVsn(result)
        Return retVal.Body.UpdateComOilSetByVsnResult
    End Function
    
    ''' <summary>
    ''' Reads the four values placed by UpdateComOilSetByVsnAsync, the string comOilStr being the
    ''' last at index 3.
    ''' </summary>
    Private Function OnBeginUpdateComOilSetByVsn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim vsn As Integer = CType(inValues(1),Integer)
        Dim isTidLogin As Boolean = CType(inValues(2),Boolean)
        ' Converting a Nothing element to String yields Nothing, so a Nothing comOilStr passes
        ' through the async path unchanged.
        Dim comOilStr As String = CType(inValues(3),String)
        Return Me.BeginUpdateComOilSetByVsn(csn, vsn, isTidLogin, comOilStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the update's string result into the one-element array that becomes the completion
    ''' results.
    ''' </summary>
    Private Function OnEndUpdateComOilSetByVsn(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndUpdateComOilSetByVsn(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Converts state back to the ClientBase completion arguments and raises
    ''' UpdateComOilSetByVsnCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnUpdateComOilSetByVsnCompleted(ByVal state As Object)
        If (Not (Me.UpdateComOilSetByVsnCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent UpdateComOilSetByVsnCompleted(Me, New VoiceBoxService.MainService.UpdateComOilSetByVsnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the update with a Nothing userState.
    ''' </summary>
    Public Shadows Sub UpdateComOilSetByVsnAsync(ByVal csn As Integer, ByVal vsn As Integer, ByVal isTidLogin As Boolean, ByVal comOilStr As String)
        Me.UpdateComOilSetByVsnAsync(csn, vsn, isTidLogin, comOilStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the update's begin, end and completion delegates on first use, then starts the call
    ''' and returns immediately.
    ''' </summary>
    Public Shadows Sub UpdateComOilSetByVsnAsync(ByVal csn As Integer, ByVal vsn As Integer, ByVal isTidLogin As Boolean, ByVal comOilStr As String, ByVal userState As Object)
        If (Me.onBeginUpdateComOilSetByVsnDelegate Is Nothing) Then
            Me.onBeginUpdateComOilSetByVsnDelegate = AddressOf Me.OnBeginUpdateComOilSetByVsn
        End If
        If (Me.onEndUpdateComOilSetByVsnDelegate Is Nothing) Then
            Me.onEndUpdateComOilSetByVsnDelegate = AddressOf Me.OnEndUpdateComOilSetByVsn
        End If
        If (Me.onUpdateComOilSetByVsnCompletedDelegate Is Nothing) Then
            Me.onUpdateComOilSetByVsnCompletedDelegate = AddressOf Me.OnUpdateComOilSetByVsnCompleted
        End If
        ' The array csn, vsn, isTidLogin, comOilStr must keep this order to match the index reads
        ' in OnBeginUpdateComOilSetByVsn.
        MyBase.InvokeAsync(Me.onBeginUpdateComOilSetByVsnDelegate, New Object() {csn, vsn, isTidLogin, comOilStr}, Me.onEndUpdateComOilSetByVsnDelegate, Me.onUpdateComOilSetByVsnCompletedDelegate, userState)
    End Sub
    
End Class

' Client-side proxy methods for a SOAP service, with each remote operation offered in four forms
' that share one path. The request-object form hands a prepared request message straight to the
' underlying channel. The flat form copies its arguments into a new request and body, calls the
' request form through the service interface, and returns only the string result from the response
' body. The Begin and End forms split that same exchange across an IAsyncResult. The event form
' packs its arguments into an object array for ClientBase.InvokeAsync, whose cached begin, end and
' completed delegates unpack them by position, wrap the string result in a one-element array and
' raise a completed event.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Completion callback for the event form of SaveWeixinLogin. InvokeAsync calls it with its own
    ''' completed-event arguments as the state object, after the end step has run or failed.
    ''' </summary>
    Private Sub OnSaveWeixinLoginCompleted(ByVal state As Object)
        ' The hidden event backing field is Nothing while no handler is attached, so with no
        ' subscribers no argument object is built and nothing is raised.
        If (Not (Me.SaveWeixinLoginCompletedEvent) Is Nothing) Then
            ' The cast relies on state always being the object that ClientBase.InvokeAsync passes;
            ' any other object would make it throw an invalid cast.
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied over unchanged. A failed call
            ' therefore still raises the event, with the exception carried in Error instead of
            ' being thrown here.
            RaiseEvent SaveWeixinLoginCompleted(Me, New SaveWeixinLoginCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Convenience overload. A Nothing user state means the caller cannot tell concurrent calls of
    ''' this operation apart by UserState in the completed event.
    ''' </summary>
    Public Overloads Sub SaveWeixinLoginAsync(ByVal userName As String, ByVal pass As String, ByVal weiXin As String, ByVal server As String, ByVal centersn As Integer)
        Me.SaveWeixinLoginAsync(userName, pass, weiXin, server, centersn, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event form of SaveWeixinLogin. It returns at once and reports the outcome only through the
    ''' SaveWeixinLoginCompleted event.
    ''' </summary>
    Public Overloads Sub SaveWeixinLoginAsync(ByVal userName As String, ByVal pass As String, ByVal weiXin As String, ByVal server As String, ByVal centersn As Integer, ByVal userState As Object)
        ' Each delegate is created on first use and kept on the instance, so later calls reuse the
        ' same three delegate objects instead of allocating new ones each time.
        If (Me.onBeginSaveWeixinLoginDelegate Is Nothing) Then
            Me.onBeginSaveWeixinLoginDelegate = AddressOf Me.OnBeginSaveWeixinLogin
        End If
        If (Me.onEndSaveWeixinLoginDelegate Is Nothing) Then
            Me.onEndSaveWeixinLoginDelegate = AddressOf Me.OnEndSaveWeixinLogin
        End If
        If (Me.onSaveWeixinLoginCompletedDelegate Is Nothing) Then
            Me.onSaveWeixinLoginCompletedDelegate = AddressOf Me.OnSaveWeixinLoginCompleted
        End If
        ' The five values are boxed in this order, and the begin delegate must read them back at
        ' the same positions, with centersn at index 4 as an Integer. Reordering either side
        ' silently swaps arguments.
        MyBase.InvokeAsync(Me.onBeginSaveWeixinLoginDelegate, New Object() {userName, pass, weiXin, server, centersn}, Me.onEndSaveWeixinLoginDelegate, Me.onSaveWeixinLoginCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Request-object form: the caller builds the whole LoginRequest, and this forwards it to the
    ''' channel, which performs the SOAP exchange and blocks until the response or a fault arrives.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function Login(ByVal request As VoiceBoxService.MainService.LoginRequest) As VoiceBoxService.MainService.LoginResponse Implements VoiceBoxService.MainService.MainServiceSoap.Login
        Return MyBase.Channel.Login(request)
    End Function
    
    ''' <summary>
    ''' Flat synchronous form. It wraps the four strings in a fresh request and body, so each call
    ''' sends its own message and no request object is shared between calls.
    ''' </summary>
    Public Function Login(ByVal userName As String, ByVal pass As String, ByVal weiXin As String, ByVal server As String) As String
        Dim inValue As VoiceBoxService.MainService.LoginRequest = New VoiceBoxService.MainService.LoginRequest()
        inValue.Body = New VoiceBoxService.MainService.LoginRequestBody()
        inValue.Body.userName = userName
        inValue.Body.pass = pass
        inValue.Body.weiXin = weiXin
        inValue.Body.server = server
        ' Calling through the service interface lands on the request-object Login above, which
        ' keeps every flat overload on one path to the channel.
        Dim retVal As VoiceBoxService.MainService.LoginResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).Login(inValue)
        ' Only the string result leaves this method and the rest of the response is discarded; a
        ' service fault surfaces as an exception from the call above.
        Return retVal.Body.LoginResult
    End Function
    
    ''' <summary>
    ''' Starts the Login exchange on the channel without blocking. The returned IAsyncResult must
    ''' later be passed to an End method of the same operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginLogin(ByVal request As VoiceBoxService.MainService.LoginRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginLogin
        Return MyBase.Channel.BeginLogin(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat begin form. It builds the same request as the synchronous Login, so both paths send
    ''' identical bodies for identical arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginLogin(ByVal userName As String, ByVal pass As String, ByVal weiXin As String, ByVal server As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.LoginRequest = New VoiceBoxService.MainService.LoginRequest()
        inValue.Body = New VoiceBoxService.MainService.LoginRequestBody()
        inValue.Body.userName = userName
        inValue.Body.pass = pass
        inValue.Body.weiXin = weiXin
        inValue.Body.server = server
        ' callback and asyncState pass through untouched, so the caller's callback receives an
        ' IAsyncResult whose AsyncState is the value given here.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginLogin(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Interface end step under a prefixed name. The public EndLogin below takes the same
    ''' IAsyncResult parameter but returns a String, and the two cannot share one name and
    ''' signature.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndLogin(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.LoginResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndLogin
        Return MyBase.Channel.EndLogin(result)
    End Function
    
    ''' <summary>
    ''' Finishes a Login started by either BeginLogin form and reduces the response to its string
    ''' result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndLogin(ByVal result As System.IAsyncResult) As String
        ' The interface cast reaches the response-returning method. A plain call to EndLogin here
        ' would resolve back to this very method.
        Dim retVal As VoiceBoxService.MainService.LoginResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndLogin(result)
        Return retVal.Body.LoginResult
    End Function
    
    ''' <summary>
    ''' Begin step handed to InvokeAsync. It receives the object array built in LoginAsync and turns
    ''' it back into typed arguments.
    ''' </summary>
    Private Function OnBeginLogin(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Positions 0 to 3 follow the array in LoginAsync: userName, pass, weiXin, server. Each
        ' element is cast back to String, and Nothing stays Nothing.
        Dim userName As String = CType(inValues(0),String)
        Dim pass As String = CType(inValues(1),String)
        Dim weiXin As String = CType(inValues(2),String)
        Dim server As String = CType(inValues(3),String)
        Return Me.BeginLogin(userName, pass, weiXin, server, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End step for InvokeAsync. It wraps the string result so that it becomes the Results array of
    ''' the completed-event arguments.
    ''' </summary>
    Private Function OnEndLogin(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndLogin(result)
        ' This is a one-element array, so the result sits at index 0 of e.Results in
        ' OnLoginCompleted.
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises LoginCompleted on completion and skips the work when nothing is subscribed; errors
    ''' and cancellation travel in the event arguments.
    ''' </summary>
    Private Sub OnLoginCompleted(ByVal state As Object)
        If (Not (Me.LoginCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent LoginCompleted(Me, New LoginCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts LoginAsync with no user state.
    ''' </summary>
    Public Overloads Sub LoginAsync(ByVal userName As String, ByVal pass As String, ByVal weiXin As String, ByVal server As String)
        Me.LoginAsync(userName, pass, weiXin, server, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event form of Login. It uses the same lazy delegate caching as SaveWeixinLoginAsync, with
    ''' four string arguments.
    ''' </summary>
    Public Overloads Sub LoginAsync(ByVal userName As String, ByVal pass As String, ByVal weiXin As String, ByVal server As String, ByVal userState As Object)
        If (Me.onBeginLoginDelegate Is Nothing) Then
            Me.onBeginLoginDelegate = AddressOf Me.OnBeginLogin
        End If
        If (Me.onEndLoginDelegate Is Nothing) Then
            Me.onEndLoginDelegate = AddressOf Me.OnEndLogin
        End If
        If (Me.onLoginCompletedDelegate Is Nothing) Then
            Me.onLoginCompletedDelegate = AddressOf Me.OnLoginCompleted
        End If
        ' Example: LoginAsync("a", "b", "c", "d") boxes {"a", "b", "c", "d"}. OnBeginLogin reads
        ' index 0 as userName through index 3 as server, then OnEndLogin returns {result} for the
        ' LoginCompleted event.
        MyBase.InvokeAsync(Me.onBeginLoginDelegate, New Object() {userName, pass, weiXin, server}, Me.onEndLoginDelegate, Me.onLoginCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface implementation under a prefixed name. It forwards the caller-built request to the
    ''' channel unchanged and returns the whole response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_GetUserinfoByWeixin(ByVal request As VoiceBoxService.MainService.GetUserinfoByWeixinRequest) As VoiceBoxService.MainService.GetUserinfoByWeixinResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetUserinfoByWeixin
        Return MyBase.Channel.GetUserinfoByWeixin(request)
    End Function
    
    ''' <summary>
    ''' Flat synchronous form with a single weiXin field in the body. It blocks until the service
    ''' replies and returns the body's string result.
    ''' </summary>
    Public Function GetUserinfoByWeixin(ByVal weiXin As String) As String
        Dim inValue As VoiceBoxService.MainService.GetUserinfoByWeixinRequest = New VoiceBoxService.MainService.GetUserinfoByWeixinRequest()
        inValue.Body = New VoiceBoxService.MainService.GetUserinfoByWeixinRequestBody()
        inValue.Body.weiXin = weiXin
        ' The cast reaches the prefixed interface method above, which is the one that takes the
        ' request object.
        Dim retVal As VoiceBoxService.MainService.GetUserinfoByWeixinResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetUserinfoByWeixin(inValue)
        Return retVal.Body.GetUserinfoByWeixinResult
    End Function
    
    ''' <summary>
    ''' Starts the GetUserinfoByWeixin exchange on the channel with a caller-built request.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_BeginGetUserinfoByWeixin(ByVal request As VoiceBoxService.MainService.GetUserinfoByWeixinRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetUserinfoByWeixin
        Return MyBase.Channel.BeginGetUserinfoByWeixin(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat begin form. It builds a one-field request and starts it through the interface, passing
    ''' callback and asyncState through.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetUserinfoByWeixin(ByVal weiXin As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetUserinfoByWeixinRequest = New VoiceBoxService.MainService.GetUserinfoByWeixinRequest()
        inValue.Body = New VoiceBoxService.MainService.GetUserinfoByWeixinRequestBody()
        inValue.Body.weiXin = weiXin
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetUserinfoByWeixin(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Channel-level end step that returns the whole response message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetUserinfoByWeixin(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetUserinfoByWeixinResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetUserinfoByWeixin
        Return MyBase.Channel.EndGetUserinfoByWeixin(result)
    End Function
    
    ''' <summary>
    ''' Completes a GetUserinfoByWeixin started by either begin form and returns only the string
    ''' result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetUserinfoByWeixin(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetUserinfoByWeixinResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetUserinfoByWeixin(result)
        Return retVal.Body.GetUserinfoByWeixinResult
    End Function
    
    ''' <summary>
    ''' Unpacks the single-element array from GetUserinfoByWeixinAsync; index 0 is the weiXin
    ''' string.
    ''' </summary>
    Private Function OnBeginGetUserinfoByWeixin(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim weiXin As String = CType(inValues(0),String)
        Return Me.BeginGetUserinfoByWeixin(weiXin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the string result as element 0 of the array that InvokeAsync stores in Results.
    ''' </summary>
    Private Function OnEndGetUserinfoByWeixin(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetUserinfoByWeixin(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetUserinfoByWeixinCompleted with the results, error, cancellation flag and user
    ''' state taken from InvokeAsync's arguments.
    ''' </summary>
    Private Sub OnGetUserinfoByWeixinCompleted(ByVal state As Object)
        If (Not (Me.GetUserinfoByWeixinCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetUserinfoByWeixinCompleted(Me, New GetUserinfoByWeixinCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts GetUserinfoByWeixinAsync with no user state.
    ''' </summary>
    Public Overloads Sub GetUserinfoByWeixinAsync(ByVal weiXin As String)
        Me.GetUserinfoByWeixinAsync(weiXin, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event form. The three delegates are cached per instance, and the call returns at once.
    ''' </summary>
    Public Overloads Sub GetUserinfoByWeixinAsync(ByVal weiXin As String, ByVal userState As Object)
        If (Me.onBeginGetUserinfoByWeixinDelegate Is Nothing) Then
            Me.onBeginGetUserinfoByWeixinDelegate = AddressOf Me.OnBeginGetUserinfoByWeixin
        End If
        If (Me.onEndGetUserinfoByWeixinDelegate Is Nothing) Then
            Me.onEndGetUserinfoByWeixinDelegate = AddressOf Me.OnEndGetUserinfoByWeixin
        End If
        If (Me.onGetUserinfoByWeixinCompletedDelegate Is Nothing) Then
            Me.onGetUserinfoByWeixinCompletedDelegate = AddressOf Me.OnGetUserinfoByWeixinCompleted
        End If
        ' Example: GetUserinfoByWeixinAsync("x", 7) passes {"x"} as the arguments and a boxed 7 as
        ' the user state, which comes back as UserState in the completed event.
        MyBase.InvokeAsync(Me.onBeginGetUserinfoByWeixinDelegate, New Object() {weiXin}, Me.onEndGetUserinfoByWeixinDelegate, Me.onGetUserinfoByWeixinCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Request-object form of DengLu. It forwards the caller's request to the channel and blocks
    ''' for the reply.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DengLu(ByVal request As VoiceBoxService.MainService.DengLuRequest) As VoiceBoxService.MainService.DengLuResponse Implements VoiceBoxService.MainService.MainServiceSoap.DengLu
        Return MyBase.Channel.DengLu(request)
    End Function
    
    ''' <summary>
    ''' Flat DengLu. Unlike Login, it takes no weiXin or server, only userName, pass and the
    ''' isTidLogIn flag.
    ''' </summary>
    Public Function DengLu(ByVal userName As String, ByVal pass As String, ByVal isTidLogIn As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.DengLuRequest = New VoiceBoxService.MainService.DengLuRequest()
        inValue.Body = New VoiceBoxService.MainService.DengLuRequestBody()
        inValue.Body.userName = userName
        inValue.Body.pass = pass
        ' As a Boolean, isTidLogIn is always assigned in the body; there is no unset state, so
        ' False is set explicitly when the caller passes False.
        inValue.Body.isTidLogIn = isTidLogIn
        Dim retVal As VoiceBoxService.MainService.DengLuResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).DengLu(inValue)
        Return retVal.Body.DengLuResult
    End Function
    
    ''' <summary>
    ''' Starts DengLu on the channel with a caller-built request.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDengLu(ByVal request As VoiceBoxService.MainService.DengLuRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginDengLu
        Return MyBase.Channel.BeginDengLu(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat begin form of DengLu. It builds the same body as the synchronous overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDengLu(ByVal userName As String, ByVal pass As String, ByVal isTidLogIn As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.DengLuRequest = New VoiceBoxService.MainService.DengLuRequest()
        inValue.Body = New VoiceBoxService.MainService.DengLuRequestBody()
        inValue.Body.userName = userName
        inValue.Body.pass = pass
        inValue.Body.isTidLogIn = isTidLogIn
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginDengLu(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Interface end step under a prefixed name, because EndDengLu takes the same IAsyncResult
    ''' parameter and returns a String.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndDengLu(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DengLuResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndDengLu
        Return MyBase.Channel.EndDengLu(result)
    End Function
    
    ''' <summary>
    ''' Completes DengLu and keeps only the string result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndDengLu(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.DengLuResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndDengLu(result)
        Return retVal.Body.DengLuResult
    End Function
    
    ''' <summary>
    ''' Unpacks the array from DengLuAsync by position.
    ''' </summary>
    Private Function OnBeginDengLu(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim userName As String = CType(inValues(0),String)
        Dim pass As String = CType(inValues(1),String)
        ' Index 2 is the boxed isTidLogIn flag. CType turns it back into a Boolean, since Option
        ' Strict On requires an explicit conversion from Object.
        Dim isTidLogIn As Boolean = CType(inValues(2),Boolean)
        Return Me.BeginDengLu(userName, pass, isTidLogIn, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the DengLu string result as element 0 of the completion results.
    ''' </summary>
    Private Function OnEndDengLu(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndDengLu(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises DengLuCompleted only when a handler is attached, passing through error, cancellation
    ''' and user state.
    ''' </summary>
    Private Sub OnDengLuCompleted(ByVal state As Object)
        If (Not (Me.DengLuCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent DengLuCompleted(Me, New DengLuCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts DengLuAsync with no user state.
    ''' </summary>
    Public Overloads Sub DengLuAsync(ByVal userName As String, ByVal pass As String, ByVal isTidLogIn As Boolean)
        Me.DengLuAsync(userName, pass, isTidLogIn, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event form of DengLu, with the same lazy per-instance delegate caching.
    ''' </summary>
    Public Overloads Sub DengLuAsync(ByVal userName As String, ByVal pass As String, ByVal isTidLogIn As Boolean, ByVal userState As Object)
        If (Me.onBeginDengLuDelegate Is Nothing) Then
            Me.onBeginDengLuDelegate = AddressOf Me.OnBeginDengLu
        End If
        If (Me.onEndDengLuDelegate Is Nothing) Then
            Me.onEndDengLuDelegate = AddressOf Me.OnEndDengLu
        End If
        If (Me.onDengLuCompletedDelegate Is Nothing) Then
            Me.onDengLuCompletedDelegate = AddressOf Me.OnDengLuCompleted
        End If
        ' Example: DengLuAsync("u", "p", True) boxes {"u", "p", True}. OnBeginDengLu reads indexes
        ' 0, 1 and 2 back as String, String and Boolean.
        MyBase.InvokeAsync(Me.onBeginDengLuDelegate, New Object() {userName, pass, isTidLogIn}, Me.onEndDengLuDelegate, Me.onDengLuCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Request-object form that forwards the caller's group-list request to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetGroupInfoListByCentersn(ByVal request As VoiceBoxService.MainService.GetGroupInfoListByCentersnRequest) As VoiceBoxService.MainService.GetGroupInfoListByCentersnResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetGroupInfoListByCentersn
        Return MyBase.Channel.GetGroupInfoListByCentersn(request)
    End Function
    
    ''' <summary>
    ''' Flat form taking centerSn and isTidLogin. Both are value types, so the body always carries
    ''' concrete values, including 0 and False.
    ''' </summary>
    Public Function GetGroupInfoListByCentersn(ByVal centerSn As Integer, ByVal isTidLogin As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.GetGroupInfoListByCentersnRequest = New VoiceBoxService.MainService.GetGroupInfoListByCentersnRequest()
        inValue.Body = New VoiceBoxService.MainService.GetGroupInfoListByCentersnRequestBody()
        inValue.Body.centerSn = centerSn
        inValue.Body.isTidLogin = isTidLogin
        ' Dispatches through the interface to the request-object overload above, which shares this
        ' name but takes different parameters.
        Dim retVal As VoiceBoxService.MainService.GetGroupInfoListByCentersnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetGroupInfoListByCentersn(inValue)
        Return retVal.Body.GetGroupInfoListByCentersnResult
    End Function
    
    ''' <summary>
    ''' Starts GetGroupInfoListByCentersn on the channel without blocking.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetGroupInfoListByCentersn(ByVal request As VoiceBoxService.MainService.GetGroupInfoListByCentersnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetGroupInfoListByCentersn
        Return MyBase.Channel.BeginGetGroupInfoListByCentersn(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat begin form. It fills the body exactly as the synchronous overload does.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetGroupInfoListByCentersn(ByVal centerSn As Integer, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetGroupInfoListByCentersnRequest = New VoiceBoxService.MainService.GetGroupInfoListByCentersnRequest()
        inValue.Body = New VoiceBoxService.MainService.GetGroupInfoListByCentersnRequestBody()
        inValue.Body.centerSn = centerSn
        inValue.Body.isTidLogin = isTidLogin
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetGroupInfoListByCentersn(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Channel end step that returns the full response. The prefixed name avoids a clash with the
    ''' String-returning EndGetGroupInfoListByCentersn, which has the same parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetGroupInfoListByCentersn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetGroupInfoListByCentersnResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetGroupInfoListByCentersn
        Return MyBase.Channel.EndGetGroupInfoListByCentersn(result)
    End Function
    
    ''' <summary>
    ''' Returns only the string result of a completed group-list call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetGroupInfoListByCentersn(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetGroupInfoListByCentersnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetGroupInfoListByCentersn(result)
        Return retVal.Body.GetGroupInfoListByCentersnResult
    End Function
    
    ''' <summary>
    ''' Unpacks the array built by GetGroupInfoListByCentersnAsync.
    ''' </summary>
    Private Function OnBeginGetGroupInfoListByCentersn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Example: the array {12, True} yields centerSn = 12 from index 0 and isTidLogin = True
        ' from index 1.
        Dim centerSn As Integer = CType(inValues(0),Integer)
        Dim isTidLogin As Boolean = CType(inValues(1),Boolean)
        Return Me.BeginGetGroupInfoListByCentersn(centerSn, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the string result for the completed event.
    ''' </summary>
    Private Function OnEndGetGroupInfoListByCentersn(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetGroupInfoListByCentersn(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetGroupInfoListByCentersnCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnGetGroupInfoListByCentersnCompleted(ByVal state As Object)
        If (Not (Me.GetGroupInfoListByCentersnCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetGroupInfoListByCentersnCompleted(Me, New GetGroupInfoListByCentersnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the event form with no user state.
    ''' </summary>
    Public Overloads Sub GetGroupInfoListByCentersnAsync(ByVal centerSn As Integer, ByVal isTidLogin As Boolean)
        Me.GetGroupInfoListByCentersnAsync(centerSn, isTidLogin, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event form with cached delegates; it returns immediately.
    ''' </summary>
    Public Overloads Sub GetGroupInfoListByCentersnAsync(ByVal centerSn As Integer, ByVal isTidLogin As Boolean, ByVal userState As Object)
        If (Me.onBeginGetGroupInfoListByCentersnDelegate Is Nothing) Then
            Me.onBeginGetGroupInfoListByCentersnDelegate = AddressOf Me.OnBeginGetGroupInfoListByCentersn
        End If
        If (Me.onEndGetGroupInfoListByCentersnDelegate Is Nothing) Then
            Me.onEndGetGroupInfoListByCentersnDelegate = AddressOf Me.OnEndGetGroupInfoListByCentersn
        End If
        If (Me.onGetGroupInfoListByCentersnCompletedDelegate Is Nothing) Then
            Me.onGetGroupInfoListByCentersnCompletedDelegate = AddressOf Me.OnGetGroupInfoListByCentersnCompleted
        End If
        ' The array order (centerSn, then isTidLogin) must match the reading order in
        ' OnBeginGetGroupInfoListByCentersn.
        MyBase.InvokeAsync(Me.onBeginGetGroupInfoListByCentersnDelegate, New Object() {centerSn, isTidLogin}, Me.onEndGetGroupInfoListByCentersnDelegate, Me.onGetGroupInfoListByCentersnCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Request-object form of the tree operation. It takes the same inputs as the group-list call
    ''' but uses its own request and response types.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetGroupInfoListTreeByCentersn(ByVal request As VoiceBoxService.MainService.GetGroupInfoListTreeByCentersnRequest) As VoiceBoxService.MainService.GetGroupInfoListTreeByCentersnResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetGroupInfoListTreeByCentersn
        Return MyBase.Channel.GetGroupInfoListTreeByCentersn(request)
    End Function
    
    ''' <summary>
    ''' Flat form that builds the body from centerSn and isTidLogin and returns the string result.
    ''' </summary>
    Public Function GetGroupInfoListTreeByCentersn(ByVal centerSn As Integer, ByVal isTidLogin As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.GetGroupInfoListTreeByCentersnRequest = New VoiceBoxService.MainService.GetGroupInfoListTreeByCentersnRequest()
        inValue.Body = New VoiceBoxService.MainService.GetGroupInfoListTreeByCentersnRequestBody()
        inValue.Body.centerSn = centerSn
        inValue.Body.isTidLogin = isTidLogin
        Dim retVal As VoiceBoxService.MainService.GetGroupInfoListTreeByCentersnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetGroupInfoListTreeByCentersn(inValue)
        Return retVal.Body.GetGroupInfoListTreeByCentersnResult
    End Function
    
    ''' <summary>
    ''' Starts the tree operation on the channel with a caller-built request.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetGroupInfoListTreeByCentersn(ByVal request As VoiceBoxService.MainService.GetGroupInfoListTreeByCentersnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetGroupInfoListTreeByCentersn
        Return MyBase.Channel.BeginGetGroupInfoListTreeByCentersn(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat begin form of the tree operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetGroupInfoListTreeByCentersn(ByVal centerSn As Integer, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetGroupInfoListTreeByCentersnRequest = New VoiceBoxService.MainService.GetGroupInfoListTreeByCentersnRequest()
        inValue.Body = New VoiceBoxService.MainService.GetGroupInfoListTreeByCentersnRequestBody()
        inValue.Body.centerSn = centerSn
        inValue.Body.isTidLogin = isTidLogin
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetGroupInfoListTreeByCentersn(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Channel end step that returns the full response. The prefix keeps it apart from the
    ''' String-returning end method with the same parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetGroupInfoListTreeByCentersn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetGroupInfoListTreeByCentersnResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetGroupInfoListTreeByCentersn
        Return MyBase.Channel.EndGetGroupInfoListTreeByCentersn(result)
    End Function
    
    ''' <summary>
    ''' Returns only the string result of the tree operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetGroupInfoListTreeByCentersn(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetGroupInfoListTreeByCentersnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetGroupInfoListTreeByCentersn(result)
        Return retVal.Body.GetGroupInfoListTreeByCentersnResult
    End Function
    
    ''' <summary>
    ''' Unpacks centerSn from index 0 and isTidLogin from index 1.
    ''' </summary>
    Private Function OnBeginGetGroupInfoListTreeByCentersn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centerSn As Integer = CType(inValues(0),Integer)
        Dim isTidLogin As Boolean = CType(inValues(1),Boolean)
        Return Me.BeginGetGroupInfoListTreeByCentersn(centerSn, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the result as element 0 of the completion results.
    ''' </summary>
    Private Function OnEndGetGroupInfoListTreeByCentersn(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetGroupInfoListTreeByCentersn(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises the tree operation's completed event only when a handler is attached.
    ''' </summary>
    Private Sub OnGetGroupInfoListTreeByCentersnCompleted(ByVal state As Object)
        If (Not (Me.GetGroupInfoListTreeByCentersnCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetGroupInfoListTreeByCentersnCompleted(Me, New GetGroupInfoListTreeByCentersnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the event form with no user state.
    ''' </summary>
    Public Overloads Sub GetGroupInfoListTreeByCentersnAsync(ByVal centerSn As Integer, ByVal isTidLogin As Boolean)
        Me.GetGroupInfoListTreeByCentersnAsync(centerSn, isTidLogin, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event form with cached delegates.
    ''' </summary>
    Public Overloads Sub GetGroupInfoListTreeByCentersnAsync(ByVal centerSn As Integer, ByVal isTidLogin As Boolean, ByVal userState As Object)
        If (Me.onBeginGetGroupInfoListTreeByCentersnDelegate Is Nothing) Then
            Me.onBeginGetGroupInfoListTreeByCentersnDelegate = AddressOf Me.OnBeginGetGroupInfoListTreeByCentersn
        End If
        If (Me.onEndGetGroupInfoListTreeByCentersnDelegate Is Nothing) Then
            Me.onEndGetGroupInfoListTreeByCentersnDelegate = AddressOf Me.OnEndGetGroupInfoListTreeByCentersn
        End If
        If (Me.onGetGroupInfoListTreeByCentersnCompletedDelegate Is Nothing) Then
            Me.onGetGroupInfoListTreeByCentersnCompletedDelegate = AddressOf Me.OnGetGroupInfoListTreeByCentersnCompleted
        End If
        ' The argument order is the same as in the list variant. The two operations share
        ' parameter types but use separate delegates and events, so their completions are reported
        ' through different events.
        MyBase.InvokeAsync(Me.onBeginGetGroupInfoListTreeByCentersnDelegate, New Object() {centerSn, isTidLogin}, Me.onEndGetGroupInfoListTreeByCentersnDelegate, Me.onGetGroupInfoListTreeByCentersnCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Request-object form for the vehicle list. It forwards the request to the channel and returns
    ''' the full response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetVehicleListByGroupIDCentersn(ByVal request As VoiceBoxService.MainService.GetVehicleListByGroupIDCentersnRequest) As VoiceBoxService.MainService.GetVehicleListByGroupIDCentersnResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetVehicleListByGroupIDCentersn
        Return MyBase.Channel.GetVehicleListByGroupIDCentersn(request)
    End Function
    
End Class

' Client-side WCF proxy that exposes each SOAP operation of the main service in three calling
' styles, all built on ClientBase. A synchronous convenience method packs loose arguments into a
' request message whose Body holds the fields, calls the interface member that forwards to
' MyBase.Channel, and unwraps the single result field from the response Body. Begin/End pairs
' split the same round trip across the IAsyncResult pattern. The ...Async methods feed those pairs
' into MyBase.InvokeAsync through OnBegin/OnEnd/OnCompleted adapters, which then raise a Completed
' event. The per-instance state these methods share is the lazily created adapter delegates, the
' event backing fields and the channel held by ClientBase.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Starts the report call without blocking. It builds a fresh request message, copies each
    ''' argument into its Body unchanged (startTime and endTime stay unsigned 64-bit values), and
    ''' calls the interface's message-based Begin member. That member hands the message to the
    ''' channel. callback and asyncState pass through untouched, so the caller's callback receives
    ''' the IAsyncResult that must later go to EndCmdTaxiRunningInfoReport.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function BeginCmdTaxiRunningInfoReport(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal tidGroup As String, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdTaxiRunningInfoReportRequest = New VoiceBoxService.MainService.CmdTaxiRunningInfoReportRequest()
        ' Body has to exist before any field is assigned, because every field below is set through
        ' inValue.Body.
        inValue.Body = New VoiceBoxService.MainService.CmdTaxiRunningInfoReportRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.tidGroup = tidGroup
        inValue.Body.isTidLogin = isTidLogin
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdTaxiRunningInfoReport(inValue,callback,asyncState)
    End Function
    
    ''' <summary>
    ''' Explicit interface End under a prefixed name, so the public EndCmdTaxiRunningInfoReport can
    ''' keep the plain name with a different return type. It forwards to the channel, which needs
    ''' the IAsyncResult returned by the matching Begin call on this same client.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndCmdTaxiRunningInfoReport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdTaxiRunningInfoReportResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdTaxiRunningInfoReport
        Return MyBase.Channel.EndCmdTaxiRunningInfoReport(result)
    End Function
    
    ''' <summary>
    ''' Typed End for callers of the Begin overload above. It completes the call through the
    ''' interface End and returns only Body.CmdTaxiRunningInfoReportResult, as Object. Under the
    ''' IAsyncResult pattern, calling it before the operation finishes waits for the reply, and a
    ''' fault from the service comes out of here as an exception.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function EndCmdTaxiRunningInfoReport(ByVal result As System.IAsyncResult) As Object
        Dim retVal As VoiceBoxService.MainService.CmdTaxiRunningInfoReportResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdTaxiRunningInfoReport(result)
        Return retVal.Body.CmdTaxiRunningInfoReportResult
    End Function
    
    ''' <summary>
    ''' Begin adapter handed to InvokeAsync, which passes its arguments as one positional object
    ''' array. For example, CmdTaxiRunningInfoReportAsync(5, 100UL, 200UL, "g", True) packs {5, 100,
    ''' 200, "g", True}, so index 1 becomes startTime = 100 and index 2 becomes endTime = 200. The
    ''' indices here must match the packing order in CmdTaxiRunningInfoReportAsync, or values land
    ''' in the wrong fields.
    ''' </summary>
    Private Function OnBeginCmdTaxiRunningInfoReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim startTime As ULong = CType(inValues(1),ULong)
        Dim endTime As ULong = CType(inValues(2),ULong)
        Dim tidGroup As String = CType(inValues(3),String)
        Dim isTidLogin As Boolean = CType(inValues(4),Boolean)
        Return Me.BeginCmdTaxiRunningInfoReport(centersn, startTime, endTime, tidGroup, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End adapter for InvokeAsync: it wraps the single unwrapped result in a one-element array,
    ''' which InvokeAsync later delivers to the completion handler as e.Results.
    ''' </summary>
    Private Function OnEndCmdTaxiRunningInfoReport(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As Object = Me.EndCmdTaxiRunningInfoReport(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback that InvokeAsync runs once the End adapter returns or fails. ClientBase
    ''' posts it to the synchronization context captured when InvokeAsync was called. Checking the
    ''' event backing field first skips the cast and the argument allocation when no handler is
    ''' subscribed.
    ''' </summary>
    Private Sub OnCmdTaxiRunningInfoReportCompleted(ByVal state As Object)
        If (Not (Me.CmdTaxiRunningInfoReportCompletedEvent) Is Nothing) Then
            ' The state object from InvokeAsync is ClientBase's own completed-args type, so it is
            ' cast back before its Results, Error, Cancelled and UserState are copied into the
            ' operation-specific args.
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdTaxiRunningInfoReportCompleted(Me, New VoiceBoxService.MainService.CmdTaxiRunningInfoReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Convenience overload with no user state, so handlers of this call see Nothing in UserState.
    ''' </summary>
    Public Overloads Sub CmdTaxiRunningInfoReportAsync(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal tidGroup As String, ByVal isTidLogin As Boolean)
        Me.CmdTaxiRunningInfoReportAsync(centersn, startTime, endTime, tidGroup, isTidLogin, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based entry point: it returns at once, and the outcome arrives through the
    ''' CmdTaxiRunningInfoReportCompleted event. userState is handed back unchanged as e.UserState,
    ''' which lets a handler tell overlapping calls apart.
    ''' </summary>
    Public Overloads Sub CmdTaxiRunningInfoReportAsync(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal tidGroup As String, ByVal isTidLogin As Boolean, ByVal userState As Object)
        ' Each adapter delegate is created on first use and kept in a field, so later calls on
        ' this client reuse the same three delegate instances instead of allocating new ones.
        If (Me.onBeginCmdTaxiRunningInfoReportDelegate Is Nothing) Then
            Me.onBeginCmdTaxiRunningInfoReportDelegate = AddressOf Me.OnBeginCmdTaxiRunningInfoReport
        End If
        If (Me.onEndCmdTaxiRunningInfoReportDelegate Is Nothing) Then
            Me.onEndCmdTaxiRunningInfoReportDelegate = AddressOf Me.OnEndCmdTaxiRunningInfoReport
        End If
        If (Me.onCmdTaxiRunningInfoReportCompletedDelegate Is Nothing) Then
            Me.onCmdTaxiRunningInfoReportCompletedDelegate = AddressOf Me.OnCmdTaxiRunningInfoReportCompleted
        End If
        ' The array order here (centersn, startTime, endTime, tidGroup, isTidLogin) is the
        ' contract OnBeginCmdTaxiRunningInfoReport reads by index.
        MyBase.InvokeAsync(Me.onBeginCmdTaxiRunningInfoReportDelegate, New Object() {centersn, startTime, endTime, tidGroup, isTidLogin}, Me.onEndCmdTaxiRunningInfoReportDelegate, Me.onCmdTaxiRunningInfoReportCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level synchronous operation that satisfies the interface; the typed overload below
    ''' builds the request and calls it.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function RemoveGroupsFromUser(ByVal request As VoiceBoxService.MainService.RemoveGroupsFromUserRequest) As VoiceBoxService.MainService.RemoveGroupsFromUserResponse Implements VoiceBoxService.MainService.MainServiceSoap.RemoveGroupsFromUser
        Return MyBase.Channel.RemoveGroupsFromUser(request)
    End Function
    
    ''' <summary>
    ''' Blocking call: it fills the request Body with the three arguments, waits for the reply, and
    ''' returns Body.RemoveGroupsFromUserResult typed as Object, leaving callers to cast it. giStr
    ''' is sent exactly as given, with no parsing or validation here.
    ''' </summary>
    Public Function RemoveGroupsFromUser(ByVal centersn As Integer, ByVal giStr As String, ByVal isTidLogin As Boolean) As Object
        Dim inValue As VoiceBoxService.MainService.RemoveGroupsFromUserRequest = New VoiceBoxService.MainService.RemoveGroupsFromUserRequest()
        inValue.Body = New VoiceBoxService.MainService.RemoveGroupsFromUserRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.giStr = giStr
        inValue.Body.isTidLogin = isTidLogin
        Dim retVal As VoiceBoxService.MainService.RemoveGroupsFromUserResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).RemoveGroupsFromUser(inValue)
        Return retVal.Body.RemoveGroupsFromUserResult
    End Function
    
    ''' <summary>
    ''' Message-level Begin that satisfies the interface by handing the prepared request straight to
    ''' the channel.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function BeginRemoveGroupsFromUser(ByVal request As VoiceBoxService.MainService.RemoveGroupsFromUserRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginRemoveGroupsFromUser
        Return MyBase.Channel.BeginRemoveGroupsFromUser(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Typed Begin: it builds a new request per call from the loose arguments and routes it through
    ''' the interface Begin above, so no message object is shared between concurrent calls.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function BeginRemoveGroupsFromUser(ByVal centersn As Integer, ByVal giStr As String, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.RemoveGroupsFromUserRequest = New VoiceBoxService.MainService.RemoveGroupsFromUserRequest()
        inValue.Body = New VoiceBoxService.MainService.RemoveGroupsFromUserRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.giStr = giStr
        inValue.Body.isTidLogin = isTidLogin
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginRemoveGroupsFromUser(inValue,callback,asyncState)
    End Function
    
    ''' <summary>
    ''' Interface End under a prefixed name, freeing the plain EndRemoveGroupsFromUser name for the
    ''' Object-returning version below.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndRemoveGroupsFromUser(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.RemoveGroupsFromUserResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndRemoveGroupsFromUser
        Return MyBase.Channel.EndRemoveGroupsFromUser(result)
    End Function
    
    ''' <summary>
    ''' Completes the call started by BeginRemoveGroupsFromUser and unwraps the result field. It
    ''' must receive the IAsyncResult from that Begin on this same client instance.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function EndRemoveGroupsFromUser(ByVal result As System.IAsyncResult) As Object
        Dim retVal As VoiceBoxService.MainService.RemoveGroupsFromUserResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndRemoveGroupsFromUser(result)
        Return retVal.Body.RemoveGroupsFromUserResult
    End Function
    
    ''' <summary>
    ''' Reads the InvokeAsync argument array by position: 0 is centersn, 1 is giStr, 2 is
    ''' isTidLogin. This is the order RemoveGroupsFromUserAsync packs them in.
    ''' </summary>
    Private Function OnBeginRemoveGroupsFromUser(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim giStr As String = CType(inValues(1),String)
        Dim isTidLogin As Boolean = CType(inValues(2),Boolean)
        Return Me.BeginRemoveGroupsFromUser(centersn, giStr, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the unwrapped result so InvokeAsync can pass it on as e.Results.
    ''' </summary>
    Private Function OnEndRemoveGroupsFromUser(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As Object = Me.EndRemoveGroupsFromUser(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises RemoveGroupsFromUserCompleted only when something is subscribed, converting
    ''' ClientBase's generic completion args into the operation-specific type.
    ''' </summary>
    Private Sub OnRemoveGroupsFromUserCompleted(ByVal state As Object)
        If (Not (Me.RemoveGroupsFromUserCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent RemoveGroupsFromUserCompleted(Me, New VoiceBoxService.MainService.RemoveGroupsFromUserCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same as the overload below with no user state.
    ''' </summary>
    Public Overloads Sub RemoveGroupsFromUserAsync(ByVal centersn As Integer, ByVal giStr As String, ByVal isTidLogin As Boolean)
        Me.RemoveGroupsFromUserAsync(centersn, giStr, isTidLogin, Nothing)
    End Sub
    
    ''' <summary>
    ''' Fire-and-notify variant: nothing is returned, and errors or cancellation show up in the
    ''' Completed event's Error and Cancelled properties.
    ''' </summary>
    Public Overloads Sub RemoveGroupsFromUserAsync(ByVal centersn As Integer, ByVal giStr As String, ByVal isTidLogin As Boolean, ByVal userState As Object)
        If (Me.onBeginRemoveGroupsFromUserDelegate Is Nothing) Then
            Me.onBeginRemoveGroupsFromUserDelegate = AddressOf Me.OnBeginRemoveGroupsFromUser
        End If
        If (Me.onEndRemoveGroupsFromUserDelegate Is Nothing) Then
            Me.onEndRemoveGroupsFromUserDelegate = AddressOf Me.OnEndRemoveGroupsFromUser
        End If
        If (Me.onRemoveGroupsFromUserCompletedDelegate Is Nothing) Then
            Me.onRemoveGroupsFromUserCompletedDelegate = AddressOf Me.OnRemoveGroupsFromUserCompleted
        End If
        ' The array order must stay aligned with the indices read in OnBeginRemoveGroupsFromUser.
        MyBase.InvokeAsync(Me.onBeginRemoveGroupsFromUserDelegate, New Object() {centersn, giStr, isTidLogin}, Me.onEndRemoveGroupsFromUserDelegate, Me.onRemoveGroupsFromUserCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level HelloWorld that satisfies the interface by forwarding to the channel.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function HelloWorld(ByVal request As VoiceBoxService.MainService.HelloWorldRequest) As VoiceBoxService.MainService.HelloWorldResponse Implements VoiceBoxService.MainService.MainServiceSoap.HelloWorld
        Return MyBase.Channel.HelloWorld(request)
    End Function
    
    ''' <summary>
    ''' No-argument call. A request with an empty Body is still built, because the message contract
    ''' carries a Body element, and the reply's string field is returned.
    ''' </summary>
    Public Function HelloWorld() As String
        Dim inValue As VoiceBoxService.MainService.HelloWorldRequest = New VoiceBoxService.MainService.HelloWorldRequest()
        inValue.Body = New VoiceBoxService.MainService.HelloWorldRequestBody()
        Dim retVal As VoiceBoxService.MainService.HelloWorldResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).HelloWorld(inValue)
        Return retVal.Body.HelloWorldResult
    End Function
    
    ''' <summary>
    ''' Interface Begin for HelloWorld; it passes the empty request, callback and state to the
    ''' channel.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function BeginHelloWorld(ByVal request As VoiceBoxService.MainService.HelloWorldRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginHelloWorld
        Return MyBase.Channel.BeginHelloWorld(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Typed Begin with only callback and state, since the operation takes no arguments.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function BeginHelloWorld(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.HelloWorldRequest = New VoiceBoxService.MainService.HelloWorldRequest()
        inValue.Body = New VoiceBoxService.MainService.HelloWorldRequestBody()
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginHelloWorld(inValue,callback,asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed interface End so the public EndHelloWorld can return a plain String.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndHelloWorld(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.HelloWorldResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndHelloWorld
        Return MyBase.Channel.EndHelloWorld(result)
    End Function
    
    ''' <summary>
    ''' Finishes a HelloWorld call and returns Body.HelloWorldResult, waiting if the reply has not
    ''' arrived yet.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function EndHelloWorld(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.HelloWorldResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndHelloWorld(result)
        Return retVal.Body.HelloWorldResult
    End Function
    
    ''' <summary>
    ''' inValues is ignored here. HelloWorldAsync passes Nothing for it, so this adapter must not
    ''' index into the array.
    ''' </summary>
    Private Function OnBeginHelloWorld(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginHelloWorld(callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Puts the string reply into a one-element array for InvokeAsync.
    ''' </summary>
    Private Function OnEndHelloWorld(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndHelloWorld(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises HelloWorldCompleted with the copied result, error, cancel flag and user state, and
    ''' only does so when a handler exists.
    ''' </summary>
    Private Sub OnHelloWorldCompleted(ByVal state As Object)
        If (Not (Me.HelloWorldCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent HelloWorldCompleted(Me, New VoiceBoxService.MainService.HelloWorldCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts HelloWorld with no user state.
    ''' </summary>
    Public Overloads Sub HelloWorldAsync()
        Me.HelloWorldAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the three adapter delegates on first use, then starts the call through InvokeAsync.
    ''' The result arrives via HelloWorldCompleted.
    ''' </summary>
    Public Overloads Sub HelloWorldAsync(ByVal userState As Object)
        If (Me.onBeginHelloWorldDelegate Is Nothing) Then
            Me.onBeginHelloWorldDelegate = AddressOf Me.OnBeginHelloWorld
        End If
        If (Me.onEndHelloWorldDelegate Is Nothing) Then
            Me.onEndHelloWorldDelegate = AddressOf Me.OnEndHelloWorld
        End If
        If (Me.onHelloWorldCompletedDelegate Is Nothing) Then
            Me.onHelloWorldCompletedDelegate = AddressOf Me.OnHelloWorldCompleted
        End If
        ' Nothing is passed as the argument array because OnBeginHelloWorld reads no arguments.
        MyBase.InvokeAsync(Me.onBeginHelloWorldDelegate, Nothing, Me.onEndHelloWorldDelegate, Me.onHelloWorldCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level LogOut required by the interface; it forwards the request to the channel.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function LogOut(ByVal request As VoiceBoxService.MainService.LogOutRequest) As VoiceBoxService.MainService.LogOutResponse Implements VoiceBoxService.MainService.MainServiceSoap.LogOut
        Return MyBase.Channel.LogOut(request)
    End Function
    
    ''' <summary>
    ''' Blocking LogOut. It copies centersn, weixin and server into the Body and returns the string
    ''' result field of the reply.
    ''' </summary>
    Public Function LogOut(ByVal centersn As Integer, ByVal weixin As String, ByVal server As String) As String
        Dim inValue As VoiceBoxService.MainService.LogOutRequest = New VoiceBoxService.MainService.LogOutRequest()
        inValue.Body = New VoiceBoxService.MainService.LogOutRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.weixin = weixin
        inValue.Body.server = server
        Dim retVal As VoiceBoxService.MainService.LogOutResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).LogOut(inValue)
        Return retVal.Body.LogOutResult
    End Function
    
    ''' <summary>
    ''' Interface Begin for LogOut, forwarding the built request to the channel.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function BeginLogOut(ByVal request As VoiceBoxService.MainService.LogOutRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginLogOut
        Return MyBase.Channel.BeginLogOut(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds a LogOut request from the three arguments and starts it through the interface Begin.
    ''' The returned IAsyncResult goes to EndLogOut.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function BeginLogOut(ByVal centersn As Integer, ByVal weixin As String, ByVal server As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.LogOutRequest = New VoiceBoxService.MainService.LogOutRequest()
        inValue.Body = New VoiceBoxService.MainService.LogOutRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.weixin = weixin
        inValue.Body.server = server
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginLogOut(inValue,callback,asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed interface End, which lets EndLogOut below return the unwrapped String.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndLogOut(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.LogOutResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndLogOut
        Return MyBase.Channel.EndLogOut(result)
    End Function
    
    ''' <summary>
    ''' Completes LogOut and returns only Body.LogOutResult. Service faults come out of this call as
    ''' exceptions.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function EndLogOut(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.LogOutResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndLogOut(result)
        Return retVal.Body.LogOutResult
    End Function
    
    ''' <summary>
    ''' Unpacks the InvokeAsync array by position: 0 is centersn, 1 is weixin, 2 is server.
    ''' </summary>
    Private Function OnBeginLogOut(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim weixin As String = CType(inValues(1),String)
        Dim server As String = CType(inValues(2),String)
        Return Me.BeginLogOut(centersn, weixin, server, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the LogOut string so InvokeAsync can pass it on as e.Results.
    ''' </summary>
    Private Function OnEndLogOut(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndLogOut(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises LogOutCompleted with the generic completion data copied into the LogOut-specific
    ''' args, and skips the work when no handler is attached.
    ''' </summary>
    Private Sub OnLogOutCompleted(ByVal state As Object)
        If (Not (Me.LogOutCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent LogOutCompleted(Me, New VoiceBoxService.MainService.LogOutCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts LogOut with Nothing as user state.
    ''' </summary>
    Public Overloads Sub LogOutAsync(ByVal centersn As Integer, ByVal weixin As String, ByVal server As String)
        Me.LogOutAsync(centersn, weixin, server, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based LogOut. The adapter delegates are created once per client and reused, and the
    ''' outcome is reported through LogOutCompleted.
    ''' </summary>
    Public Overloads Sub LogOutAsync(ByVal centersn As Integer, ByVal weixin As String, ByVal server As String, ByVal userState As Object)
        If (Me.onBeginLogOutDelegate Is Nothing) Then
            Me.onBeginLogOutDelegate = AddressOf Me.OnBeginLogOut
        End If
        If (Me.onEndLogOutDelegate Is Nothing) Then
            Me.onEndLogOutDelegate = AddressOf Me.OnEndLogOut
        End If
        If (Me.onLogOutCompletedDelegate Is Nothing) Then
            Me.onLogOutCompletedDelegate = AddressOf Me.OnLogOutCompleted
        End If
        ' Packing order {centersn, weixin, server} has to match the indices read in OnBeginLogOut.
        MyBase.InvokeAsync(Me.onBeginLogOutDelegate, New Object() {centersn, weixin, server}, Me.onEndLogOutDelegate, Me.onLogOutCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level SaveWeixinLogout required by the interface; it goes straight to the channel.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function SaveWeixinLogout(ByVal request As VoiceBoxService.MainService.SaveWeixinLogoutRequest) As VoiceBoxService.MainService.SaveWeixinLogoutResponse Implements VoiceBoxService.MainService.MainServiceSoap.SaveWeixinLogout
        Return MyBase.Channel.SaveWeixinLogout(request)
    End Function
    
    ''' <summary>
    ''' Blocking call that copies userName, pass, weiXin and server into the request Body unchanged
    ''' and returns the reply's string result.
    ''' </summary>
    Public Function SaveWeixinLogout(ByVal userName As String, ByVal pass As String, ByVal weiXin As String, ByVal server As String) As String
        Dim inValue As VoiceBoxService.MainService.SaveWeixinLogoutRequest = New VoiceBoxService.MainService.SaveWeixinLogoutRequest()
        inValue.Body = New VoiceBoxService.MainService.SaveWeixinLogoutRequestBody()
        inValue.Body.userName = userName
        inValue.Body.pass = pass
        inValue.Body.weiXin = weiXin
        inValue.Body.server = server
        Dim retVal As VoiceBoxService.MainService.SaveWeixinLogoutResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).SaveWeixinLogout(inValue)
        Return retVal.Body.SaveWeixinLogoutResult
    End Function
    
    ''' <summary>
    ''' Interface Begin that hands the SaveWeixinLogout request to the channel.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function BeginSaveWeixinLogout(ByVal request As VoiceBoxService.MainService.SaveWeixinLogoutRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginSaveWeixinLogout
        Return MyBase.Channel.BeginSaveWeixinLogout(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Typed Begin: it builds a new request from the four strings and starts it through the
    ''' interface. It is completed by EndSaveWeixinLogout.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function BeginSaveWeixinLogout(ByVal userName As String, ByVal pass As String, ByVal weiXin As String, ByVal server As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.SaveWeixinLogoutRequest = New VoiceBoxService.MainService.SaveWeixinLogoutRequest()
        inValue.Body = New VoiceBoxService.MainService.SaveWeixinLogoutRequestBody()
        inValue.Body.userName = userName
        inValue.Body.pass = pass
        inValue.Body.weiXin = weiXin
        inValue.Body.server = server
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginSaveWeixinLogout(inValue,callback,asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed interface End, so EndSaveWeixinLogout can return the unwrapped String under the
    ''' plain name.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndSaveWeixinLogout(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.SaveWeixinLogoutResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndSaveWeixinLogout
        Return MyBase.Channel.EndSaveWeixinLogout(result)
    End Function
    
    ''' <summary>
    ''' Completes SaveWeixinLogout and returns Body.SaveWeixinLogoutResult.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function EndSaveWeixinLogout(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.SaveWeixinLogoutResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndSaveWeixinLogout(result)
        Return retVal.Body.SaveWeixinLogoutResult
    End Function
    
    ''' <summary>
    ''' Positions 0 through 3 are userName, pass, weiXin and server, in the order
    ''' SaveWeixinLogoutAsync packs them.
    ''' </summary>
    Private Function OnBeginSaveWeixinLogout(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim userName As String = CType(inValues(0),String)
        Dim pass As String = CType(inValues(1),String)
        Dim weiXin As String = CType(inValues(2),String)
        Dim server As String = CType(inValues(3),String)
        Return Me.BeginSaveWeixinLogout(userName, pass, weiXin, server, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the string result for delivery through InvokeAsync.
    ''' </summary>
    Private Function OnEndSaveWeixinLogout(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndSaveWeixinLogout(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises SaveWeixinLogoutCompleted only when subscribed, passing on result, error, cancel flag
    ''' and user state.
    ''' </summary>
    Private Sub OnSaveWeixinLogoutCompleted(ByVal state As Object)
        If (Not (Me.SaveWeixinLogoutCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent SaveWeixinLogoutCompleted(Me, New VoiceBoxService.MainService.SaveWeixinLogoutCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts SaveWeixinLogout with no user state.
    ''' </summary>
    Public Overloads Sub SaveWeixinLogoutAsync(ByVal userName As String, ByVal pass As String, ByVal weiXin As String, ByVal server As String)
        Me.SaveWeixinLogoutAsync(userName, pass, weiXin, server, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based SaveWeixinLogout: the adapter delegates are cached on first use, and the outcome
    ''' arrives through SaveWeixinLogoutCompleted.
    ''' </summary>
    Public Overloads Sub SaveWeixinLogoutAsync(ByVal userName As String, ByVal pass As String, ByVal weiXin As String, ByVal server As String, ByVal userState As Object)
        If (Me.onBeginSaveWeixinLogoutDelegate Is Nothing) Then
            Me.onBeginSaveWeixinLogoutDelegate = AddressOf Me.OnBeginSaveWeixinLogout
        End If
        If (Me.onEndSaveWeixinLogoutDelegate Is Nothing) Then
            Me.onEndSaveWeixinLogoutDelegate = AddressOf Me.OnEndSaveWeixinLogout
        End If
        If (Me.onSaveWeixinLogoutCompletedDelegate Is Nothing) Then
            Me.onSaveWeixinLogoutCompletedDelegate = AddressOf Me.OnSaveWeixinLogoutCompleted
        End If
        ' The four-element array order must match the indices in OnBeginSaveWeixinLogout.
        MyBase.InvokeAsync(Me.onBeginSaveWeixinLogoutDelegate, New Object() {userName, pass, weiXin, server}, Me.onEndSaveWeixinLogoutDelegate, Me.onSaveWeixinLogoutCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level SaveWeixinLogin required by the interface, forwarded to the channel.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function SaveWeixinLogin(ByVal request As VoiceBoxService.MainService.SaveWeixinLoginRequest) As VoiceBoxService.MainService.SaveWeixinLoginResponse Implements VoiceBoxService.MainService.MainServiceSoap.SaveWeixinLogin
        Return MyBase.Channel.SaveWeixinLogin(request)
    End Function
    
    ''' <summary>
    ''' Blocking login call. Unlike SaveWeixinLogout it also sends centersn; all five values are
    ''' copied into the Body unchanged, and the reply's string field is returned.
    ''' </summary>
    Public Function SaveWeixinLogin(ByVal userName As String, ByVal pass As String, ByVal weiXin As String, ByVal server As String, ByVal centersn As Integer) As String
        Dim inValue As VoiceBoxService.MainService.SaveWeixinLoginRequest = New VoiceBoxService.MainService.SaveWeixinLoginRequest()
        inValue.Body = New VoiceBoxService.MainService.SaveWeixinLoginRequestBody()
        inValue.Body.userName = userName
        inValue.Body.pass = pass
        inValue.Body.weiXin = weiXin
        inValue.Body.server = server
        inValue.Body.centersn = centersn
        Dim retVal As VoiceBoxService.MainService.SaveWeixinLoginResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).SaveWeixinLogin(inValue)
        Return retVal.Body.SaveWeixinLoginResult
    End Function
    
    ''' <summary>
    ''' Interface Begin for SaveWeixinLogin, passing the request, callback and state to the channel.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function BeginSaveWeixinLogin(ByVal request As VoiceBoxService.MainService.SaveWeixinLoginRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginSaveWeixinLogin
        Return MyBase.Channel.BeginSaveWeixinLogin(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Typed Begin: it builds the five-field request and starts it through the interface. The
    ''' IAsyncResult it returns is what EndSaveWeixinLogin expects.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function BeginSaveWeixinLogin(ByVal userName As String, ByVal pass As String, ByVal weiXin As String, ByVal server As String, ByVal centersn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.SaveWeixinLoginRequest = New VoiceBoxService.MainService.SaveWeixinLoginRequest()
        inValue.Body = New VoiceBoxService.MainService.SaveWeixinLoginRequestBody()
        inValue.Body.userName = userName
        inValue.Body.pass = pass
        inValue.Body.weiXin = weiXin
        inValue.Body.server = server
        inValue.Body.centersn = centersn
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginSaveWeixinLogin(inValue,callback,asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed interface End, freeing the plain name for the String-returning EndSaveWeixinLogin.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndSaveWeixinLogin(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.SaveWeixinLoginResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndSaveWeixinLogin
        Return MyBase.Channel.EndSaveWeixinLogin(result)
    End Function
    
    ''' <summary>
    ''' Completes SaveWeixinLogin and returns only Body.SaveWeixinLoginResult.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function EndSaveWeixinLogin(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.SaveWeixinLoginResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndSaveWeixinLogin(result)
        Return retVal.Body.SaveWeixinLoginResult
    End Function
    
    ''' <summary>
    ''' Reads the InvokeAsync array by position. The four strings come first and centersn, an
    ''' Integer, is at index 4, the reverse of the LogOut order where centersn comes first.
    ''' </summary>
    Private Function OnBeginSaveWeixinLogin(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim userName As String = CType(inValues(0),String)
        Dim pass As String = CType(inValues(1),String)
        Dim weiXin As String = CType(inValues(2),String)
        Dim server As String = CType(inValues(3),String)
        Dim centersn As Integer = CType(inValues(4),Integer)
        Return Me.BeginSaveWeixinLogin(userName, pass, weiXin, server, centersn, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the SaveWeixinLogin string in a one-element array, the shape InvokeAsync hands on as
    ''' e.Results.
    ''' </summary>
    Private Function OnEndSaveWeixinLogin(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndSaveWeixinLogin(result)
        Return New Object() {retVal}
    End Function
    
End Class

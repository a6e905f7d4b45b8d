' Lets callers run the MainServiceSoap operations DeleteUserByCenterSN, MoveVehicleFromUser,
' MoveVehicleToUser, MoveGroupsToDstGroup, ChangeUserPwd and GetAlertLogByTid over the channel
' that ClientBase holds. Each operation can be called in up to three styles. The synchronous
' overloads pack flat arguments into a request whose Body carries the fields, send it through the
' interface implementation that forwards to MyBase.Channel, and return only the result string from
' the response Body. The Begin/End pairs split the same work across an IAsyncResult. The XAsync
' methods hand three lazily cached delegates to ClientBase.InvokeAsync, which calls OnBeginX with
' a packed object array, then OnEndX to wrap the string result, then OnXCompleted to raise the
' matching event, so the array order built in XAsync is the contract that OnBeginX unpacks by
' index.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Interface implementation for the end half of DeleteUserByCenterSN; it returns the whole
    ''' response object straight from MyBase.Channel. It has a prefixed name because the public
    ''' EndDeleteUserByCenterSN below takes the same single IAsyncResult parameter and differs only
    ''' in return type, and VB cannot overload on return type alone.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndDeleteUserByCenterSN(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DeleteUserByCenterSNResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndDeleteUserByCenterSN
        Return MyBase.Channel.EndDeleteUserByCenterSN(result)
    End Function
    
    ''' <summary>
    ''' End method that callers pair with the flat BeginDeleteUserByCenterSN; pass it the
    ''' IAsyncResult that Begin returned, and it yields only the result string from the response
    ''' Body instead of the whole response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndDeleteUserByCenterSN(ByVal result As System.IAsyncResult) As String
        ' Casting Me to the interface dispatches to
        ' MainService_MainServiceSoap_EndDeleteUserByCenterSN; writing Me.EndDeleteUserByCenterSN
        ' here would resolve to this same method and recurse without end.
        Dim retVal As VoiceBoxService.MainService.DeleteUserByCenterSNResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndDeleteUserByCenterSN(result)
        ' A fault from the channel's End surfaces from the call above, so this line runs only when
        ' a response came back.
        Return retVal.Body.DeleteUserByCenterSNResult
    End Function
    
    ''' <summary>
    ''' Begin callback given to ClientBase.InvokeAsync; inValues is the array built in
    ''' DeleteUserByCenterSNAsync, so index 0 is centersn, 1 userName, 2 pass, 3 isTidLogin and 4
    ''' newUserStr. Reordering one side without the other swaps arguments or makes the casts fail.
    ''' </summary>
    Private Function OnBeginDeleteUserByCenterSN(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim userName As String = CType(inValues(1),String)
        Dim pass As String = CType(inValues(2),String)
        Dim isTidLogin As Boolean = CType(inValues(3),Boolean)
        Dim newUserStr As String = CType(inValues(4),String)
        ' ClientBase's own callback and state are passed through unchanged so that InvokeAsync can
        ' later call OnEndDeleteUserByCenterSN with the resulting IAsyncResult.
        Return Me.BeginDeleteUserByCenterSN(centersn, userName, pass, isTidLogin, newUserStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End callback for InvokeAsync; ClientBase keeps the returned array as Results on the
    ''' completion args, so the single string lands at Results(0).
    ''' </summary>
    Private Function OnEndDeleteUserByCenterSN(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndDeleteUserByCenterSN(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback; InvokeAsync posts it through the synchronization context captured when
    ''' the call started, passing an InvokeAsyncCompletedEventArgs as state.
    ''' </summary>
    Private Sub OnDeleteUserByCenterSNCompleted(ByVal state As Object)
        ' DeleteUserByCenterSNCompletedEvent is the hidden field VB keeps for the
        ' DeleteUserByCenterSNCompleted event; when no handler is attached, the outcome is dropped
        ' without building event args.
        If (Not (Me.DeleteUserByCenterSNCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Error and Cancelled are passed along as they are, so a failed call still raises this
            ' event and handlers need to check Error before reading the result.
            RaiseEvent DeleteUserByCenterSNCompleted(Me, New VoiceBoxService.MainService.DeleteUserByCenterSNCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteUserByCenterSNAsync(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal newUserStr As String)
        ' Passes Nothing as userState; a caller that starts several overlapping calls can use the
        ' overload taking userState to tell their completions apart.
        Me.DeleteUserByCenterSNAsync(centersn, userName, pass, isTidLogin, newUserStr, CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteUserByCenterSNAsync(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal newUserStr As String, ByVal userState As Object)
        ' All three delegates are created on first use and kept in fields, so later calls on this
        ' client reuse the same instances.
        If (Me.onBeginDeleteUserByCenterSNDelegate Is Nothing) Then
            Me.onBeginDeleteUserByCenterSNDelegate = AddressOf Me.OnBeginDeleteUserByCenterSN
        End If
        If (Me.onEndDeleteUserByCenterSNDelegate Is Nothing) Then
            Me.onEndDeleteUserByCenterSNDelegate = AddressOf Me.OnEndDeleteUserByCenterSN
        End If
        If (Me.onDeleteUserByCenterSNCompletedDelegate Is Nothing) Then
            Me.onDeleteUserByCenterSNCompletedDelegate = AddressOf Me.OnDeleteUserByCenterSNCompleted
        End If
        ' The order of this array is what OnBeginDeleteUserByCenterSN reads by index. InvokeAsync
        ' returns at once, and the outcome arrives only through the DeleteUserByCenterSNCompleted
        ' event.
        MyBase.InvokeAsync(Me.onBeginDeleteUserByCenterSNDelegate, New Object() {centersn, userName, pass, isTidLogin, newUserStr}, Me.onEndDeleteUserByCenterSNDelegate, Me.onDeleteUserByCenterSNCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface implementation for the synchronous MoveVehicleFromUser; it can keep the interface
    ''' name because the flat overload below has a different parameter list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MoveVehicleFromUser(ByVal request As VoiceBoxService.MainService.MoveVehicleFromUserRequest) As VoiceBoxService.MainService.MoveVehicleFromUserResponse Implements VoiceBoxService.MainService.MainServiceSoap.MoveVehicleFromUser
        Return MyBase.Channel.MoveVehicleFromUser(request)
    End Function
    
    ''' <summary>
    ''' Blocking call that builds the request, sends it and waits for the reply. For example
    ''' centersn 3 and movingStr "x" become Body.centersn = 3 and Body.movingStr = "x" in one
    ''' request; the Body has to be created before its fields are set.
    ''' </summary>
    Public Function MoveVehicleFromUser(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal movingStr As String) As String
        Dim inValue As VoiceBoxService.MainService.MoveVehicleFromUserRequest = New VoiceBoxService.MainService.MoveVehicleFromUserRequest()
        inValue.Body = New VoiceBoxService.MainService.MoveVehicleFromUserRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.userName = userName
        inValue.Body.pass = pass
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.movingStr = movingStr
        ' The interface cast reaches the request-level MoveVehicleFromUser above, which forwards
        ' to MyBase.Channel; the reply's Body holds the string that is returned.
        Dim retVal As VoiceBoxService.MainService.MoveVehicleFromUserResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).MoveVehicleFromUser(inValue)
        Return retVal.Body.MoveVehicleFromUserResult
    End Function
    
    ''' <summary>
    ''' Request-level Begin that forwards to the channel; it returns at once, and the callback, if
    ''' one was given, runs when the call completes.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginMoveVehicleFromUser(ByVal request As VoiceBoxService.MainService.MoveVehicleFromUserRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginMoveVehicleFromUser
        Return MyBase.Channel.BeginMoveVehicleFromUser(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat Begin overload used by OnBeginMoveVehicleFromUser; it fills the same Body fields as the
    ''' synchronous overload, so a field added to the request must be set in both places.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginMoveVehicleFromUser(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal movingStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.MoveVehicleFromUserRequest = New VoiceBoxService.MainService.MoveVehicleFromUserRequest()
        inValue.Body = New VoiceBoxService.MainService.MoveVehicleFromUserRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.userName = userName
        inValue.Body.pass = pass
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.movingStr = movingStr
        ' The returned IAsyncResult has to be kept and handed to EndMoveVehicleFromUser to obtain
        ' the result string.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginMoveVehicleFromUser(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed interface End for MoveVehicleFromUser, for the same reason as with
    ''' DeleteUserByCenterSN: the string-returning End has the same sole parameter type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndMoveVehicleFromUser(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.MoveVehicleFromUserResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndMoveVehicleFromUser
        Return MyBase.Channel.EndMoveVehicleFromUser(result)
    End Function
    
    ''' <summary>
    ''' Takes the IAsyncResult from either BeginMoveVehicleFromUser overload; the cast below reaches
    ''' the interface End, not this method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndMoveVehicleFromUser(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.MoveVehicleFromUserResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndMoveVehicleFromUser(result)
        Return retVal.Body.MoveVehicleFromUserResult
    End Function
    
    ''' <summary>
    ''' Begin callback for InvokeAsync; the indexes match the array built in
    ''' MoveVehicleFromUserAsync: centersn, userName, pass, isTidLogin, movingStr.
    ''' </summary>
    Private Function OnBeginMoveVehicleFromUser(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim userName As String = CType(inValues(1),String)
        Dim pass As String = CType(inValues(2),String)
        Dim isTidLogin As Boolean = CType(inValues(3),Boolean)
        Dim movingStr As String = CType(inValues(4),String)
        Return Me.BeginMoveVehicleFromUser(centersn, userName, pass, isTidLogin, movingStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the result string in a one-element array, which becomes Results on the completion
    ''' args.
    ''' </summary>
    Private Function OnEndMoveVehicleFromUser(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndMoveVehicleFromUser(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Runs on the context captured by InvokeAsync and does nothing when no
    ''' MoveVehicleFromUserCompleted handler is attached.
    ''' </summary>
    Private Sub OnMoveVehicleFromUserCompleted(ByVal state As Object)
        If (Not (Me.MoveVehicleFromUserCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied from ClientBase's args into the
            ' operation's own event args type.
            RaiseEvent MoveVehicleFromUserCompleted(Me, New VoiceBoxService.MainService.MoveVehicleFromUserCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub MoveVehicleFromUserAsync(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal movingStr As String)
        ' Forwards to the overload below with a null userState.
        Me.MoveVehicleFromUserAsync(centersn, userName, pass, isTidLogin, movingStr, CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub MoveVehicleFromUserAsync(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal movingStr As String, ByVal userState As Object)
        ' The three delegates are built on the first MoveVehicleFromUserAsync call, and the cached
        ' ones serve every later call on this client.
        If (Me.onBeginMoveVehicleFromUserDelegate Is Nothing) Then
            Me.onBeginMoveVehicleFromUserDelegate = AddressOf Me.OnBeginMoveVehicleFromUser
        End If
        If (Me.onEndMoveVehicleFromUserDelegate Is Nothing) Then
            Me.onEndMoveVehicleFromUserDelegate = AddressOf Me.OnEndMoveVehicleFromUser
        End If
        If (Me.onMoveVehicleFromUserCompletedDelegate Is Nothing) Then
            Me.onMoveVehicleFromUserCompletedDelegate = AddressOf Me.OnMoveVehicleFromUserCompleted
        End If
        ' Returns right away; the result string comes back only through
        ' MoveVehicleFromUserCompleted, wrapped in its event args.
        MyBase.InvokeAsync(Me.onBeginMoveVehicleFromUserDelegate, New Object() {centersn, userName, pass, isTidLogin, movingStr}, Me.onEndMoveVehicleFromUserDelegate, Me.onMoveVehicleFromUserCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' MoveVehicleToUser has the same shape as MoveVehicleFromUser, with the same five arguments
    ''' and movingStr in the Body; only the operation and request types differ. This overload
    ''' forwards the request to the channel as it is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MoveVehicleToUser(ByVal request As VoiceBoxService.MainService.MoveVehicleToUserRequest) As VoiceBoxService.MainService.MoveVehicleToUserResponse Implements VoiceBoxService.MainService.MainServiceSoap.MoveVehicleToUser
        Return MyBase.Channel.MoveVehicleToUser(request)
    End Function
    
    ''' <summary>
    ''' Synchronous flat overload; it blocks until the service replies and returns
    ''' MoveVehicleToUserResult from the response Body.
    ''' </summary>
    Public Function MoveVehicleToUser(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal movingStr As String) As String
        Dim inValue As VoiceBoxService.MainService.MoveVehicleToUserRequest = New VoiceBoxService.MainService.MoveVehicleToUserRequest()
        inValue.Body = New VoiceBoxService.MainService.MoveVehicleToUserRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.userName = userName
        inValue.Body.pass = pass
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.movingStr = movingStr
        ' The interface cast picks the request-level overload above instead of this flat one,
        ' whose parameter list differs.
        Dim retVal As VoiceBoxService.MainService.MoveVehicleToUserResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).MoveVehicleToUser(inValue)
        Return retVal.Body.MoveVehicleToUserResult
    End Function
    
    ''' <summary>
    ''' Request-level Begin; the IAsyncResult it returns must later go to an EndMoveVehicleToUser
    ''' method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginMoveVehicleToUser(ByVal request As VoiceBoxService.MainService.MoveVehicleToUserRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginMoveVehicleToUser
        Return MyBase.Channel.BeginMoveVehicleToUser(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat Begin overload used by OnBeginMoveVehicleToUser; its Body filling must stay in step
    ''' with the synchronous overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginMoveVehicleToUser(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal movingStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.MoveVehicleToUserRequest = New VoiceBoxService.MainService.MoveVehicleToUserRequest()
        inValue.Body = New VoiceBoxService.MainService.MoveVehicleToUserRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.userName = userName
        inValue.Body.pass = pass
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.movingStr = movingStr
        ' Goes through the interface so the request reaches the channel through
        ' BeginMoveVehicleToUser(request, ...).
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginMoveVehicleToUser(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed interface End, needed because the string-returning EndMoveVehicleToUser has the
    ''' same parameter list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndMoveVehicleToUser(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.MoveVehicleToUserResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndMoveVehicleToUser
        Return MyBase.Channel.EndMoveVehicleToUser(result)
    End Function
    
    ''' <summary>
    ''' Unwraps MoveVehicleToUserResult from the response; the cast below reaches the prefixed
    ''' interface End, not this method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndMoveVehicleToUser(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.MoveVehicleToUserResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndMoveVehicleToUser(result)
        Return retVal.Body.MoveVehicleToUserResult
    End Function
    
    ''' <summary>
    ''' The indexes here mirror the array in MoveVehicleToUserAsync; three of the five values are
    ''' strings, so a swap would still cast without error and send the wrong values.
    ''' </summary>
    Private Function OnBeginMoveVehicleToUser(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim userName As String = CType(inValues(1),String)
        Dim pass As String = CType(inValues(2),String)
        Dim isTidLogin As Boolean = CType(inValues(3),Boolean)
        Dim movingStr As String = CType(inValues(4),String)
        Return Me.BeginMoveVehicleToUser(centersn, userName, pass, isTidLogin, movingStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Result string becomes Results(0) on the completion args that ClientBase builds.
    ''' </summary>
    Private Function OnEndMoveVehicleToUser(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndMoveVehicleToUser(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback; it raises MoveVehicleToUserCompleted only when a handler is attached,
    ''' carrying any error or cancellation along.
    ''' </summary>
    Private Sub OnMoveVehicleToUserCompleted(ByVal state As Object)
        If (Not (Me.MoveVehicleToUserCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent MoveVehicleToUserCompleted(Me, New VoiceBoxService.MainService.MoveVehicleToUserCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub MoveVehicleToUserAsync(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal movingStr As String)
        ' Null userState; completions of overlapping calls then cannot be told apart by state.
        Me.MoveVehicleToUserAsync(centersn, userName, pass, isTidLogin, movingStr, CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub MoveVehicleToUserAsync(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal movingStr As String, ByVal userState As Object)
        ' Delegates are cached on first use, as for the other operations.
        If (Me.onBeginMoveVehicleToUserDelegate Is Nothing) Then
            Me.onBeginMoveVehicleToUserDelegate = AddressOf Me.OnBeginMoveVehicleToUser
        End If
        If (Me.onEndMoveVehicleToUserDelegate Is Nothing) Then
            Me.onEndMoveVehicleToUserDelegate = AddressOf Me.OnEndMoveVehicleToUser
        End If
        If (Me.onMoveVehicleToUserCompletedDelegate Is Nothing) Then
            Me.onMoveVehicleToUserCompletedDelegate = AddressOf Me.OnMoveVehicleToUserCompleted
        End If
        ' Array order must match OnBeginMoveVehicleToUser; the call returns before the service
        ' replies.
        MyBase.InvokeAsync(Me.onBeginMoveVehicleToUserDelegate, New Object() {centersn, userName, pass, isTidLogin, movingStr}, Me.onEndMoveVehicleToUserDelegate, Me.onMoveVehicleToUserCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' MoveGroupsToDstGroup takes six values and no userName or pass, unlike the other operations
    ''' here; its two Boolean flags travel in the Body as isContainsGroup and isEntireCopy. This
    ''' overload forwards the built request to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MoveGroupsToDstGroup(ByVal request As VoiceBoxService.MainService.MoveGroupsToDstGroupRequest) As VoiceBoxService.MainService.MoveGroupsToDstGroupResponse Implements VoiceBoxService.MainService.MainServiceSoap.MoveGroupsToDstGroup
        Return MyBase.Channel.MoveGroupsToDstGroup(request)
    End Function
    
    ''' <summary>
    ''' Synchronous flat overload: all six arguments are copied into the Body one to one, and
    ''' MoveGroupsToDstGroupResult is returned.
    ''' </summary>
    Public Function MoveGroupsToDstGroup(ByVal centersn As Integer, ByVal srcGroupsStr As String, ByVal dstGroupStr As String, ByVal srcVehiclesStr As String, ByVal isContainsGroup As Boolean, ByVal isEntireCopy As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.MoveGroupsToDstGroupRequest = New VoiceBoxService.MainService.MoveGroupsToDstGroupRequest()
        inValue.Body = New VoiceBoxService.MainService.MoveGroupsToDstGroupRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.srcGroupsStr = srcGroupsStr
        inValue.Body.dstGroupStr = dstGroupStr
        inValue.Body.srcVehiclesStr = srcVehiclesStr
        inValue.Body.isContainsGroup = isContainsGroup
        inValue.Body.isEntireCopy = isEntireCopy
        ' The cast selects the request-level overload; this flat overload's parameter list
        ' differs, so there is no recursion.
        Dim retVal As VoiceBoxService.MainService.MoveGroupsToDstGroupResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).MoveGroupsToDstGroup(inValue)
        Return retVal.Body.MoveGroupsToDstGroupResult
    End Function
    
    ''' <summary>
    ''' Request-level Begin forwarded to the channel; pair it with an EndMoveGroupsToDstGroup
    ''' method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginMoveGroupsToDstGroup(ByVal request As VoiceBoxService.MainService.MoveGroupsToDstGroupRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginMoveGroupsToDstGroup
        Return MyBase.Channel.BeginMoveGroupsToDstGroup(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat Begin used by OnBeginMoveGroupsToDstGroup, with callback and asyncState after the six
    ''' operation values.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginMoveGroupsToDstGroup(ByVal centersn As Integer, ByVal srcGroupsStr As String, ByVal dstGroupStr As String, ByVal srcVehiclesStr As String, ByVal isContainsGroup As Boolean, ByVal isEntireCopy As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.MoveGroupsToDstGroupRequest = New VoiceBoxService.MainService.MoveGroupsToDstGroupRequest()
        inValue.Body = New VoiceBoxService.MainService.MoveGroupsToDstGroupRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.srcGroupsStr = srcGroupsStr
        inValue.Body.dstGroupStr = dstGroupStr
        inValue.Body.srcVehiclesStr = srcVehiclesStr
        inValue.Body.isContainsGroup = isContainsGroup
        inValue.Body.isEntireCopy = isEntireCopy
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginMoveGroupsToDstGroup(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed interface End, since the string-returning End below shares the IAsyncResult
    ''' parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndMoveGroupsToDstGroup(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.MoveGroupsToDstGroupResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndMoveGroupsToDstGroup
        Return MyBase.Channel.EndMoveGroupsToDstGroup(result)
    End Function
    
    ''' <summary>
    ''' Returns only MoveGroupsToDstGroupResult; the cast reaches the interface End above.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndMoveGroupsToDstGroup(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.MoveGroupsToDstGroupResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndMoveGroupsToDstGroup(result)
        Return retVal.Body.MoveGroupsToDstGroupResult
    End Function
    
    ''' <summary>
    ''' Indexes 0 to 5 are centersn, srcGroupsStr, dstGroupStr, srcVehiclesStr, isContainsGroup,
    ''' isEntireCopy. The three strings sit next to each other, so moving them in only one place
    ''' still runs but fills the wrong fields.
    ''' </summary>
    Private Function OnBeginMoveGroupsToDstGroup(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim srcGroupsStr As String = CType(inValues(1),String)
        Dim dstGroupStr As String = CType(inValues(2),String)
        Dim srcVehiclesStr As String = CType(inValues(3),String)
        Dim isContainsGroup As Boolean = CType(inValues(4),Boolean)
        Dim isEntireCopy As Boolean = CType(inValues(5),Boolean)
        Return Me.BeginMoveGroupsToDstGroup(centersn, srcGroupsStr, dstGroupStr, srcVehiclesStr, isContainsGroup, isEntireCopy, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' One-element array that ClientBase stores as Results on the completion args.
    ''' </summary>
    Private Function OnEndMoveGroupsToDstGroup(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndMoveGroupsToDstGroup(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises MoveGroupsToDstGroupCompleted on the captured context when a handler exists; errors
    ''' arrive in its Error property, not as exceptions.
    ''' </summary>
    Private Sub OnMoveGroupsToDstGroupCompleted(ByVal state As Object)
        If (Not (Me.MoveGroupsToDstGroupCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent MoveGroupsToDstGroupCompleted(Me, New VoiceBoxService.MainService.MoveGroupsToDstGroupCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub MoveGroupsToDstGroupAsync(ByVal centersn As Integer, ByVal srcGroupsStr As String, ByVal dstGroupStr As String, ByVal srcVehiclesStr As String, ByVal isContainsGroup As Boolean, ByVal isEntireCopy As Boolean)
        ' Forwards with a null userState to the seven-argument overload.
        Me.MoveGroupsToDstGroupAsync(centersn, srcGroupsStr, dstGroupStr, srcVehiclesStr, isContainsGroup, isEntireCopy, CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub MoveGroupsToDstGroupAsync(ByVal centersn As Integer, ByVal srcGroupsStr As String, ByVal dstGroupStr As String, ByVal srcVehiclesStr As String, ByVal isContainsGroup As Boolean, ByVal isEntireCopy As Boolean, ByVal userState As Object)
        ' Lazy, one-time creation of the three delegates for this operation.
        If (Me.onBeginMoveGroupsToDstGroupDelegate Is Nothing) Then
            Me.onBeginMoveGroupsToDstGroupDelegate = AddressOf Me.OnBeginMoveGroupsToDstGroup
        End If
        If (Me.onEndMoveGroupsToDstGroupDelegate Is Nothing) Then
            Me.onEndMoveGroupsToDstGroupDelegate = AddressOf Me.OnEndMoveGroupsToDstGroup
        End If
        If (Me.onMoveGroupsToDstGroupCompletedDelegate Is Nothing) Then
            Me.onMoveGroupsToDstGroupCompletedDelegate = AddressOf Me.OnMoveGroupsToDstGroupCompleted
        End If
        ' This six-element array is the one OnBeginMoveGroupsToDstGroup unpacks by position; the
        ' call returns before the service replies.
        MyBase.InvokeAsync(Me.onBeginMoveGroupsToDstGroupDelegate, New Object() {centersn, srcGroupsStr, dstGroupStr, srcVehiclesStr, isContainsGroup, isEntireCopy}, Me.onEndMoveGroupsToDstGroupDelegate, Me.onMoveGroupsToDstGroupCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' ChangeUserPwd sends the current userName and pass together with newPwd; this overload
    ''' forwards the request to the channel as it is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ChangeUserPwd(ByVal request As VoiceBoxService.MainService.ChangeUserPwdRequest) As VoiceBoxService.MainService.ChangeUserPwdResponse Implements VoiceBoxService.MainService.MainServiceSoap.ChangeUserPwd
        Return MyBase.Channel.ChangeUserPwd(request)
    End Function
    
    ''' <summary>
    ''' Synchronous flat overload; it fills five Body fields and returns ChangeUserPwdResult.
    ''' </summary>
    Public Function ChangeUserPwd(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal newPwd As String) As String
        Dim inValue As VoiceBoxService.MainService.ChangeUserPwdRequest = New VoiceBoxService.MainService.ChangeUserPwdRequest()
        inValue.Body = New VoiceBoxService.MainService.ChangeUserPwdRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.userName = userName
        inValue.Body.pass = pass
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.newPwd = newPwd
        ' The interface cast reaches the request-level ChangeUserPwd above, which calls
        ' MyBase.Channel.
        Dim retVal As VoiceBoxService.MainService.ChangeUserPwdResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).ChangeUserPwd(inValue)
        Return retVal.Body.ChangeUserPwdResult
    End Function
    
    ''' <summary>
    ''' Request-level Begin forwarded to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginChangeUserPwd(ByVal request As VoiceBoxService.MainService.ChangeUserPwdRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginChangeUserPwd
        Return MyBase.Channel.BeginChangeUserPwd(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat Begin used by OnBeginChangeUserPwd; its Body fields match those of the synchronous
    ''' overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginChangeUserPwd(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal newPwd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.ChangeUserPwdRequest = New VoiceBoxService.MainService.ChangeUserPwdRequest()
        inValue.Body = New VoiceBoxService.MainService.ChangeUserPwdRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.userName = userName
        inValue.Body.pass = pass
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.newPwd = newPwd
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginChangeUserPwd(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed interface End for ChangeUserPwd, named apart from the string-returning End, which
    ''' takes the same parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndChangeUserPwd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.ChangeUserPwdResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndChangeUserPwd
        Return MyBase.Channel.EndChangeUserPwd(result)
    End Function
    
    ''' <summary>
    ''' Returns ChangeUserPwdResult for the IAsyncResult from a BeginChangeUserPwd overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndChangeUserPwd(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.ChangeUserPwdResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndChangeUserPwd(result)
        Return retVal.Body.ChangeUserPwdResult
    End Function
    
    ''' <summary>
    ''' Indexes follow ChangeUserPwdAsync's array: centersn, userName, pass, isTidLogin, newPwd;
    ''' pass and newPwd are both strings, so swapping them would not fail a cast.
    ''' </summary>
    Private Function OnBeginChangeUserPwd(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim userName As String = CType(inValues(1),String)
        Dim pass As String = CType(inValues(2),String)
        Dim isTidLogin As Boolean = CType(inValues(3),Boolean)
        Dim newPwd As String = CType(inValues(4),String)
        Return Me.BeginChangeUserPwd(centersn, userName, pass, isTidLogin, newPwd, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the result string for Results(0).
    ''' </summary>
    Private Function OnEndChangeUserPwd(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndChangeUserPwd(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises ChangeUserPwdCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnChangeUserPwdCompleted(ByVal state As Object)
        If (Not (Me.ChangeUserPwdCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent ChangeUserPwdCompleted(Me, New VoiceBoxService.MainService.ChangeUserPwdCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ChangeUserPwdAsync(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal newPwd As String)
        ' Null userState overload.
        Me.ChangeUserPwdAsync(centersn, userName, pass, isTidLogin, newPwd, CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ChangeUserPwdAsync(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal newPwd As String, ByVal userState As Object)
        ' Delegates are built once per client and then reused.
        If (Me.onBeginChangeUserPwdDelegate Is Nothing) Then
            Me.onBeginChangeUserPwdDelegate = AddressOf Me.OnBeginChangeUserPwd
        End If
        If (Me.onEndChangeUserPwdDelegate Is Nothing) Then
            Me.onEndChangeUserPwdDelegate = AddressOf Me.OnEndChangeUserPwd
        End If
        If (Me.onChangeUserPwdCompletedDelegate Is Nothing) Then
            Me.onChangeUserPwdCompletedDelegate = AddressOf Me.OnChangeUserPwdCompleted
        End If
        ' Array order must match OnBeginChangeUserPwd; the outcome arrives through
        ' ChangeUserPwdCompleted.
        MyBase.InvokeAsync(Me.onBeginChangeUserPwdDelegate, New Object() {centersn, userName, pass, isTidLogin, newPwd}, Me.onEndChangeUserPwdDelegate, Me.onChangeUserPwdCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Request-level synchronous GetAlertLogByTid; it forwards to MyBase.Channel and hands back the
    ''' full response, so callers read the result from its Body themselves.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetAlertLogByTid(ByVal request As VoiceBoxService.MainService.GetAlertLogByTidRequest) As VoiceBoxService.MainService.GetAlertLogByTidResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetAlertLogByTid
        Return MyBase.Channel.GetAlertLogByTid(request)
    End Function
    
End Class

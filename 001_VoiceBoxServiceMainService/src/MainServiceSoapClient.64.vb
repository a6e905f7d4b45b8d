' Lets callers send device commands to a SOAP service using plain arguments instead of message
' objects, in three styles per operation: blocking, Begin/End, and event-based Async. Each
' flattened overload packs its arguments into a Request whose Body carries them. It then calls
' through the MainServiceSoap interface to a contract implementation that forwards to the
' ClientBase channel, and takes the string result out of the response Body. The Async methods hand
' an Object array to ClientBase.InvokeAsync, which calls an OnBegin helper to unpack it, an OnEnd
' helper to fetch the result and an OnCompleted helper to raise the matching Completed event. The
' only state kept per operation is three lazily created delegates, reused across calls.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Flattened async start: builds the wrapped request and begins the call without waiting. The
    ''' returned IAsyncResult must later be passed to EndCmdTimeInterval on this same client to
    ''' obtain the reply string, and the callback, if given, runs when the channel finishes.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdTimeInterval(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal powerOnInterval As Integer, ByVal powerOffInterval As Integer, ByVal heartInterval As Integer, ByVal driverNotLoginInterval As Integer, ByVal emergencyInterval As Integer, ByVal batchNum As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The request holds its arguments in a separate Body object, which has to be created
        ' before any field is set or the assignments below would throw NullReferenceException.
        Dim inValue As VoiceBoxService.MainService.CmdTimeIntervalRequest = New VoiceBoxService.MainService.CmdTimeIntervalRequest
        inValue.Body = New VoiceBoxService.MainService.CmdTimeIntervalRequestBody
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.powerOnInterval = powerOnInterval
        inValue.Body.powerOffInterval = powerOffInterval
        inValue.Body.heartInterval = heartInterval
        inValue.Body.driverNotLoginInterval = driverNotLoginInterval
        inValue.Body.emergencyInterval = emergencyInterval
        ' All nine values are copied exactly as given; nothing here checks ranges, so a zero or
        ' negative interval reaches the service unchanged.
        inValue.Body.batchNum = batchNum
        ' The cast makes the call resolve to the contract's request-taking BeginCmdTimeInterval
        ' rather than to this flattened overload.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdTimeInterval(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Contract implementation under a distinct name, so the public EndCmdTimeInterval can return a
    ''' plain string while this one returns the whole response message taken from the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndCmdTimeInterval(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdTimeIntervalResponse Implements MainServiceSoap.EndCmdTimeInterval
        Return MyBase.Channel.EndCmdTimeInterval(result)
    End Function
    
    ''' <summary>
    ''' Completes a call started by BeginCmdTimeInterval and keeps only the result string from the
    ''' response body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdTimeInterval(ByVal result As System.IAsyncResult) As String
        ' Casting to the interface is what reaches the response-returning implementation; written
        ' as Me.EndCmdTimeInterval(result) the call would resolve to this same method and recurse
        ' until the stack overflows.
        Dim retVal As VoiceBoxService.MainService.CmdTimeIntervalResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdTimeInterval(result)
        ' A reply whose Body is Nothing makes this line throw NullReferenceException instead of
        ' returning Nothing.
        Return retVal.Body.CmdTimeIntervalResult
    End Function
    
    ''' <summary>
    ''' Begin callback for InvokeAsync: receives the Object array built in CmdTimeIntervalAsync and
    ''' restores each typed argument by its position.
    ''' </summary>
    Private Function OnBeginCmdTimeInterval(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Positions are fixed by the array literal in CmdTimeIntervalAsync, from csn at index 0 to
        ' batchNum at index 8. Reordering one side without the other silently swaps values among
        ' the seven Integer slots.
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        ' The enum travels boxed in the array, so Option Strict requires this explicit CType to
        ' get back an EnumUserLoginMode.
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        Dim powerOnInterval As Integer = CType(inValues(3),Integer)
        Dim powerOffInterval As Integer = CType(inValues(4),Integer)
        Dim heartInterval As Integer = CType(inValues(5),Integer)
        Dim driverNotLoginInterval As Integer = CType(inValues(6),Integer)
        Dim emergencyInterval As Integer = CType(inValues(7),Integer)
        Dim batchNum As Integer = CType(inValues(8),Integer)
        ' Delegates to the public flattened Begin overload, so the event-based path builds its
        ' request exactly the way direct callers do.
        Return Me.BeginCmdTimeInterval(csn, tidList, cmdSrc, powerOnInterval, powerOffInterval, heartInterval, driverNotLoginInterval, emergencyInterval, batchNum, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End callback for InvokeAsync: fetches the result string and wraps it in a one-element array,
    ''' which ClientBase passes on as the Results of the completion arguments.
    ''' </summary>
    Private Function OnEndCmdTimeInterval(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdTimeInterval(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback that ClientBase invokes after the call ends. The state is the
    ''' InvokeAsyncCompletedEventArgs holding the results, any error, the cancel flag and the
    ''' caller's userState.
    ''' </summary>
    Private Sub OnCmdTimeIntervalCompleted(ByVal state As Object)
        ' CmdTimeIntervalCompletedEvent is the backing delegate Visual Basic creates for the
        ' event; testing it skips the cast and the allocation when nobody has subscribed.
        If (Not (Me.CmdTimeIntervalCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' An exception from the End step arrives here in e.Error instead of being thrown, so
            ' handlers have to check it before reading the result.
            RaiseEvent CmdTimeIntervalCompleted(Me, New CmdTimeIntervalCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shorthand that starts the event-based call with userState set to Nothing.
    ''' </summary>
    Public Overloads Sub CmdTimeIntervalAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal powerOnInterval As Integer, ByVal powerOffInterval As Integer, ByVal heartInterval As Integer, ByVal driverNotLoginInterval As Integer, ByVal emergencyInterval As Integer, ByVal batchNum As Integer)
        Me.CmdTimeIntervalAsync(csn, tidList, cmdSrc, powerOnInterval, powerOffInterval, heartInterval, driverNotLoginInterval, emergencyInterval, batchNum, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form: returns at once, and the outcome is delivered later only through the
    ''' CmdTimeIntervalCompleted event.
    ''' </summary>
    Public Overloads Sub CmdTimeIntervalAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal powerOnInterval As Integer, ByVal powerOffInterval As Integer, ByVal heartInterval As Integer, ByVal driverNotLoginInterval As Integer, ByVal emergencyInterval As Integer, ByVal batchNum As Integer, ByVal userState As Object)
        ' The three delegates are created on the first call and stored in fields, so later calls
        ' reuse them instead of allocating new ones.
        If (Me.onBeginCmdTimeIntervalDelegate Is Nothing) Then
            Me.onBeginCmdTimeIntervalDelegate = AddressOf Me.OnBeginCmdTimeInterval
        End If
        If (Me.onEndCmdTimeIntervalDelegate Is Nothing) Then
            Me.onEndCmdTimeIntervalDelegate = AddressOf Me.OnEndCmdTimeInterval
        End If
        If (Me.onCmdTimeIntervalCompletedDelegate Is Nothing) Then
            Me.onCmdTimeIntervalCompletedDelegate = AddressOf Me.OnCmdTimeIntervalCompleted
        End If
        ' The order of this array defines the indexes OnBeginCmdTimeInterval reads. For example,
        ' CmdTimeIntervalAsync(7, tids, mode, 60, 30, 10, 5, 2, 1) yields inValues(0)=7 as csn,
        ' inValues(5)=10 as heartInterval and inValues(8)=1 as batchNum.
        MyBase.InvokeAsync(Me.onBeginCmdTimeIntervalDelegate, New Object() {csn, tidList, cmdSrc, powerOnInterval, powerOffInterval, heartInterval, driverNotLoginInterval, emergencyInterval, batchNum}, Me.onEndCmdTimeIntervalDelegate, Me.onCmdTimeIntervalCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Contract implementation for the blocking send: forwards the wrapped request unchanged to the
    ''' channel and returns its response message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CmdSendMsg(ByVal request As VoiceBoxService.MainService.CmdSendMsgRequest) As VoiceBoxService.MainService.CmdSendMsgResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdSendMsg
        Return MyBase.Channel.CmdSendMsg(request)
    End Function
    
    ''' <summary>
    ''' Blocking send: returns only after the service answers, yielding CmdSendMsgResult from the
    ''' response body.
    ''' </summary>
    Public Function CmdSendMsg(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal msg As String, ByVal isPhoneNum As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.CmdSendMsgRequest = New VoiceBoxService.MainService.CmdSendMsgRequest
        inValue.Body = New VoiceBoxService.MainService.CmdSendMsgRequestBody
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.msg = msg
        ' msg and isPhoneNum travel in the same body and are sent exactly as passed, with no check
        ' on the text.
        inValue.Body.isPhoneNum = isPhoneNum
        ' The interface cast keeps the call on the contract member that takes the request object,
        ' which then goes to the channel.
        Dim retVal As VoiceBoxService.MainService.CmdSendMsgResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdSendMsg(inValue)
        Return retVal.Body.CmdSendMsgResult
    End Function
    
    ''' <summary>
    ''' Contract implementation that starts the send on the channel; the IAsyncResult it returns is
    ''' the one EndCmdSendMsg expects.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginCmdSendMsg(ByVal request As VoiceBoxService.MainService.CmdSendMsgRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdSendMsg
        Return MyBase.Channel.BeginCmdSendMsg(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flattened Begin for sending a message: packs the five values into a request and starts the
    ''' call through the contract.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdSendMsg(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal msg As String, ByVal isPhoneNum As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdSendMsgRequest = New VoiceBoxService.MainService.CmdSendMsgRequest
        inValue.Body = New VoiceBoxService.MainService.CmdSendMsgRequestBody
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.msg = msg
        inValue.Body.isPhoneNum = isPhoneNum
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdSendMsg(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The distinct name lets the public EndCmdSendMsg return only the string, while this member
    ''' returns the full response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndCmdSendMsg(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdSendMsgResponse Implements MainServiceSoap.EndCmdSendMsg
        Return MyBase.Channel.EndCmdSendMsg(result)
    End Function
    
    ''' <summary>
    ''' Must receive the IAsyncResult from BeginCmdSendMsg on this client; the cast inside is what
    ''' avoids calling itself.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdSendMsg(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.CmdSendMsgResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdSendMsg(result)
        Return retVal.Body.CmdSendMsgResult
    End Function
    
    ''' <summary>
    ''' Unpacks the five-element array from CmdSendMsgAsync, with msg at index 3 and isPhoneNum at
    ''' index 4.
    ''' </summary>
    Private Function OnBeginCmdSendMsg(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        Dim msg As String = CType(inValues(3),String)
        Dim isPhoneNum As Boolean = CType(inValues(4),Boolean)
        Return Me.BeginCmdSendMsg(csn, tidList, cmdSrc, msg, isPhoneNum, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the string so ClientBase can deliver it as the single entry of e.Results.
    ''' </summary>
    Private Function OnEndCmdSendMsg(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdSendMsg(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises CmdSendMsgCompleted from the posted results; with no handler attached nothing is
    ''' built or raised.
    ''' </summary>
    Private Sub OnCmdSendMsgCompleted(ByVal state As Object)
        If (Not (Me.CmdSendMsgCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdSendMsgCompleted(Me, New CmdSendMsgCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shorthand with no userState.
    ''' </summary>
    Public Overloads Sub CmdSendMsgAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal msg As String, ByVal isPhoneNum As Boolean)
        Me.CmdSendMsgAsync(csn, tidList, cmdSrc, msg, isPhoneNum, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns immediately; the string result or the error reaches callers only through
    ''' CmdSendMsgCompleted.
    ''' </summary>
    Public Overloads Sub CmdSendMsgAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal msg As String, ByVal isPhoneNum As Boolean, ByVal userState As Object)
        If (Me.onBeginCmdSendMsgDelegate Is Nothing) Then
            Me.onBeginCmdSendMsgDelegate = AddressOf Me.OnBeginCmdSendMsg
        End If
        If (Me.onEndCmdSendMsgDelegate Is Nothing) Then
            Me.onEndCmdSendMsgDelegate = AddressOf Me.OnEndCmdSendMsg
        End If
        If (Me.onCmdSendMsgCompletedDelegate Is Nothing) Then
            Me.onCmdSendMsgCompletedDelegate = AddressOf Me.OnCmdSendMsgCompleted
        End If
        ' For example, CmdSendMsgAsync(3, tids, mode, text, True) builds {3, tids, mode, text,
        ' True}, so OnBeginCmdSendMsg reads text from index 3 and True from index 4.
        MyBase.InvokeAsync(Me.onBeginCmdSendMsgDelegate, New Object() {csn, tidList, cmdSrc, msg, isPhoneNum}, Me.onEndCmdSendMsgDelegate, Me.onCmdSendMsgCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Contract implementation for the ID change, passing the request straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CmdModifyId(ByVal request As VoiceBoxService.MainService.CmdModifyIdRequest) As VoiceBoxService.MainService.CmdModifyIdResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdModifyId
        Return MyBase.Channel.CmdModifyId(request)
    End Function
    
    ''' <summary>
    ''' Blocking ID change: sends newID with csn, tidList and cmdSrc, and returns the service's
    ''' result string.
    ''' </summary>
    Public Function CmdModifyId(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal newID As String) As String
        Dim inValue As VoiceBoxService.MainService.CmdModifyIdRequest = New VoiceBoxService.MainService.CmdModifyIdRequest
        inValue.Body = New VoiceBoxService.MainService.CmdModifyIdRequestBody
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.newID = newID
        ' Goes through the interface so the request-taking CmdModifyId runs rather than this
        ' overload.
        Dim retVal As VoiceBoxService.MainService.CmdModifyIdResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdModifyId(inValue)
        Return retVal.Body.CmdModifyIdResult
    End Function
    
    ''' <summary>
    ''' Starts the ID change on the channel; pair the returned IAsyncResult with EndCmdModifyId.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginCmdModifyId(ByVal request As VoiceBoxService.MainService.CmdModifyIdRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdModifyId
        Return MyBase.Channel.BeginCmdModifyId(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flattened Begin: builds the same four-field body as the blocking form, then starts the call
    ''' instead of waiting.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdModifyId(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal newID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdModifyIdRequest = New VoiceBoxService.MainService.CmdModifyIdRequest
        inValue.Body = New VoiceBoxService.MainService.CmdModifyIdRequestBody
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.newID = newID
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdModifyId(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the full response so that the public EndCmdModifyId can strip it down to the result
    ''' string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndCmdModifyId(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdModifyIdResponse Implements MainServiceSoap.EndCmdModifyId
        Return MyBase.Channel.EndCmdModifyId(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdModifyId(ByVal result As System.IAsyncResult) As String
        ' The cast avoids recursion into this method, which has the same name and parameter list.
        Dim retVal As VoiceBoxService.MainService.CmdModifyIdResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdModifyId(result)
        Return retVal.Body.CmdModifyIdResult
    End Function
    
    ''' <summary>
    ''' Reads the four-element array from CmdModifyIdAsync; newID sits at index 3.
    ''' </summary>
    Private Function OnBeginCmdModifyId(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        Dim newID As String = CType(inValues(3),String)
        Return Me.BeginCmdModifyId(csn, tidList, cmdSrc, newID, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' One-element array carrying the result string into the completion arguments.
    ''' </summary>
    Private Function OnEndCmdModifyId(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdModifyId(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Converts the ClientBase completion state into CmdModifyIdCompletedEventArgs, but only when a
    ''' handler is attached.
    ''' </summary>
    Private Sub OnCmdModifyIdCompleted(ByVal state As Object)
        If (Not (Me.CmdModifyIdCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdModifyIdCompleted(Me, New CmdModifyIdCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shorthand with no userState.
    ''' </summary>
    Public Overloads Sub CmdModifyIdAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal newID As String)
        Me.CmdModifyIdAsync(csn, tidList, cmdSrc, newID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based ID change; the delegates are built once and reused by later calls.
    ''' </summary>
    Public Overloads Sub CmdModifyIdAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal newID As String, ByVal userState As Object)
        If (Me.onBeginCmdModifyIdDelegate Is Nothing) Then
            Me.onBeginCmdModifyIdDelegate = AddressOf Me.OnBeginCmdModifyId
        End If
        If (Me.onEndCmdModifyIdDelegate Is Nothing) Then
            Me.onEndCmdModifyIdDelegate = AddressOf Me.OnEndCmdModifyId
        End If
        If (Me.onCmdModifyIdCompletedDelegate Is Nothing) Then
            Me.onCmdModifyIdCompletedDelegate = AddressOf Me.OnCmdModifyIdCompleted
        End If
        ' {csn, tidList, cmdSrc, newID} must stay in step with the indexes read in
        ' OnBeginCmdModifyId.
        MyBase.InvokeAsync(Me.onBeginCmdModifyIdDelegate, New Object() {csn, tidList, cmdSrc, newID}, Me.onEndCmdModifyIdDelegate, Me.onCmdModifyIdCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Contract implementation for the address change, passing the request straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CmdModifyIp(ByVal request As VoiceBoxService.MainService.CmdModifyIpRequest) As VoiceBoxService.MainService.CmdModifyIpResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdModifyIp
        Return MyBase.Channel.CmdModifyIp(request)
    End Function
    
    ''' <summary>
    ''' Blocking address change: newIp and newPort travel together in one body. No format or range
    ''' check happens here, so a port of 0 or above 65535 is sent as given.
    ''' </summary>
    Public Function CmdModifyIp(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal newIp As String, ByVal newPort As Integer) As String
        Dim inValue As VoiceBoxService.MainService.CmdModifyIpRequest = New VoiceBoxService.MainService.CmdModifyIpRequest
        inValue.Body = New VoiceBoxService.MainService.CmdModifyIpRequestBody
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.newIp = newIp
        inValue.Body.newPort = newPort
        ' The interface cast selects the request-taking CmdModifyIp, whose reply body carries the
        ' result string.
        Dim retVal As VoiceBoxService.MainService.CmdModifyIpResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdModifyIp(inValue)
        Return retVal.Body.CmdModifyIpResult
    End Function
    
    ''' <summary>
    ''' Starts the address change on the channel; pair the returned IAsyncResult with
    ''' EndCmdModifyIp.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginCmdModifyIp(ByVal request As VoiceBoxService.MainService.CmdModifyIpRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdModifyIp
        Return MyBase.Channel.BeginCmdModifyIp(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flattened Begin for the address change, building the same five-field body as the blocking
    ''' form.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdModifyIp(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal newIp As String, ByVal newPort As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdModifyIpRequest = New VoiceBoxService.MainService.CmdModifyIpRequest
        inValue.Body = New VoiceBoxService.MainService.CmdModifyIpRequestBody
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.newIp = newIp
        inValue.Body.newPort = newPort
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdModifyIp(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the full response so that the public EndCmdModifyIp can reduce it to a string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndCmdModifyIp(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdModifyIpResponse Implements MainServiceSoap.EndCmdModifyIp
        Return MyBase.Channel.EndCmdModifyIp(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdModifyIp(ByVal result As System.IAsyncResult) As String
        ' Casting to the interface avoids the self-call that the unqualified name would resolve
        ' to.
        Dim retVal As VoiceBoxService.MainService.CmdModifyIpResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdModifyIp(result)
        Return retVal.Body.CmdModifyIpResult
    End Function
    
    ''' <summary>
    ''' Reads the five-element array from CmdModifyIpAsync: newIp at index 3 and newPort at index 4.
    ''' </summary>
    Private Function OnBeginCmdModifyIp(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        Dim newIp As String = CType(inValues(3),String)
        ' newPort is boxed as an Integer by CmdModifyIpAsync and unboxed back here.
        Dim newPort As Integer = CType(inValues(4),Integer)
        Return Me.BeginCmdModifyIp(csn, tidList, cmdSrc, newIp, newPort, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the result string for delivery through e.Results.
    ''' </summary>
    Private Function OnEndCmdModifyIp(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdModifyIp(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises CmdModifyIpCompleted with the results, error, cancel flag and userState from
    ''' ClientBase.
    ''' </summary>
    Private Sub OnCmdModifyIpCompleted(ByVal state As Object)
        If (Not (Me.CmdModifyIpCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdModifyIpCompleted(Me, New CmdModifyIpCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shorthand with no userState.
    ''' </summary>
    Public Overloads Sub CmdModifyIpAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal newIp As String, ByVal newPort As Integer)
        Me.CmdModifyIpAsync(csn, tidList, cmdSrc, newIp, newPort, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based address change; the outcome arrives only through CmdModifyIpCompleted.
    ''' </summary>
    Public Overloads Sub CmdModifyIpAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal newIp As String, ByVal newPort As Integer, ByVal userState As Object)
        If (Me.onBeginCmdModifyIpDelegate Is Nothing) Then
            Me.onBeginCmdModifyIpDelegate = AddressOf Me.OnBeginCmdModifyIp
        End If
        If (Me.onEndCmdModifyIpDelegate Is Nothing) Then
            Me.onEndCmdModifyIpDelegate = AddressOf Me.OnEndCmdModifyIp
        End If
        If (Me.onCmdModifyIpCompletedDelegate Is Nothing) Then
            Me.onCmdModifyIpCompletedDelegate = AddressOf Me.OnCmdModifyIpCompleted
        End If
        ' For example, CmdModifyIpAsync(4, tids, mode, ip, 9000) packs {4, tids, mode, ip, 9000},
        ' and OnBeginCmdModifyIp reads 9000 from index 4 as newPort.
        MyBase.InvokeAsync(Me.onBeginCmdModifyIpDelegate, New Object() {csn, tidList, cmdSrc, newIp, newPort}, Me.onEndCmdModifyIpDelegate, Me.onCmdModifyIpCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Contract implementation for the parameter query, passing the request straight to the
    ''' channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CmdVoiceQueryPara(ByVal request As VoiceBoxService.MainService.CmdVoiceQueryParaRequest) As VoiceBoxService.MainService.CmdVoiceQueryParaResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdVoiceQueryPara
        Return MyBase.Channel.CmdVoiceQueryPara(request)
    End Function
    
    ''' <summary>
    ''' Blocking query with only the three common fields; the returned string is whatever the
    ''' service places in CmdVoiceQueryParaResult.
    ''' </summary>
    Public Function CmdVoiceQueryPara(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode) As String
        Dim inValue As VoiceBoxService.MainService.CmdVoiceQueryParaRequest = New VoiceBoxService.MainService.CmdVoiceQueryParaRequest
        inValue.Body = New VoiceBoxService.MainService.CmdVoiceQueryParaRequestBody
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        ' The interface cast reaches the request-taking member instead of this overload.
        Dim retVal As VoiceBoxService.MainService.CmdVoiceQueryParaResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdVoiceQueryPara(inValue)
        Return retVal.Body.CmdVoiceQueryParaResult
    End Function
    
    ''' <summary>
    ''' Starts the query on the channel; pair the returned IAsyncResult with EndCmdVoiceQueryPara.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginCmdVoiceQueryPara(ByVal request As VoiceBoxService.MainService.CmdVoiceQueryParaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdVoiceQueryPara
        Return MyBase.Channel.BeginCmdVoiceQueryPara(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flattened Begin for the query: builds the three-field body and starts the call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdVoiceQueryPara(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdVoiceQueryParaRequest = New VoiceBoxService.MainService.CmdVoiceQueryParaRequest
        inValue.Body = New VoiceBoxService.MainService.CmdVoiceQueryParaRequestBody
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdVoiceQueryPara(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the full response so that the public EndCmdVoiceQueryPara can reduce it to a string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndCmdVoiceQueryPara(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdVoiceQueryParaResponse Implements MainServiceSoap.EndCmdVoiceQueryPara
        Return MyBase.Channel.EndCmdVoiceQueryPara(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdVoiceQueryPara(ByVal result As System.IAsyncResult) As String
        ' Without this cast the call would resolve back to the same public method and recurse.
        Dim retVal As VoiceBoxService.MainService.CmdVoiceQueryParaResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdVoiceQueryPara(result)
        Return retVal.Body.CmdVoiceQueryParaResult
    End Function
    
    ''' <summary>
    ''' Reads the three-element array from CmdVoiceQueryParaAsync, so only indexes 0 to 2 exist.
    ''' </summary>
    Private Function OnBeginCmdVoiceQueryPara(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        Return Me.BeginCmdVoiceQueryPara(csn, tidList, cmdSrc, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the query result for delivery through e.Results.
    ''' </summary>
    Private Function OnEndCmdVoiceQueryPara(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdVoiceQueryPara(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises CmdVoiceQueryParaCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnCmdVoiceQueryParaCompleted(ByVal state As Object)
        If (Not (Me.CmdVoiceQueryParaCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdVoiceQueryParaCompleted(Me, New CmdVoiceQueryParaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shorthand with no userState.
    ''' </summary>
    Public Overloads Sub CmdVoiceQueryParaAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode)
        Me.CmdVoiceQueryParaAsync(csn, tidList, cmdSrc, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based query; the delegates are created on the first call and reused afterwards.
    ''' </summary>
    Public Overloads Sub CmdVoiceQueryParaAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal userState As Object)
        If (Me.onBeginCmdVoiceQueryParaDelegate Is Nothing) Then
            Me.onBeginCmdVoiceQueryParaDelegate = AddressOf Me.OnBeginCmdVoiceQueryPara
        End If
        If (Me.onEndCmdVoiceQueryParaDelegate Is Nothing) Then
            Me.onEndCmdVoiceQueryParaDelegate = AddressOf Me.OnEndCmdVoiceQueryPara
        End If
        If (Me.onCmdVoiceQueryParaCompletedDelegate Is Nothing) Then
            Me.onCmdVoiceQueryParaCompletedDelegate = AddressOf Me.OnCmdVoiceQueryParaCompleted
        End If
        ' The array {csn, tidList, cmdSrc} matches the three reads in OnBeginCmdVoiceQueryPara.
        MyBase.InvokeAsync(Me.onBeginCmdVoiceQueryParaDelegate, New Object() {csn, tidList, cmdSrc}, Me.onEndCmdVoiceQueryParaDelegate, Me.onCmdVoiceQueryParaCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Contract implementation for changing the server, forwarding the wrapped request unchanged to
    ''' the channel and returning its response message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CmdVoiceModifyServer(ByVal request As VoiceBoxService.MainService.CmdVoiceModifyServerRequest) As VoiceBoxService.MainService.CmdVoiceModifyServerResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdVoiceModifyServer
        Return MyBase.Channel.CmdVoiceModifyServer(request)
    End Function
    
End Class

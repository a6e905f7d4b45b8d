' A WCF SOAP client proxy that lets callers invoke five remote voice commands in three styles:
' blocking calls, Begin/End asynchronous pairs, and event-based calls. Each flat-parameter method
' copies its arguments into a new request message and Body, then sends it through this class's own
' MainServiceSoap implementation, which forwards it to the ClientBase channel. Each operation
' returns only the string result read from the response Body. The event-based path sends its
' arguments through ClientBase.InvokeAsync as an object array. It then goes through private
' OnBegin, OnEnd and completion callbacks, which are created once and cached in per-operation
' delegate fields. The Begin and End calls must be paired on the same IAsyncResult, and the array
' order used by InvokeAsync must match the indices read back in each OnBegin method.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Blocking call: it wraps the five arguments in a CmdVoiceModifyServerRequest and waits for
    ''' the reply. It returns the string result and throws any channel or fault exception straight
    ''' to the caller.
    ''' </summary>
    Public Function CmdVoiceModifyServer(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal ip As String, ByVal port As Integer) As String
        Dim inValue As VoiceBoxService.MainService.CmdVoiceModifyServerRequest = New VoiceBoxService.MainService.CmdVoiceModifyServerRequest()
        ' The Body must be created before any field is set, because the request's fields live on
        ' the Body rather than on the request itself.
        inValue.Body = New VoiceBoxService.MainService.CmdVoiceModifyServerRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.ip = ip
        inValue.Body.port = port
        ' Casting Me to the contract interface routes the call through this class's interface
        ' implementation of the message-form operation, which in turn calls the channel. It does
        ' not pick one of the flat public overloads by name.
        Dim retVal As VoiceBoxService.MainService.CmdVoiceModifyServerResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdVoiceModifyServer(inValue)
        ' Only the result string is passed back. Any other part of the response message is dropped
        ' here.
        Return retVal.Body.CmdVoiceModifyServerResult
    End Function
    
    ''' <summary>
    ''' Message-form Begin half of the interface contract. It hands the prebuilt request straight to
    ''' the channel and returns the IAsyncResult, which must later be given to the matching End
    ''' method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdVoiceModifyServer(ByVal request As VoiceBoxService.MainService.CmdVoiceModifyServerRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdVoiceModifyServer
        Return MyBase.Channel.BeginCmdVoiceModifyServer(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat-parameter Begin: it builds the same request as the blocking CmdVoiceModifyServer but
    ''' returns at once. The callback and asyncState go through to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdVoiceModifyServer(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal ip As String, ByVal port As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdVoiceModifyServerRequest = New VoiceBoxService.MainService.CmdVoiceModifyServerRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdVoiceModifyServerRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.ip = ip
        inValue.Body.port = port
        ' Goes through the interface so that the message-form Begin above, and so the channel,
        ' does the actual send.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdVoiceModifyServer(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The interface's EndCmdVoiceModifyServer is implemented under this longer public name, so the
    ''' name EndCmdVoiceModifyServer stays free for the string-returning overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndCmdVoiceModifyServer(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdVoiceModifyServerResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdVoiceModifyServer
        Return MyBase.Channel.EndCmdVoiceModifyServer(result)
    End Function
    
    ''' <summary>
    ''' Completes a call started by either BeginCmdVoiceModifyServer overload and unwraps the string
    ''' result. Calling it blocks until the reply arrives.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdVoiceModifyServer(ByVal result As System.IAsyncResult) As String
        ' The cast is required here: EndCmdVoiceModifyServer by name on Me would resolve to this
        ' same method. The interface member reaches the renamed implementation instead.
        Dim retVal As VoiceBoxService.MainService.CmdVoiceModifyServerResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdVoiceModifyServer(result)
        Return retVal.Body.CmdVoiceModifyServerResult
    End Function
    
    ''' <summary>
    ''' Begin callback for InvokeAsync. It rebuilds typed arguments from the object array by
    ''' position: index 0 csn, 1 tidList, 2 cmdSrc, 3 ip, 4 port. A mismatch with the array built in
    ''' CmdVoiceModifyServerAsync either fails the cast or silently swaps values.
    ''' </summary>
    Private Function OnBeginCmdVoiceModifyServer(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        Dim ip As String = CType(inValues(3),String)
        Dim port As Integer = CType(inValues(4),Integer)
        ' Reuses the public flat Begin overload, so the request is built in one place for both
        ' asynchronous styles.
        Return Me.BeginCmdVoiceModifyServer(csn, tidList, cmdSrc, ip, port, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End callback for InvokeAsync. The single string result is boxed into a one-element array,
    ''' which ClientBase hands on as the Results of the completion arguments.
    ''' </summary>
    Private Function OnEndCmdVoiceModifyServer(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdVoiceModifyServer(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback that InvokeAsync runs once the End callback has finished or failed. It
    ''' turns the ClientBase completion state into the operation-specific event arguments.
    ''' </summary>
    Private Sub OnCmdVoiceModifyServerCompleted(ByVal state As Object)
        ' CmdVoiceModifyServerCompletedEvent is the hidden backing field Visual Basic creates for
        ' the event. When no handler is attached, no arguments object is built and nothing is
        ' raised.
        If (Not (Me.CmdVoiceModifyServerCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Error, Cancelled and UserState are copied through unchanged. A failed call therefore
            ' reaches subscribers through the event arguments rather than as a thrown exception.
            RaiseEvent CmdVoiceModifyServerCompleted(Me, New VoiceBoxService.MainService.CmdVoiceModifyServerCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Convenience overload: it passes Nothing as userState, so completions of overlapping calls
    ''' cannot be told apart by their state.
    ''' </summary>
    Public Overloads Sub CmdVoiceModifyServerAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal ip As String, ByVal port As Integer)
        Me.CmdVoiceModifyServerAsync(csn, tidList, cmdSrc, ip, port, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based entry point. It returns right away, and the result arrives later through the
    ''' CmdVoiceModifyServerCompleted event.
    ''' </summary>
    Public Overloads Sub CmdVoiceModifyServerAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal ip As String, ByVal port As Integer, ByVal userState As Object)
        ' The three delegates are created on first use and then reused for every later call on
        ' this client instance. This avoids a new delegate allocation per call.
        If (Me.onBeginCmdVoiceModifyServerDelegate Is Nothing) Then
            Me.onBeginCmdVoiceModifyServerDelegate = AddressOf Me.OnBeginCmdVoiceModifyServer
        End If
        If (Me.onEndCmdVoiceModifyServerDelegate Is Nothing) Then
            Me.onEndCmdVoiceModifyServerDelegate = AddressOf Me.OnEndCmdVoiceModifyServer
        End If
        If (Me.onCmdVoiceModifyServerCompletedDelegate Is Nothing) Then
            Me.onCmdVoiceModifyServerCompletedDelegate = AddressOf Me.OnCmdVoiceModifyServerCompleted
        End If
        ' The array order must stay in step with the indices in OnBeginCmdVoiceModifyServer. For
        ' example, csn 5 and port 8080 swapped here would both still cast to Integer, so the
        ' server would receive csn 8080 and port 5 with no error.
        MyBase.InvokeAsync(Me.onBeginCmdVoiceModifyServerDelegate, New Object() {csn, tidList, cmdSrc, ip, port}, Me.onEndCmdVoiceModifyServerDelegate, Me.onCmdVoiceModifyServerCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-form operation of the contract, hidden from default IntelliSense listings by the
    ''' EditorBrowsable attribute. It sends the request unchanged over the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CmdVoiceModifyListenChannel(ByVal request As VoiceBoxService.MainService.CmdVoiceModifyListenChannelRequest) As VoiceBoxService.MainService.CmdVoiceModifyListenChannelResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdVoiceModifyListenChannel
        Return MyBase.Channel.CmdVoiceModifyListenChannel(request)
    End Function
    
    ''' <summary>
    ''' Blocking listen-channel call. It fills csn, tidList, cmdSrc and listenChannel into a new
    ''' request Body and returns the result string.
    ''' </summary>
    Public Function CmdVoiceModifyListenChannel(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal listenChannel As Integer) As String
        Dim inValue As VoiceBoxService.MainService.CmdVoiceModifyListenChannelRequest = New VoiceBoxService.MainService.CmdVoiceModifyListenChannelRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdVoiceModifyListenChannelRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.listenChannel = listenChannel
        ' Since this method's own signature differs, overload resolution would also find the
        ' message-form method. The cast makes the interface route explicit.
        Dim retVal As VoiceBoxService.MainService.CmdVoiceModifyListenChannelResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdVoiceModifyListenChannel(inValue)
        Return retVal.Body.CmdVoiceModifyListenChannelResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdVoiceModifyListenChannel(ByVal request As VoiceBoxService.MainService.CmdVoiceModifyListenChannelRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdVoiceModifyListenChannel
        Return MyBase.Channel.BeginCmdVoiceModifyListenChannel(request, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdVoiceModifyListenChannel(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal listenChannel As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdVoiceModifyListenChannelRequest = New VoiceBoxService.MainService.CmdVoiceModifyListenChannelRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdVoiceModifyListenChannelRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.listenChannel = listenChannel
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdVoiceModifyListenChannel(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndCmdVoiceModifyListenChannel(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdVoiceModifyListenChannelResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdVoiceModifyListenChannel
        Return MyBase.Channel.EndCmdVoiceModifyListenChannel(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdVoiceModifyListenChannel(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.CmdVoiceModifyListenChannelResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdVoiceModifyListenChannel(result)
        Return retVal.Body.CmdVoiceModifyListenChannelResult
    End Function
    
    ''' <summary>
    ''' Unpacks four elements in the order csn, tidList, cmdSrc, listenChannel. These positions
    ''' match the array literal in the userState overload of CmdVoiceModifyListenChannelAsync.
    ''' </summary>
    Private Function OnBeginCmdVoiceModifyListenChannel(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        Dim listenChannel As Integer = CType(inValues(3),Integer)
        Return Me.BeginCmdVoiceModifyListenChannel(csn, tidList, cmdSrc, listenChannel, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the listen-channel result string as element 0 of the Results array.
    ''' </summary>
    Private Function OnEndCmdVoiceModifyListenChannel(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdVoiceModifyListenChannel(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises CmdVoiceModifyListenChannelCompleted only when a handler is attached, passing any
    ''' error or cancellation through rather than throwing.
    ''' </summary>
    Private Sub OnCmdVoiceModifyListenChannelCompleted(ByVal state As Object)
        If (Not (Me.CmdVoiceModifyListenChannelCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdVoiceModifyListenChannelCompleted(Me, New VoiceBoxService.MainService.CmdVoiceModifyListenChannelCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without userState. It forwards Nothing, so handlers see a Nothing UserState.
    ''' </summary>
    Public Overloads Sub CmdVoiceModifyListenChannelAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal listenChannel As Integer)
        Me.CmdVoiceModifyListenChannelAsync(csn, tidList, cmdSrc, listenChannel, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the listen-channel command through ClientBase.InvokeAsync, reusing the cached
    ''' callback delegates after the first call.
    ''' </summary>
    Public Overloads Sub CmdVoiceModifyListenChannelAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal listenChannel As Integer, ByVal userState As Object)
        If (Me.onBeginCmdVoiceModifyListenChannelDelegate Is Nothing) Then
            Me.onBeginCmdVoiceModifyListenChannelDelegate = AddressOf Me.OnBeginCmdVoiceModifyListenChannel
        End If
        If (Me.onEndCmdVoiceModifyListenChannelDelegate Is Nothing) Then
            Me.onEndCmdVoiceModifyListenChannelDelegate = AddressOf Me.OnEndCmdVoiceModifyListenChannel
        End If
        If (Me.onCmdVoiceModifyListenChannelCompletedDelegate Is Nothing) Then
            Me.onCmdVoiceModifyListenChannelCompletedDelegate = AddressOf Me.OnCmdVoiceModifyListenChannelCompleted
        End If
        ' The four arguments are boxed into an object array here and unboxed by position in
        ' OnBeginCmdVoiceModifyListenChannel.
        MyBase.InvokeAsync(Me.onBeginCmdVoiceModifyListenChannelDelegate, New Object() {csn, tidList, cmdSrc, listenChannel}, Me.onEndCmdVoiceModifyListenChannelDelegate, Me.onCmdVoiceModifyListenChannelCompletedDelegate, userState)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CmdVoiceModifyLockStatus(ByVal request As VoiceBoxService.MainService.CmdVoiceModifyLockStatusRequest) As VoiceBoxService.MainService.CmdVoiceModifyLockStatusResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdVoiceModifyLockStatus
        Return MyBase.Channel.CmdVoiceModifyLockStatus(request)
    End Function
    
    ''' <summary>
    ''' Blocking lock-status call. isLockIt is sent as a Boolean field of the Body, and the string
    ''' result is returned.
    ''' </summary>
    Public Function CmdVoiceModifyLockStatus(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal isLockIt As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.CmdVoiceModifyLockStatusRequest = New VoiceBoxService.MainService.CmdVoiceModifyLockStatusRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdVoiceModifyLockStatusRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.isLockIt = isLockIt
        ' Dispatches through the contract interface to the message-form implementation above.
        Dim retVal As VoiceBoxService.MainService.CmdVoiceModifyLockStatusResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdVoiceModifyLockStatus(inValue)
        Return retVal.Body.CmdVoiceModifyLockStatusResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdVoiceModifyLockStatus(ByVal request As VoiceBoxService.MainService.CmdVoiceModifyLockStatusRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdVoiceModifyLockStatus
        Return MyBase.Channel.BeginCmdVoiceModifyLockStatus(request, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdVoiceModifyLockStatus(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal isLockIt As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdVoiceModifyLockStatusRequest = New VoiceBoxService.MainService.CmdVoiceModifyLockStatusRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdVoiceModifyLockStatusRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.isLockIt = isLockIt
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdVoiceModifyLockStatus(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndCmdVoiceModifyLockStatus(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdVoiceModifyLockStatusResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdVoiceModifyLockStatus
        Return MyBase.Channel.EndCmdVoiceModifyLockStatus(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdVoiceModifyLockStatus(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.CmdVoiceModifyLockStatusResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdVoiceModifyLockStatus(result)
        Return retVal.Body.CmdVoiceModifyLockStatusResult
    End Function
    
    ''' <summary>
    ''' Positions 0 to 3 hold csn, tidList, cmdSrc and isLockIt.
    ''' </summary>
    Private Function OnBeginCmdVoiceModifyLockStatus(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        ' The Boolean was boxed when placed in the object array. CType unboxes it here, and a
        ' non-Boolean at this index would fail the conversion.
        Dim isLockIt As Boolean = CType(inValues(3),Boolean)
        Return Me.BeginCmdVoiceModifyLockStatus(csn, tidList, cmdSrc, isLockIt, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Single-element Results array for the lock-status completion.
    ''' </summary>
    Private Function OnEndCmdVoiceModifyLockStatus(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdVoiceModifyLockStatus(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Converts the InvokeAsync completion state into CmdVoiceModifyLockStatusCompletedEventArgs
    ''' and raises the event when it has subscribers.
    ''' </summary>
    Private Sub OnCmdVoiceModifyLockStatusCompleted(ByVal state As Object)
        If (Not (Me.CmdVoiceModifyLockStatusCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdVoiceModifyLockStatusCompleted(Me, New VoiceBoxService.MainService.CmdVoiceModifyLockStatusCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub CmdVoiceModifyLockStatusAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal isLockIt As Boolean)
        Me.CmdVoiceModifyLockStatusAsync(csn, tidList, cmdSrc, isLockIt, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based lock-status call. Its three delegates are cached on first use, like those of the
    ''' other operations.
    ''' </summary>
    Public Overloads Sub CmdVoiceModifyLockStatusAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal isLockIt As Boolean, ByVal userState As Object)
        If (Me.onBeginCmdVoiceModifyLockStatusDelegate Is Nothing) Then
            Me.onBeginCmdVoiceModifyLockStatusDelegate = AddressOf Me.OnBeginCmdVoiceModifyLockStatus
        End If
        If (Me.onEndCmdVoiceModifyLockStatusDelegate Is Nothing) Then
            Me.onEndCmdVoiceModifyLockStatusDelegate = AddressOf Me.OnEndCmdVoiceModifyLockStatus
        End If
        If (Me.onCmdVoiceModifyLockStatusCompletedDelegate Is Nothing) Then
            Me.onCmdVoiceModifyLockStatusCompletedDelegate = AddressOf Me.OnCmdVoiceModifyLockStatusCompleted
        End If
        ' The array order csn, tidList, cmdSrc, isLockIt must match the indices read in
        ' OnBeginCmdVoiceModifyLockStatus.
        MyBase.InvokeAsync(Me.onBeginCmdVoiceModifyLockStatusDelegate, New Object() {csn, tidList, cmdSrc, isLockIt}, Me.onEndCmdVoiceModifyLockStatusDelegate, Me.onCmdVoiceModifyLockStatusCompletedDelegate, userState)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CmdVoiceMoidfySpkChannel(ByVal request As VoiceBoxService.MainService.CmdVoiceMoidfySpkChannelRequest) As VoiceBoxService.MainService.CmdVoiceMoidfySpkChannelResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdVoiceMoidfySpkChannel
        Return MyBase.Channel.CmdVoiceMoidfySpkChannel(request)
    End Function
    
    ''' <summary>
    ''' Blocking speaker-channel call. spkChn goes into the Body alongside the shared csn, tidList
    ''' and cmdSrc fields.
    ''' </summary>
    Public Function CmdVoiceMoidfySpkChannel(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal spkChn As Integer) As String
        Dim inValue As VoiceBoxService.MainService.CmdVoiceMoidfySpkChannelRequest = New VoiceBoxService.MainService.CmdVoiceMoidfySpkChannelRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdVoiceMoidfySpkChannelRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.spkChn = spkChn
        ' Uses the interface so the message-form overload, and so the channel, performs the send.
        Dim retVal As VoiceBoxService.MainService.CmdVoiceMoidfySpkChannelResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdVoiceMoidfySpkChannel(inValue)
        Return retVal.Body.CmdVoiceMoidfySpkChannelResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdVoiceMoidfySpkChannel(ByVal request As VoiceBoxService.MainService.CmdVoiceMoidfySpkChannelRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdVoiceMoidfySpkChannel
        Return MyBase.Channel.BeginCmdVoiceMoidfySpkChannel(request, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdVoiceMoidfySpkChannel(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal spkChn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdVoiceMoidfySpkChannelRequest = New VoiceBoxService.MainService.CmdVoiceMoidfySpkChannelRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdVoiceMoidfySpkChannelRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.spkChn = spkChn
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdVoiceMoidfySpkChannel(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndCmdVoiceMoidfySpkChannel(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdVoiceMoidfySpkChannelResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdVoiceMoidfySpkChannel
        Return MyBase.Channel.EndCmdVoiceMoidfySpkChannel(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdVoiceMoidfySpkChannel(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.CmdVoiceMoidfySpkChannelResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdVoiceMoidfySpkChannel(result)
        Return retVal.Body.CmdVoiceMoidfySpkChannelResult
    End Function
    
    ''' <summary>
    ''' Reads csn, tidList, cmdSrc and spkChn from indices 0 to 3 of the array built by
    ''' CmdVoiceMoidfySpkChannelAsync.
    ''' </summary>
    Private Function OnBeginCmdVoiceMoidfySpkChannel(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        Dim spkChn As Integer = CType(inValues(3),Integer)
        Return Me.BeginCmdVoiceMoidfySpkChannel(csn, tidList, cmdSrc, spkChn, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Boxes the speaker-channel result for the Results array.
    ''' </summary>
    Private Function OnEndCmdVoiceMoidfySpkChannel(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdVoiceMoidfySpkChannel(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises CmdVoiceMoidfySpkChannelCompleted with the result array, error, cancellation flag and
    ''' user state, but only when handlers exist.
    ''' </summary>
    Private Sub OnCmdVoiceMoidfySpkChannelCompleted(ByVal state As Object)
        If (Not (Me.CmdVoiceMoidfySpkChannelCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdVoiceMoidfySpkChannelCompleted(Me, New VoiceBoxService.MainService.CmdVoiceMoidfySpkChannelCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload that passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub CmdVoiceMoidfySpkChannelAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal spkChn As Integer)
        Me.CmdVoiceMoidfySpkChannelAsync(csn, tidList, cmdSrc, spkChn, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based speaker-channel call through InvokeAsync, reusing its cached delegates after the
    ''' first call.
    ''' </summary>
    Public Overloads Sub CmdVoiceMoidfySpkChannelAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal spkChn As Integer, ByVal userState As Object)
        If (Me.onBeginCmdVoiceMoidfySpkChannelDelegate Is Nothing) Then
            Me.onBeginCmdVoiceMoidfySpkChannelDelegate = AddressOf Me.OnBeginCmdVoiceMoidfySpkChannel
        End If
        If (Me.onEndCmdVoiceMoidfySpkChannelDelegate Is Nothing) Then
            Me.onEndCmdVoiceMoidfySpkChannelDelegate = AddressOf Me.OnEndCmdVoiceMoidfySpkChannel
        End If
        If (Me.onCmdVoiceMoidfySpkChannelCompletedDelegate Is Nothing) Then
            Me.onCmdVoiceMoidfySpkChannelCompletedDelegate = AddressOf Me.OnCmdVoiceMoidfySpkChannelCompleted
        End If
        ' Argument order here defines the indices unpacked by OnBeginCmdVoiceMoidfySpkChannel.
        MyBase.InvokeAsync(Me.onBeginCmdVoiceMoidfySpkChannelDelegate, New Object() {csn, tidList, cmdSrc, spkChn}, Me.onEndCmdVoiceMoidfySpkChannelDelegate, Me.onCmdVoiceMoidfySpkChannelCompletedDelegate, userState)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CmdVoiceAdv(ByVal request As VoiceBoxService.MainService.CmdVoiceAdvRequest) As VoiceBoxService.MainService.CmdVoiceAdvResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdVoiceAdv
        Return MyBase.Channel.CmdVoiceAdv(request)
    End Function
    
    ''' <summary>
    ''' Blocking call carrying three extra fields, advType, advContent and advProperty, besides the
    ''' shared csn, tidList and cmdSrc. It returns the result string.
    ''' </summary>
    Public Function CmdVoiceAdv(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal advType As Integer, ByVal advContent As String, ByVal advProperty As String) As String
        Dim inValue As VoiceBoxService.MainService.CmdVoiceAdvRequest = New VoiceBoxService.MainService.CmdVoiceAdvRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdVoiceAdvRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.advType = advType
        inValue.Body.advContent = advContent
        inValue.Body.advProperty = advProperty
        ' Goes through the interface implementation above instead of calling the channel directly.
        Dim retVal As VoiceBoxService.MainService.CmdVoiceAdvResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdVoiceAdv(inValue)
        Return retVal.Body.CmdVoiceAdvResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdVoiceAdv(ByVal request As VoiceBoxService.MainService.CmdVoiceAdvRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdVoiceAdv
        Return MyBase.Channel.BeginCmdVoiceAdv(request, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdVoiceAdv(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal advType As Integer, ByVal advContent As String, ByVal advProperty As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdVoiceAdvRequest = New VoiceBoxService.MainService.CmdVoiceAdvRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdVoiceAdvRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.advType = advType
        inValue.Body.advContent = advContent
        inValue.Body.advProperty = advProperty
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdVoiceAdv(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndCmdVoiceAdv(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdVoiceAdvResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdVoiceAdv
        Return MyBase.Channel.EndCmdVoiceAdv(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdVoiceAdv(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.CmdVoiceAdvResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdVoiceAdv(result)
        Return retVal.Body.CmdVoiceAdvResult
    End Function
    
    ''' <summary>
    ''' Unpacks six positions: 0 csn, 1 tidList, 2 cmdSrc, 3 advType, 4 advContent, 5 advProperty.
    ''' advContent and advProperty are both strings, so swapping them in the source array would pass
    ''' the casts and send the values swapped.
    ''' </summary>
    Private Function OnBeginCmdVoiceAdv(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        Dim advType As Integer = CType(inValues(3),Integer)
        Dim advContent As String = CType(inValues(4),String)
        Dim advProperty As String = CType(inValues(5),String)
        Return Me.BeginCmdVoiceAdv(csn, tidList, cmdSrc, advType, advContent, advProperty, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the CmdVoiceAdv result string as the only element of the returned array.
    ''' </summary>
    Private Function OnEndCmdVoiceAdv(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdVoiceAdv(result)
        Return New Object() {retVal}
    End Function
    
End Class

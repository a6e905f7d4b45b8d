' Wraps the MainServiceSoap contract in a WCF ClientBase client so each command can be called in
' three ways: synchronously, through a Begin/End pair, or through an Async method that reports
' back with a Completed event. Every operation has a message-level method that passes a whole
' request object straight to the channel. A flattened overload copies loose arguments into a new
' request Body, calls the message-level method through the interface, and returns only the String
' result from the response Body. The Async methods give ClientBase.InvokeAsync a packed Object
' array and three cached delegates: an OnBegin that unpacks the array by index into the flattened
' Begin overload, an OnEnd that wraps the String result, and an OnCompleted that raises the event.
' The order of values in each packed array must match the index order its OnBegin reads.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <remarks/>
    Public Overloads Sub CmdStopLongTimeAlertAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal stopTime As Integer, ByVal oprMode As VoiceBoxService.MainService.EnumSetModePara, ByVal userState As Object)
        ' The three delegates are created on the first call and kept in fields, so later Async
        ' calls on the same client reuse them instead of building new delegate objects each time.
        If (Me.onBeginCmdStopLongTimeAlertDelegate Is Nothing) Then
            Me.onBeginCmdStopLongTimeAlertDelegate = AddressOf Me.OnBeginCmdStopLongTimeAlert
        End If
        If (Me.onEndCmdStopLongTimeAlertDelegate Is Nothing) Then
            Me.onEndCmdStopLongTimeAlertDelegate = AddressOf Me.OnEndCmdStopLongTimeAlert
        End If
        If (Me.onCmdStopLongTimeAlertCompletedDelegate Is Nothing) Then
            Me.onCmdStopLongTimeAlertCompletedDelegate = AddressOf Me.OnCmdStopLongTimeAlertCompleted
        End If
        ' Five values are packed in the order csn, tidList, cmdSrc, stopTime, oprMode. The begin
        ' delegate receives this array as inValues, so its reads at indices 0 to 4 must follow the
        ' same order. userState is returned unchanged as e.UserState on completion.
        MyBase.InvokeAsync(Me.onBeginCmdStopLongTimeAlertDelegate, New Object() {csn, tidList, cmdSrc, stopTime, oprMode}, Me.onEndCmdStopLongTimeAlertDelegate, Me.onCmdStopLongTimeAlertCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' This is the message-level implementation of the contract's CmdSleep: the caller supplies a
    ''' complete CmdSleepRequest and gets the complete response back, with nothing unpacked. The
    ''' Advanced flag hides it from the default member list in editors that honour EditorBrowsable,
    ''' which points callers to the flattened overload instead.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function CmdSleep(ByVal request As VoiceBoxService.MainService.CmdSleepRequest) As VoiceBoxService.MainService.CmdSleepResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdSleep
        ' Channel is the contract proxy that ClientBase creates. Faults and communication errors
        ' from the call reach the caller unchanged.
        Return MyBase.Channel.CmdSleep(request)
    End Function
    
    ''' <summary>
    ''' This flattened overload builds a CmdSleepRequest from loose arguments, sends it, and returns
    ''' only the CmdSleepResult string.
    ''' </summary>
    Public Overloads Function CmdSleep(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal oprMode As VoiceBoxService.MainService.EnumSleepMode) As String
        Dim inValue As VoiceBoxService.MainService.CmdSleepRequest = New VoiceBoxService.MainService.CmdSleepRequest()
        ' Each call gets its own request and Body, so no argument values are shared between calls
        ' or threads.
        inValue.Body = New VoiceBoxService.MainService.CmdSleepRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.oprMode = oprMode
        ' Calling through the MainServiceSoap interface reaches the message-level CmdSleep above,
        ' which forwards to the channel. The call blocks until the reply arrives or the channel
        ' throws.
        Dim retVal As VoiceBoxService.MainService.CmdSleepResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdSleep(inValue)
        ' Only the string result is passed back; the rest of the response wrapper is dropped.
        Return retVal.Body.CmdSleepResult
    End Function
    
    ''' <summary>
    ''' This is the Begin half of the asynchronous-pattern pair. The IAsyncResult it returns must
    ''' later be passed to EndCmdSleep on this same client to collect the result or the error.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdSleep(ByVal request As VoiceBoxService.MainService.CmdSleepRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdSleep
        Return MyBase.Channel.BeginCmdSleep(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packs the arguments the same way as the synchronous flattened CmdSleep, but only starts the
    ''' call and returns at once. callback runs when the reply is ready, and asyncState travels back
    ''' on the IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdSleep(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal oprMode As VoiceBoxService.MainService.EnumSleepMode, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdSleepRequest = New VoiceBoxService.MainService.CmdSleepRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdSleepRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.oprMode = oprMode
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdSleep(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Implements the contract's EndCmdSleep under a different name. The public EndCmdSleep below
    ''' takes the same IAsyncResult parameter but returns String, and VB cannot overload on return
    ''' type alone, so this method can only be reached through a MainServiceSoap reference.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndCmdSleep(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdSleepResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdSleep
        Return MyBase.Channel.EndCmdSleep(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdSleep(ByVal result As System.IAsyncResult) As String
        ' Casting Me to the interface is how this String-returning End reaches the renamed
        ' implementation above. Writing EndCmdSleep(result) without the cast would call this same
        ' method again and recurse.
        Dim retVal As VoiceBoxService.MainService.CmdSleepResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdSleep(result)
        Return retVal.Body.CmdSleepResult
    End Function
    
    ''' <summary>
    ''' This is the begin delegate for InvokeAsync. inValues is the array built in CmdSleepAsync, so
    ''' index 0 is csn, 1 is tidList, 2 is cmdSrc and 3 is oprMode. Reordering that array would make
    ''' these fixed-type casts fail.
    ''' </summary>
    Private Function OnBeginCmdSleep(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        Dim oprMode As VoiceBoxService.MainService.EnumSleepMode = CType(inValues(3),VoiceBoxService.MainService.EnumSleepMode)
        Return Me.BeginCmdSleep(csn, tidList, cmdSrc, oprMode, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' This is the end delegate. The String result is wrapped in a one-element array, which
    ''' ClientBase passes to the completion callback as e.Results. If EndCmdSleep throws, the
    ''' exception reaches handlers through e.Error instead of being raised to the Async caller.
    ''' </summary>
    Private Function OnEndCmdSleep(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdSleep(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnCmdSleepCompleted(ByVal state As Object)
        ' state is the InvokeAsyncCompletedEventArgs that ClientBase builds.
        ' CmdSleepCompletedEvent is the event's hidden backing delegate, so the args are converted
        ' and the event raised only when at least one handler is attached.
        If (Not (Me.CmdSleepCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied unchanged into the
            ' operation-specific args type that handlers receive.
            RaiseEvent CmdSleepCompleted(Me, New VoiceBoxService.MainService.CmdSleepCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CmdSleepAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal oprMode As VoiceBoxService.MainService.EnumSleepMode)
        ' Passing Nothing as userState means handlers see e.UserState as Nothing, so the state
        ' value cannot tell overlapping CmdSleepAsync calls apart.
        Me.CmdSleepAsync(csn, tidList, cmdSrc, oprMode, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CmdSleepAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal oprMode As VoiceBoxService.MainService.EnumSleepMode, ByVal userState As Object)
        ' The begin, end and completion delegates are set up lazily, once per client instance, and
        ' each points at a private method of this instance.
        If (Me.onBeginCmdSleepDelegate Is Nothing) Then
            Me.onBeginCmdSleepDelegate = AddressOf Me.OnBeginCmdSleep
        End If
        If (Me.onEndCmdSleepDelegate Is Nothing) Then
            Me.onEndCmdSleepDelegate = AddressOf Me.OnEndCmdSleep
        End If
        If (Me.onCmdSleepCompletedDelegate Is Nothing) Then
            Me.onCmdSleepCompletedDelegate = AddressOf Me.OnCmdSleepCompleted
        End If
        ' The array order csn, tidList, cmdSrc, oprMode must stay in step with the indices that
        ' OnBeginCmdSleep reads.
        MyBase.InvokeAsync(Me.onBeginCmdSleepDelegate, New Object() {csn, tidList, cmdSrc, oprMode}, Me.onEndCmdSleepDelegate, Me.onCmdSleepCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' This is the message-level CmdDriveLongTimeAlert: the whole request goes to the channel and
    ''' the whole response comes back, hidden from default editor listings.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function CmdDriveLongTimeAlert(ByVal request As VoiceBoxService.MainService.CmdDriveLongTimeAlertRequest) As VoiceBoxService.MainService.CmdDriveLongTimeAlertResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdDriveLongTimeAlert
        Return MyBase.Channel.CmdDriveLongTimeAlert(request)
    End Function
    
    ''' <summary>
    ''' Copies six arguments into a new request Body and returns just CmdDriveLongTimeAlertResult.
    ''' workTime and restTime are sent as given, with no range check here.
    ''' </summary>
    Public Overloads Function CmdDriveLongTimeAlert(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal oprMode As VoiceBoxService.MainService.EnumDriveLongTimeAlertOprMode, ByVal workTime As Integer, ByVal restTime As Integer) As String
        Dim inValue As VoiceBoxService.MainService.CmdDriveLongTimeAlertRequest = New VoiceBoxService.MainService.CmdDriveLongTimeAlertRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdDriveLongTimeAlertRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.oprMode = oprMode
        inValue.Body.workTime = workTime
        inValue.Body.restTime = restTime
        ' The interface cast sends the call through the message-level overload above, so both
        ' synchronous paths reach the channel the same way.
        Dim retVal As VoiceBoxService.MainService.CmdDriveLongTimeAlertResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdDriveLongTimeAlert(inValue)
        Return retVal.Body.CmdDriveLongTimeAlertResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdDriveLongTimeAlert(ByVal request As VoiceBoxService.MainService.CmdDriveLongTimeAlertRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdDriveLongTimeAlert
        Return MyBase.Channel.BeginCmdDriveLongTimeAlert(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' This flattened Begin packs the same six fields as the synchronous overload, then starts the
    ''' call. The result must be collected with EndCmdDriveLongTimeAlert.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdDriveLongTimeAlert(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal oprMode As VoiceBoxService.MainService.EnumDriveLongTimeAlertOprMode, ByVal workTime As Integer, ByVal restTime As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdDriveLongTimeAlertRequest = New VoiceBoxService.MainService.CmdDriveLongTimeAlertRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdDriveLongTimeAlertRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.oprMode = oprMode
        inValue.Body.workTime = workTime
        inValue.Body.restTime = restTime
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdDriveLongTimeAlert(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed contract End: it shares the IAsyncResult parameter with the String-returning
    ''' EndCmdDriveLongTimeAlert, so it cannot also use that name and is reached only through the
    ''' interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndCmdDriveLongTimeAlert(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdDriveLongTimeAlertResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdDriveLongTimeAlert
        Return MyBase.Channel.EndCmdDriveLongTimeAlert(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdDriveLongTimeAlert(ByVal result As System.IAsyncResult) As String
        ' Without this cast, the call would bind to this String-returning method itself instead of
        ' the response-returning implementation.
        Dim retVal As VoiceBoxService.MainService.CmdDriveLongTimeAlertResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdDriveLongTimeAlert(result)
        Return retVal.Body.CmdDriveLongTimeAlertResult
    End Function
    
    ''' <summary>
    ''' The array has six slots: 0 csn, 1 tidList, 2 cmdSrc, 3 oprMode, 4 workTime, 5 restTime.
    ''' Slots 4 and 5 are both Integers, so swapping them in CmdDriveLongTimeAlertAsync would throw
    ''' nothing and would silently exchange work time and rest time.
    ''' </summary>
    Private Function OnBeginCmdDriveLongTimeAlert(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        Dim oprMode As VoiceBoxService.MainService.EnumDriveLongTimeAlertOprMode = CType(inValues(3),VoiceBoxService.MainService.EnumDriveLongTimeAlertOprMode)
        Dim workTime As Integer = CType(inValues(4),Integer)
        Dim restTime As Integer = CType(inValues(5),Integer)
        Return Me.BeginCmdDriveLongTimeAlert(csn, tidList, cmdSrc, oprMode, workTime, restTime, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the single String result so ClientBase can deliver it as e.Results[0]. An exception
    ''' from the End call surfaces as e.Error.
    ''' </summary>
    Private Function OnEndCmdDriveLongTimeAlert(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdDriveLongTimeAlert(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnCmdDriveLongTimeAlertCompleted(ByVal state As Object)
        ' The args are built and the event raised only when a handler is subscribed to
        ' CmdDriveLongTimeAlertCompleted.
        If (Not (Me.CmdDriveLongTimeAlertCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdDriveLongTimeAlertCompleted(Me, New VoiceBoxService.MainService.CmdDriveLongTimeAlertCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CmdDriveLongTimeAlertAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal oprMode As VoiceBoxService.MainService.EnumDriveLongTimeAlertOprMode, ByVal workTime As Integer, ByVal restTime As Integer)
        ' Forwards with a Nothing userState, so completion handlers receive no caller state.
        Me.CmdDriveLongTimeAlertAsync(csn, tidList, cmdSrc, oprMode, workTime, restTime, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CmdDriveLongTimeAlertAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal oprMode As VoiceBoxService.MainService.EnumDriveLongTimeAlertOprMode, ByVal workTime As Integer, ByVal restTime As Integer, ByVal userState As Object)
        ' Lazily caches the three delegates that InvokeAsync needs, so repeated calls do not
        ' allocate them again.
        If (Me.onBeginCmdDriveLongTimeAlertDelegate Is Nothing) Then
            Me.onBeginCmdDriveLongTimeAlertDelegate = AddressOf Me.OnBeginCmdDriveLongTimeAlert
        End If
        If (Me.onEndCmdDriveLongTimeAlertDelegate Is Nothing) Then
            Me.onEndCmdDriveLongTimeAlertDelegate = AddressOf Me.OnEndCmdDriveLongTimeAlert
        End If
        If (Me.onCmdDriveLongTimeAlertCompletedDelegate Is Nothing) Then
            Me.onCmdDriveLongTimeAlertCompletedDelegate = AddressOf Me.OnCmdDriveLongTimeAlertCompleted
        End If
        ' Pack order here defines the index contract for OnBeginCmdDriveLongTimeAlert. For
        ' example, workTime must stay at position 4 and restTime at position 5.
        MyBase.InvokeAsync(Me.onBeginCmdDriveLongTimeAlertDelegate, New Object() {csn, tidList, cmdSrc, oprMode, workTime, restTime}, Me.onEndCmdDriveLongTimeAlertDelegate, Me.onCmdDriveLongTimeAlertCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' This is the message-level CmdWeiYiAlert, which passes the request object directly to the
    ''' channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function CmdWeiYiAlert(ByVal request As VoiceBoxService.MainService.CmdWeiYiAlertRequest) As VoiceBoxService.MainService.CmdWeiYiAlertResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdWeiYiAlert
        Return MyBase.Channel.CmdWeiYiAlert(request)
    End Function
    
    ''' <summary>
    ''' Sends csn, tidList, cmdSrc and distance in a fresh request Body and returns the
    ''' CmdWeiYiAlertResult string. distance is passed through without validation.
    ''' </summary>
    Public Overloads Function CmdWeiYiAlert(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal distance As Integer) As String
        Dim inValue As VoiceBoxService.MainService.CmdWeiYiAlertRequest = New VoiceBoxService.MainService.CmdWeiYiAlertRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdWeiYiAlertRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.distance = distance
        ' The synchronous call blocks on the channel through the interface-level CmdWeiYiAlert.
        Dim retVal As VoiceBoxService.MainService.CmdWeiYiAlertResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdWeiYiAlert(inValue)
        Return retVal.Body.CmdWeiYiAlertResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdWeiYiAlert(ByVal request As VoiceBoxService.MainService.CmdWeiYiAlertRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdWeiYiAlert
        Return MyBase.Channel.BeginCmdWeiYiAlert(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the same request Body as the synchronous overload and starts the call. callback and
    ''' asyncState are handed to the channel untouched.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdWeiYiAlert(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal distance As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdWeiYiAlertRequest = New VoiceBoxService.MainService.CmdWeiYiAlertRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdWeiYiAlertRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.distance = distance
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdWeiYiAlert(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Contract End under a separate name, because the public EndCmdWeiYiAlert with the same
    ''' parameter returns String instead of the response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndCmdWeiYiAlert(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdWeiYiAlertResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdWeiYiAlert
        Return MyBase.Channel.EndCmdWeiYiAlert(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdWeiYiAlert(ByVal result As System.IAsyncResult) As String
        ' The interface cast selects the response-returning End above, then only the string result
        ' is extracted.
        Dim retVal As VoiceBoxService.MainService.CmdWeiYiAlertResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdWeiYiAlert(result)
        Return retVal.Body.CmdWeiYiAlertResult
    End Function
    
    ''' <summary>
    ''' Index map for CmdWeiYiAlertAsync's array: 0 csn, 1 tidList, 2 cmdSrc, 3 distance.
    ''' </summary>
    Private Function OnBeginCmdWeiYiAlert(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        Dim distance As Integer = CType(inValues(3),Integer)
        Return Me.BeginCmdWeiYiAlert(csn, tidList, cmdSrc, distance, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the result in a one-element array for ClientBase's completion args.
    ''' </summary>
    Private Function OnEndCmdWeiYiAlert(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdWeiYiAlert(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnCmdWeiYiAlertCompleted(ByVal state As Object)
        ' Returns quietly when no handler is attached to CmdWeiYiAlertCompleted. The work of
        ' converting state is then skipped.
        If (Not (Me.CmdWeiYiAlertCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdWeiYiAlertCompleted(Me, New VoiceBoxService.MainService.CmdWeiYiAlertCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CmdWeiYiAlertAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal distance As Integer)
        ' Overload without userState; it delegates with Nothing as the state.
        Me.CmdWeiYiAlertAsync(csn, tidList, cmdSrc, distance, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CmdWeiYiAlertAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal distance As Integer, ByVal userState As Object)
        ' The same lazy delegate caching as the other Async methods, using this operation's own
        ' three fields.
        If (Me.onBeginCmdWeiYiAlertDelegate Is Nothing) Then
            Me.onBeginCmdWeiYiAlertDelegate = AddressOf Me.OnBeginCmdWeiYiAlert
        End If
        If (Me.onEndCmdWeiYiAlertDelegate Is Nothing) Then
            Me.onEndCmdWeiYiAlertDelegate = AddressOf Me.OnEndCmdWeiYiAlert
        End If
        If (Me.onCmdWeiYiAlertCompletedDelegate Is Nothing) Then
            Me.onCmdWeiYiAlertCompletedDelegate = AddressOf Me.OnCmdWeiYiAlertCompleted
        End If
        ' The four values must stay in the order that OnBeginCmdWeiYiAlert reads them.
        MyBase.InvokeAsync(Me.onBeginCmdWeiYiAlertDelegate, New Object() {csn, tidList, cmdSrc, distance}, Me.onEndCmdWeiYiAlertDelegate, Me.onCmdWeiYiAlertCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' This is the message-level CmdCompressMode; the complete request and response pass through
    ''' unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function CmdCompressMode(ByVal request As VoiceBoxService.MainService.CmdCompressModeRequest) As VoiceBoxService.MainService.CmdCompressModeResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdCompressMode
        Return MyBase.Channel.CmdCompressMode(request)
    End Function
    
    ''' <summary>
    ''' Copies compressMode and the three common fields into a new Body, then returns only
    ''' CmdCompressModeResult.
    ''' </summary>
    Public Overloads Function CmdCompressMode(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal compressMode As VoiceBoxService.MainService.EnumCompressMode) As String
        Dim inValue As VoiceBoxService.MainService.CmdCompressModeRequest = New VoiceBoxService.MainService.CmdCompressModeRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdCompressModeRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.compressMode = compressMode
        ' Routes through the interface to the message-level method and blocks until the reply
        ' arrives.
        Dim retVal As VoiceBoxService.MainService.CmdCompressModeResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdCompressMode(inValue)
        Return retVal.Body.CmdCompressModeResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdCompressMode(ByVal request As VoiceBoxService.MainService.CmdCompressModeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdCompressMode
        Return MyBase.Channel.BeginCmdCompressMode(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' This flattened Begin for CmdCompressMode must be paired with EndCmdCompressMode on the same
    ''' client.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdCompressMode(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal compressMode As VoiceBoxService.MainService.EnumCompressMode, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdCompressModeRequest = New VoiceBoxService.MainService.CmdCompressModeRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdCompressModeRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.compressMode = compressMode
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdCompressMode(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed so it can sit beside the String-returning EndCmdCompressMode, which has the same
    ''' parameter list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndCmdCompressMode(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdCompressModeResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdCompressMode
        Return MyBase.Channel.EndCmdCompressMode(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdCompressMode(ByVal result As System.IAsyncResult) As String
        ' The cast is required here; a direct call to EndCmdCompressMode would resolve to this
        ' method and recurse.
        Dim retVal As VoiceBoxService.MainService.CmdCompressModeResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdCompressMode(result)
        Return retVal.Body.CmdCompressModeResult
    End Function
    
    ''' <summary>
    ''' Reads slot 3 as EnumCompressMode, matching the position where CmdCompressModeAsync places
    ''' compressMode.
    ''' </summary>
    Private Function OnBeginCmdCompressMode(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        Dim compressMode As VoiceBoxService.MainService.EnumCompressMode = CType(inValues(3),VoiceBoxService.MainService.EnumCompressMode)
        Return Me.BeginCmdCompressMode(csn, tidList, cmdSrc, compressMode, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the String result for delivery as e.Results.
    ''' </summary>
    Private Function OnEndCmdCompressMode(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdCompressMode(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnCmdCompressModeCompleted(ByVal state As Object)
        ' Raises CmdCompressModeCompleted only when its backing delegate has subscribers.
        If (Not (Me.CmdCompressModeCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdCompressModeCompleted(Me, New VoiceBoxService.MainService.CmdCompressModeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CmdCompressModeAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal compressMode As VoiceBoxService.MainService.EnumCompressMode)
        ' Delegates with a Nothing userState.
        Me.CmdCompressModeAsync(csn, tidList, cmdSrc, compressMode, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CmdCompressModeAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal compressMode As VoiceBoxService.MainService.EnumCompressMode, ByVal userState As Object)
        ' Caches the begin, end and completion delegates on first use.
        If (Me.onBeginCmdCompressModeDelegate Is Nothing) Then
            Me.onBeginCmdCompressModeDelegate = AddressOf Me.OnBeginCmdCompressMode
        End If
        If (Me.onEndCmdCompressModeDelegate Is Nothing) Then
            Me.onEndCmdCompressModeDelegate = AddressOf Me.OnEndCmdCompressMode
        End If
        If (Me.onCmdCompressModeCompletedDelegate Is Nothing) Then
            Me.onCmdCompressModeCompletedDelegate = AddressOf Me.OnCmdCompressModeCompleted
        End If
        ' Array order csn, tidList, cmdSrc, compressMode is the contract for
        ' OnBeginCmdCompressMode.
        MyBase.InvokeAsync(Me.onBeginCmdCompressModeDelegate, New Object() {csn, tidList, cmdSrc, compressMode}, Me.onEndCmdCompressModeDelegate, Me.onCmdCompressModeCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' This is the message-level CmdSealAlert, which forwards the request to the channel as is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function CmdSealAlert(ByVal request As VoiceBoxService.MainService.CmdSealAlertRequest) As VoiceBoxService.MainService.CmdSealAlertResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdSealAlert
        Return MyBase.Channel.CmdSealAlert(request)
    End Function
    
    ''' <summary>
    ''' Here the command payload is a free String, cmdStr, carried in the Body beside the common
    ''' fields. Only CmdSealAlertResult is returned.
    ''' </summary>
    Public Overloads Function CmdSealAlert(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal cmdStr As String) As String
        Dim inValue As VoiceBoxService.MainService.CmdSealAlertRequest = New VoiceBoxService.MainService.CmdSealAlertRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdSealAlertRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.cmdStr = cmdStr
        ' Blocks through the interface-level CmdSealAlert until the reply or an exception.
        Dim retVal As VoiceBoxService.MainService.CmdSealAlertResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdSealAlert(inValue)
        Return retVal.Body.CmdSealAlertResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdSealAlert(ByVal request As VoiceBoxService.MainService.CmdSealAlertRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdSealAlert
        Return MyBase.Channel.BeginCmdSealAlert(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts CmdSealAlert with a freshly built Body. Collect the outcome with EndCmdSealAlert.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdSealAlert(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal cmdStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdSealAlertRequest = New VoiceBoxService.MainService.CmdSealAlertRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdSealAlertRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.cmdStr = cmdStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdSealAlert(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Contract End for CmdSealAlert, named apart from the String-returning EndCmdSealAlert because
    ''' the two share a parameter list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndCmdSealAlert(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdSealAlertResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdSealAlert
        Return MyBase.Channel.EndCmdSealAlert(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdSealAlert(ByVal result As System.IAsyncResult) As String
        ' The interface cast selects the response-returning implementation, not this method.
        Dim retVal As VoiceBoxService.MainService.CmdSealAlertResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdSealAlert(result)
        Return retVal.Body.CmdSealAlertResult
    End Function
    
    ''' <summary>
    ''' Slots 1 (tidList) and 3 (cmdStr) are both Strings, so swapping them in the packed array
    ''' would raise no cast error and would silently send each value in the other's field.
    ''' </summary>
    Private Function OnBeginCmdSealAlert(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        Dim cmdStr As String = CType(inValues(3),String)
        Return Me.BeginCmdSealAlert(csn, tidList, cmdSrc, cmdStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The String result becomes the only element of the array that ClientBase reports as
    ''' e.Results.
    ''' </summary>
    Private Function OnEndCmdSealAlert(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdSealAlert(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnCmdSealAlertCompleted(ByVal state As Object)
        ' The args are converted and CmdSealAlertCompleted raised only when a handler is attached;
        ' otherwise the completion is dropped.
        If (Not (Me.CmdSealAlertCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdSealAlertCompleted(Me, New VoiceBoxService.MainService.CmdSealAlertCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
End Class

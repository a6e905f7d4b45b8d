' Client proxy for a SOAP service contract, built on WCF's ClientBase, that sends device commands
' (auto photo, alert, interval, transport mode, distance, update) in three calling styles.
' Flat-argument methods copy their parameters into a request body, call the contract method
' through an interface cast, and unwrap the string result from the response body. Begin/End pairs
' expose the IAsyncResult pattern over the channel. The XxxAsync methods feed a packed argument
' array, cached delegates and an optional user state to ClientBase.InvokeAsync. InvokeAsync then
' calls OnBeginXxx, OnEndXxx and OnXxxCompleted in that order, ending in the XxxCompleted event.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Explicit implementation of the contract's End method, given a distinct name. The
    ''' string-returning EndCmdAutoTakePhoto below has the same parameter list and differs only in
    ''' return type, so the two cannot share a name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndCmdAutoTakePhoto(ByVal result As System.IAsyncResult) As CmdAutoTakePhotoResponse Implements MainServiceSoap.EndCmdAutoTakePhoto
        ' Finishes the channel's pending call, which must come from the matching Begin on this
        ' client, and returns the whole response message.
        Return MyBase.Channel.EndCmdAutoTakePhoto(result)
    End Function
    
    ''' <summary>
    ''' Convenience End method for callers that only want the result string, without the response
    ''' wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdAutoTakePhoto(ByVal result As System.IAsyncResult) As String
        ' The cast to the interface is required. Calling Me.EndCmdAutoTakePhoto would resolve to
        ' this same method and recurse forever, whereas the cast reaches the renamed interface
        ' implementation above.
        Dim retVal As CmdAutoTakePhotoResponse = CType(Me,MainServiceSoap).EndCmdAutoTakePhoto(result)
        ' The response must carry a Body. If Body is Nothing, reading the result raises a
        ' NullReferenceException.
        Return retVal.Body.CmdAutoTakePhotoResult
    End Function
    
    ''' <summary>
    ''' Begin callback that InvokeAsync uses. It unpacks the Object array built in
    ''' CmdAutoTakePhotoAsync, so each index must match the packing order there. For example, index
    ''' 6 is camera and index 7 is interval. Swapping them in one place would silently exchange the
    ''' two integers. A type mismatch, such as a String at index 0, throws InvalidCastException.
    ''' </summary>
    Private Function OnBeginCmdAutoTakePhoto(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Under Option Strict On, each Object element needs an explicit CType. Value types are
        ' unboxed here.
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As EnumUserLoginMode = CType(inValues(2),EnumUserLoginMode)
        Dim subCmd As EnumSetModePara = CType(inValues(3),EnumSetModePara)
        Dim startTime As Date = CType(inValues(4),Date)
        Dim endTime As Date = CType(inValues(5),Date)
        Dim camera As Integer = CType(inValues(6),Integer)
        Dim interval As Integer = CType(inValues(7),Integer)
        Dim resolution As EnumPhotoResolution = CType(inValues(8),EnumPhotoResolution)
        ' Forwards the unpacked values, together with the callback and state that InvokeAsync
        ' supplied, to the flat-argument Begin overload. The returned IAsyncResult is what
        ' OnEndCmdAutoTakePhoto later receives.
        Return Me.BeginCmdAutoTakePhoto(csn, tidList, cmdSrc, subCmd, startTime, endTime, camera, interval, resolution, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End callback for InvokeAsync. It wraps the single result string in a one-element array,
    ''' which becomes e.Results in the completion handler. Any exception thrown by the End call
    ''' surfaces as e.Error instead of being rethrown to the caller.
    ''' </summary>
    Private Function OnEndCmdAutoTakePhoto(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdAutoTakePhoto(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback. InvokeAsync posts it through the caller's synchronization context, so a
    ''' call started on a UI thread raises its event back on that thread.
    ''' </summary>
    Private Sub OnCmdAutoTakePhotoCompleted(ByVal state As Object)
        ' CmdAutoTakePhotoCompletedEvent is the hidden backing field VB creates for the event.
        ' When no handler is attached, the cast and argument allocation are skipped entirely.
        If (Not (Me.CmdAutoTakePhotoCompletedEvent) Is Nothing) Then
            ' state is always the InvokeAsyncCompletedEventArgs that ClientBase built for this
            ' call, holding Results, Error, Cancelled and UserState.
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Repackages the base-class arguments into the operation-specific event args and
            ' passes them through unchanged.
            RaiseEvent CmdAutoTakePhotoCompleted(Me, New CmdAutoTakePhotoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without user state. Passing Nothing means handlers cannot tell concurrent calls
    ''' apart by UserState.
    ''' </summary>
    Public Overloads Sub CmdAutoTakePhotoAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal subCmd As EnumSetModePara, ByVal startTime As Date, ByVal endTime As Date, ByVal camera As Integer, ByVal interval As Integer, ByVal resolution As EnumPhotoResolution)
        Me.CmdAutoTakePhotoAsync(csn, tidList, cmdSrc, subCmd, startTime, endTime, camera, interval, resolution, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based entry point. It returns immediately, and the result arrives through the
    ''' CmdAutoTakePhotoCompleted event.
    ''' </summary>
    Public Overloads Sub CmdAutoTakePhotoAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal subCmd As EnumSetModePara, ByVal startTime As Date, ByVal endTime As Date, ByVal camera As Integer, ByVal interval As Integer, ByVal resolution As EnumPhotoResolution, ByVal userState As Object)
        ' The three delegates are created lazily on first use and then reused for every later call
        ' on this client instance.
        If (Me.onBeginCmdAutoTakePhotoDelegate Is Nothing) Then
            Me.onBeginCmdAutoTakePhotoDelegate = AddressOf Me.OnBeginCmdAutoTakePhoto
        End If
        If (Me.onEndCmdAutoTakePhotoDelegate Is Nothing) Then
            Me.onEndCmdAutoTakePhotoDelegate = AddressOf Me.OnEndCmdAutoTakePhoto
        End If
        If (Me.onCmdAutoTakePhotoCompletedDelegate Is Nothing) Then
            Me.onCmdAutoTakePhotoCompletedDelegate = AddressOf Me.OnCmdAutoTakePhotoCompleted
        End If
        ' The array order here defines the indexes that OnBeginCmdAutoTakePhoto reads back: csn=0,
        ' tidList=1, cmdSrc=2, subCmd=3, startTime=4, endTime=5, camera=6, interval=7,
        ' resolution=8. userState is handed back untouched in the completed event.
        MyBase.InvokeAsync(Me.onBeginCmdAutoTakePhotoDelegate, New Object() {csn, tidList, cmdSrc, subCmd, startTime, endTime, camera, interval, resolution}, Me.onEndCmdAutoTakePhotoDelegate, Me.onCmdAutoTakePhotoCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level contract implementation. The caller supplies a fully built request, and it is
    ''' sent as is over the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function CmdAccAlert(ByVal request As CmdAccAlertRequest) As CmdAccAlertResponse Implements MainServiceSoap.CmdAccAlert
        ' Using MyBase.Channel creates the underlying channel on first use if needed.
        Return MyBase.Channel.CmdAccAlert(request)
    End Function
    
    ''' <summary>
    ''' Synchronous form. It blocks until the service replies and returns only the result string
    ''' from the response body.
    ''' </summary>
    Public Overloads Function CmdAccAlert(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal open As Boolean) As String
        ' Both the request and its Body are created here. Only the four parameters are set, so any
        ' other body members keep their defaults.
        Dim inValue As CmdAccAlertRequest = New CmdAccAlertRequest()
        inValue.Body = New CmdAccAlertRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.open = open
        ' Goes through the interface cast so that the request-object overload above is the one
        ' called. That keeps a single path to the channel.
        Dim retVal As CmdAccAlertResponse = CType(Me,MainServiceSoap).CmdAccAlert(inValue)
        ' A response without a Body raises a NullReferenceException at this point.
        Return retVal.Body.CmdAccAlertResult
    End Function
    
    ''' <summary>
    ''' Request-object Begin for the IAsyncResult pattern. It must be paired with EndCmdAccAlert, or
    ''' the renamed interface End, using the returned IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdAccAlert(ByVal request As CmdAccAlertRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements MainServiceSoap.BeginCmdAccAlert
        Return MyBase.Channel.BeginCmdAccAlert(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat-argument Begin. It builds the same request as the synchronous CmdAccAlert before
    ''' starting the call, so both paths send identical bodies.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdAccAlert(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal open As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As CmdAccAlertRequest = New CmdAccAlertRequest()
        inValue.Body = New CmdAccAlertRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.open = open
        ' callback and asyncState pass straight through to the channel. asyncState comes back as
        ' result.AsyncState.
        Return CType(Me,MainServiceSoap).BeginCmdAccAlert(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Interface End, renamed because the string-returning EndCmdAccAlert below has the same
    ''' parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndCmdAccAlert(ByVal result As System.IAsyncResult) As CmdAccAlertResponse Implements MainServiceSoap.EndCmdAccAlert
        Return MyBase.Channel.EndCmdAccAlert(result)
    End Function
    
    ''' <summary>
    ''' The string result is all most callers need from an asynchronous alert call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdAccAlert(ByVal result As System.IAsyncResult) As String
        ' Without the interface cast, this call would recurse into itself instead of reaching the
        ' channel-level End.
        Dim retVal As CmdAccAlertResponse = CType(Me,MainServiceSoap).EndCmdAccAlert(result)
        Return retVal.Body.CmdAccAlertResult
    End Function
    
    ''' <summary>
    ''' Reads the array packed in CmdAccAlertAsync: 0 csn, 1 tidList, 2 cmdSrc, 3 open. Changing the
    ''' order in one place without the other breaks the cast or misassigns values.
    ''' </summary>
    Private Function OnBeginCmdAccAlert(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As EnumUserLoginMode = CType(inValues(2),EnumUserLoginMode)
        ' The Boolean is unboxed from Object. A non-Boolean value at index 3 throws
        ' InvalidCastException, and that exception reaches the caller as e.Error.
        Dim open As Boolean = CType(inValues(3),Boolean)
        Return Me.BeginCmdAccAlert(csn, tidList, cmdSrc, open, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Produces the one-element results array that the completion handler exposes as e.Results.
    ''' </summary>
    Private Function OnEndCmdAccAlert(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdAccAlert(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Runs once the End step has finished or failed. Cancelled and Error come from InvokeAsync,
    ''' not from the service reply.
    ''' </summary>
    Private Sub OnCmdAccAlertCompleted(ByVal state As Object)
        If (Not (Me.CmdAccAlertCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdAccAlertCompleted(Me, New CmdAccAlertCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the call with a Nothing user state. Completion is reported only through
    ''' CmdAccAlertCompleted.
    ''' </summary>
    Public Overloads Sub CmdAccAlertAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal open As Boolean)
        Me.CmdAccAlertAsync(csn, tidList, cmdSrc, open, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Any number of calls may be in flight at once. A distinct userState per call is the only way
    ''' to match each completion event to its request.
    ''' </summary>
    Public Overloads Sub CmdAccAlertAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal open As Boolean, ByVal userState As Object)
        If (Me.onBeginCmdAccAlertDelegate Is Nothing) Then
            Me.onBeginCmdAccAlertDelegate = AddressOf Me.OnBeginCmdAccAlert
        End If
        If (Me.onEndCmdAccAlertDelegate Is Nothing) Then
            Me.onEndCmdAccAlertDelegate = AddressOf Me.OnEndCmdAccAlert
        End If
        If (Me.onCmdAccAlertCompletedDelegate Is Nothing) Then
            Me.onCmdAccAlertCompletedDelegate = AddressOf Me.OnCmdAccAlertCompleted
        End If
        ' Packs csn, tidList, cmdSrc and open at indexes 0 to 3, the order OnBeginCmdAccAlert
        ' expects.
        MyBase.InvokeAsync(Me.onBeginCmdAccAlertDelegate, New Object() {csn, tidList, cmdSrc, open}, Me.onEndCmdAccAlertDelegate, Me.onCmdAccAlertCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Sends a caller-built interval request directly over the channel and returns the raw
    ''' response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function CmdSetLTInterval(ByVal request As CmdSetLTIntervalRequest) As CmdSetLTIntervalResponse Implements MainServiceSoap.CmdSetLTInterval
        Return MyBase.Channel.CmdSetLTInterval(request)
    End Function
    
    ''' <summary>
    ''' Synchronous interval command. isValide, setInterval and count are passed through as integers
    ''' with no range checks, so any bounds are left to the service.
    ''' </summary>
    Public Overloads Function CmdSetLTInterval(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal isValide As Integer, ByVal setInterval As Integer, ByVal count As Integer) As String
        Dim inValue As CmdSetLTIntervalRequest = New CmdSetLTIntervalRequest()
        inValue.Body = New CmdSetLTIntervalRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.isValide = isValide
        inValue.Body.setInterval = setInterval
        inValue.Body.count = count
        ' Routed through the contract interface, so the request-object overload performs the
        ' actual channel call.
        Dim retVal As CmdSetLTIntervalResponse = CType(Me,MainServiceSoap).CmdSetLTInterval(inValue)
        Return retVal.Body.CmdSetLTIntervalResult
    End Function
    
    ''' <summary>
    ''' Starts the interval command asynchronously with a prebuilt request. The matching End call
    ''' must receive the returned IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdSetLTInterval(ByVal request As CmdSetLTIntervalRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements MainServiceSoap.BeginCmdSetLTInterval
        Return MyBase.Channel.BeginCmdSetLTInterval(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the request body exactly as the synchronous overload does, then starts the
    ''' asynchronous call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdSetLTInterval(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal isValide As Integer, ByVal setInterval As Integer, ByVal count As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As CmdSetLTIntervalRequest = New CmdSetLTIntervalRequest()
        inValue.Body = New CmdSetLTIntervalRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.isValide = isValide
        inValue.Body.setInterval = setInterval
        inValue.Body.count = count
        ' The interface cast selects the request-object Begin, which is the one bound to the
        ' channel.
        Return CType(Me,MainServiceSoap).BeginCmdSetLTInterval(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Contract End method, renamed so it can coexist with the string-returning
    ''' EndCmdSetLTInterval.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndCmdSetLTInterval(ByVal result As System.IAsyncResult) As CmdSetLTIntervalResponse Implements MainServiceSoap.EndCmdSetLTInterval
        Return MyBase.Channel.EndCmdSetLTInterval(result)
    End Function
    
    ''' <summary>
    ''' Unwraps the interval command's result string from the completed call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdSetLTInterval(ByVal result As System.IAsyncResult) As String
        Dim retVal As CmdSetLTIntervalResponse = CType(Me,MainServiceSoap).EndCmdSetLTInterval(result)
        Return retVal.Body.CmdSetLTIntervalResult
    End Function
    
    ''' <summary>
    ''' Unpacks six values from the InvokeAsync array: csn=0, tidList=1, cmdSrc=2, isValide=3,
    ''' setInterval=4, count=5. indexes 3 to 5 are all Integer, so a reordering would not fail a
    ''' cast; it would silently send the wrong values.
    ''' </summary>
    Private Function OnBeginCmdSetLTInterval(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As EnumUserLoginMode = CType(inValues(2),EnumUserLoginMode)
        Dim isValide As Integer = CType(inValues(3),Integer)
        Dim setInterval As Integer = CType(inValues(4),Integer)
        Dim count As Integer = CType(inValues(5),Integer)
        Return Me.BeginCmdSetLTInterval(csn, tidList, cmdSrc, isValide, setInterval, count, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the End result for InvokeAsync. A failed End leaves Results empty and fills Error
    ''' instead.
    ''' </summary>
    Private Function OnEndCmdSetLTInterval(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdSetLTInterval(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises CmdSetLTIntervalCompleted only when a handler is attached, forwarding the results,
    ''' error, cancel flag and user state.
    ''' </summary>
    Private Sub OnCmdSetLTIntervalCompleted(ByVal state As Object)
        If (Not (Me.CmdSetLTIntervalCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdSetLTIntervalCompleted(Me, New CmdSetLTIntervalCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the interval command without a user state.
    ''' </summary>
    Public Overloads Sub CmdSetLTIntervalAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal isValide As Integer, ByVal setInterval As Integer, ByVal count As Integer)
        Me.CmdSetLTIntervalAsync(csn, tidList, cmdSrc, isValide, setInterval, count, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based interval command. It never blocks, and exceptions from the service call arrive
    ''' in the completed event's Error.
    ''' </summary>
    Public Overloads Sub CmdSetLTIntervalAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal isValide As Integer, ByVal setInterval As Integer, ByVal count As Integer, ByVal userState As Object)
        If (Me.onBeginCmdSetLTIntervalDelegate Is Nothing) Then
            Me.onBeginCmdSetLTIntervalDelegate = AddressOf Me.OnBeginCmdSetLTInterval
        End If
        If (Me.onEndCmdSetLTIntervalDelegate Is Nothing) Then
            Me.onEndCmdSetLTIntervalDelegate = AddressOf Me.OnEndCmdSetLTInterval
        End If
        If (Me.onCmdSetLTIntervalCompletedDelegate Is Nothing) Then
            Me.onCmdSetLTIntervalCompletedDelegate = AddressOf Me.OnCmdSetLTIntervalCompleted
        End If
        ' Element order must stay in step with OnBeginCmdSetLTInterval, especially among the three
        ' adjacent Integer arguments.
        MyBase.InvokeAsync(Me.onBeginCmdSetLTIntervalDelegate, New Object() {csn, tidList, cmdSrc, isValide, setInterval, count}, Me.onEndCmdSetLTIntervalDelegate, Me.onCmdSetLTIntervalCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Passes a ready-made transport-mode request straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function CmdTransModeSelect(ByVal request As CmdTransModeSelectRequest) As CmdTransModeSelectResponse Implements MainServiceSoap.CmdTransModeSelect
        Return MyBase.Channel.CmdTransModeSelect(request)
    End Function
    
    ''' <summary>
    ''' Synchronous transport-mode command. transMode and deviceModel are plain integers, sent
    ''' unvalidated.
    ''' </summary>
    Public Overloads Function CmdTransModeSelect(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal transMode As Integer, ByVal deviceModel As Integer) As String
        Dim inValue As CmdTransModeSelectRequest = New CmdTransModeSelectRequest()
        inValue.Body = New CmdTransModeSelectRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.transMode = transMode
        inValue.Body.deviceModel = deviceModel
        ' The request-object overload, reached through the interface, makes the channel call.
        Dim retVal As CmdTransModeSelectResponse = CType(Me,MainServiceSoap).CmdTransModeSelect(inValue)
        Return retVal.Body.CmdTransModeSelectResult
    End Function
    
    ''' <summary>
    ''' Asynchronous start with a caller-built request. Pair it with an End method on the same
    ''' client.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdTransModeSelect(ByVal request As CmdTransModeSelectRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements MainServiceSoap.BeginCmdTransModeSelect
        Return MyBase.Channel.BeginCmdTransModeSelect(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat-argument Begin that builds the body itself, keeping the same field mapping as the
    ''' synchronous form.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdTransModeSelect(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal transMode As Integer, ByVal deviceModel As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As CmdTransModeSelectRequest = New CmdTransModeSelectRequest()
        inValue.Body = New CmdTransModeSelectRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.transMode = transMode
        inValue.Body.deviceModel = deviceModel
        ' The cast dispatches to the interface Begin above. callback and asyncState go through
        ' untouched.
        Return CType(Me,MainServiceSoap).BeginCmdTransModeSelect(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Channel-level End for the transport-mode call, returning the full response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndCmdTransModeSelect(ByVal result As System.IAsyncResult) As CmdTransModeSelectResponse Implements MainServiceSoap.EndCmdTransModeSelect
        Return MyBase.Channel.EndCmdTransModeSelect(result)
    End Function
    
    ''' <summary>
    ''' Returns only the result string after the asynchronous transport-mode call finishes.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdTransModeSelect(ByVal result As System.IAsyncResult) As String
        Dim retVal As CmdTransModeSelectResponse = CType(Me,MainServiceSoap).EndCmdTransModeSelect(result)
        Return retVal.Body.CmdTransModeSelectResult
    End Function
    
    ''' <summary>
    ''' Reads csn, tidList, cmdSrc, transMode and deviceModel from indexes 0 to 4 of the array
    ''' packed in CmdTransModeSelectAsync.
    ''' </summary>
    Private Function OnBeginCmdTransModeSelect(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As EnumUserLoginMode = CType(inValues(2),EnumUserLoginMode)
        Dim transMode As Integer = CType(inValues(3),Integer)
        Dim deviceModel As Integer = CType(inValues(4),Integer)
        Return Me.BeginCmdTransModeSelect(csn, tidList, cmdSrc, transMode, deviceModel, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the single string so InvokeAsync can hand it to the completion handler as e.Results.
    ''' </summary>
    Private Function OnEndCmdTransModeSelect(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdTransModeSelect(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Converts the generic completion state into CmdTransModeSelectCompletedEventArgs, but only
    ''' when a handler is attached.
    ''' </summary>
    Private Sub OnCmdTransModeSelectCompleted(ByVal state As Object)
        If (Not (Me.CmdTransModeSelectCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdTransModeSelectCompleted(Me, New CmdTransModeSelectCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the transport-mode command with no user state attached.
    ''' </summary>
    Public Overloads Sub CmdTransModeSelectAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal transMode As Integer, ByVal deviceModel As Integer)
        Me.CmdTransModeSelectAsync(csn, tidList, cmdSrc, transMode, deviceModel, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Creates the three callbacks once per client instance, then hands the call to InvokeAsync.
    ''' </summary>
    Public Overloads Sub CmdTransModeSelectAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal transMode As Integer, ByVal deviceModel As Integer, ByVal userState As Object)
        If (Me.onBeginCmdTransModeSelectDelegate Is Nothing) Then
            Me.onBeginCmdTransModeSelectDelegate = AddressOf Me.OnBeginCmdTransModeSelect
        End If
        If (Me.onEndCmdTransModeSelectDelegate Is Nothing) Then
            Me.onEndCmdTransModeSelectDelegate = AddressOf Me.OnEndCmdTransModeSelect
        End If
        If (Me.onCmdTransModeSelectCompletedDelegate Is Nothing) Then
            Me.onCmdTransModeSelectCompletedDelegate = AddressOf Me.OnCmdTransModeSelectCompleted
        End If
        ' Packing order: csn, tidList, cmdSrc, transMode, deviceModel, which matches the unpacking
        ' in OnBeginCmdTransModeSelect.
        MyBase.InvokeAsync(Me.onBeginCmdTransModeSelectDelegate, New Object() {csn, tidList, cmdSrc, transMode, deviceModel}, Me.onEndCmdTransModeSelectDelegate, Me.onCmdTransModeSelectCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Sends a caller-built distance request directly over the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function CmdSetDistance(ByVal request As CmdSetDistanceRequest) As CmdSetDistanceResponse Implements MainServiceSoap.CmdSetDistance
        Return MyBase.Channel.CmdSetDistance(request)
    End Function
    
    ''' <summary>
    ''' Synchronous distance command. modeSelect is typed as EnumDistanceMode, so only enum values,
    ''' or integers cast to it, reach the body.
    ''' </summary>
    Public Overloads Function CmdSetDistance(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal modeSelect As EnumDistanceMode, ByVal distanceToSet As Integer) As String
        Dim inValue As CmdSetDistanceRequest = New CmdSetDistanceRequest()
        inValue.Body = New CmdSetDistanceRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.modeSelect = modeSelect
        inValue.Body.distanceToSet = distanceToSet
        ' Routed through the contract interface so that the channel call happens in one place.
        Dim retVal As CmdSetDistanceResponse = CType(Me,MainServiceSoap).CmdSetDistance(inValue)
        Return retVal.Body.CmdSetDistanceResult
    End Function
    
    ''' <summary>
    ''' Begins the distance command with a prebuilt request. The IAsyncResult must later go to the
    ''' matching End method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdSetDistance(ByVal request As CmdSetDistanceRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements MainServiceSoap.BeginCmdSetDistance
        Return MyBase.Channel.BeginCmdSetDistance(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the distance request body from flat arguments and begins the call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdSetDistance(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal modeSelect As EnumDistanceMode, ByVal distanceToSet As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As CmdSetDistanceRequest = New CmdSetDistanceRequest()
        inValue.Body = New CmdSetDistanceRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.modeSelect = modeSelect
        inValue.Body.distanceToSet = distanceToSet
        ' The interface cast reaches the request-object Begin, which forwards to the channel.
        Return CType(Me,MainServiceSoap).BeginCmdSetDistance(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Interface End for the distance command, renamed to avoid clashing with the string-returning
    ''' End below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndCmdSetDistance(ByVal result As System.IAsyncResult) As CmdSetDistanceResponse Implements MainServiceSoap.EndCmdSetDistance
        Return MyBase.Channel.EndCmdSetDistance(result)
    End Function
    
    ''' <summary>
    ''' Extracts the distance command's result string. It needs a response with a non-Nothing Body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdSetDistance(ByVal result As System.IAsyncResult) As String
        Dim retVal As CmdSetDistanceResponse = CType(Me,MainServiceSoap).EndCmdSetDistance(result)
        Return retVal.Body.CmdSetDistanceResult
    End Function
    
    ''' <summary>
    ''' Reads indexes 0 to 4 as csn, tidList, cmdSrc, modeSelect and distanceToSet. The enum at
    ''' index 3 is unboxed from the value packed in CmdSetDistanceAsync.
    ''' </summary>
    Private Function OnBeginCmdSetDistance(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As EnumUserLoginMode = CType(inValues(2),EnumUserLoginMode)
        Dim modeSelect As EnumDistanceMode = CType(inValues(3),EnumDistanceMode)
        Dim distanceToSet As Integer = CType(inValues(4),Integer)
        Return Me.BeginCmdSetDistance(csn, tidList, cmdSrc, modeSelect, distanceToSet, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Result wrapper for InvokeAsync. One string goes in, and a one-element Object array comes
    ''' out.
    ''' </summary>
    Private Function OnEndCmdSetDistance(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdSetDistance(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Fires CmdSetDistanceCompleted with the outcome when at least one handler is attached.
    ''' </summary>
    Private Sub OnCmdSetDistanceCompleted(ByVal state As Object)
        If (Not (Me.CmdSetDistanceCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdSetDistanceCompleted(Me, New CmdSetDistanceCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Distance command without a user state.
    ''' </summary>
    Public Overloads Sub CmdSetDistanceAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal modeSelect As EnumDistanceMode, ByVal distanceToSet As Integer)
        Me.CmdSetDistanceAsync(csn, tidList, cmdSrc, modeSelect, distanceToSet, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based distance command. It returns at once, and the outcome arrives through
    ''' CmdSetDistanceCompleted.
    ''' </summary>
    Public Overloads Sub CmdSetDistanceAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal modeSelect As EnumDistanceMode, ByVal distanceToSet As Integer, ByVal userState As Object)
        If (Me.onBeginCmdSetDistanceDelegate Is Nothing) Then
            Me.onBeginCmdSetDistanceDelegate = AddressOf Me.OnBeginCmdSetDistance
        End If
        If (Me.onEndCmdSetDistanceDelegate Is Nothing) Then
            Me.onEndCmdSetDistanceDelegate = AddressOf Me.OnEndCmdSetDistance
        End If
        If (Me.onCmdSetDistanceCompletedDelegate Is Nothing) Then
            Me.onCmdSetDistanceCompletedDelegate = AddressOf Me.OnCmdSetDistanceCompleted
        End If
        ' Array order csn, tidList, cmdSrc, modeSelect, distanceToSet must match what
        ' OnBeginCmdSetDistance reads.
        MyBase.InvokeAsync(Me.onBeginCmdSetDistanceDelegate, New Object() {csn, tidList, cmdSrc, modeSelect, distanceToSet}, Me.onEndCmdSetDistanceDelegate, Me.onCmdSetDistanceCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level update call. The request object is passed to the channel exactly as the caller
    ''' built it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function CmdUpdate(ByVal request As CmdUpdateRequest) As CmdUpdateResponse Implements MainServiceSoap.CmdUpdate
        ' Blocks until the service returns the full response message, with no unwrapping of the
        ' body.
        Return MyBase.Channel.CmdUpdate(request)
    End Function
    
End Class

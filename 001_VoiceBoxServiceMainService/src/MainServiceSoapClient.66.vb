' Wraps each remote voice-box operation of the SOAP contract in three call styles: a blocking
' call, a Begin/End pair, and an event-based Async call. The blocking and Begin paths copy flat
' arguments into a new request message's Body and pass it through the contract interface to the
' WCF channel that ClientBase holds. The End path unwraps the response Body to its single string
' result. The Async path packs the arguments into an object array and hands three cached delegates
' to ClientBase.InvokeAsync. InvokeAsync calls the OnBegin helper to unpack the array, then the
' OnEnd helper to wrap the string in an array, and then the OnCompleted helper, which raises the
' operation's Completed event. The only per-client state is those lazily created delegate fields,
' and each array's slot order must match the indices its OnBegin helper reads.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Runs as the last step of InvokeAsync, after OnEndCmdVoiceAdv has produced the result array.
    ''' ClientBase passes its InvokeAsyncCompletedEventArgs typed only as Object, so it is cast back
    ''' here before Results, Error, Cancelled and UserState are copied into the operation-specific
    ''' args.
    ''' </summary>
    Private Sub OnCmdVoiceAdvCompleted(ByVal state As Object)
        ' CmdVoiceAdvCompletedEvent is the hidden backing field Visual Basic creates for the
        ' CmdVoiceAdvCompleted event. It is Nothing while no handler is attached, and in that case
        ' the cast and the args allocation are skipped.
        If (Not (Me.CmdVoiceAdvCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Results is the array returned by OnEndCmdVoiceAdv. When the End call threw,
            ' InvokeAsync reports the exception in Error instead, so handlers should check Error
            ' before reading the result.
            RaiseEvent CmdVoiceAdvCompleted(Me, New CmdVoiceAdvCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload for callers that do not need to tell completions apart. It forwards Nothing as
    ''' userState, so UserState in the completed event args is Nothing.
    ''' </summary>
    Public Overloads Sub CmdVoiceAdvAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal advType As Integer, ByVal advContent As String, ByVal advProperty As String)
        Me.CmdVoiceAdvAsync(csn, tidList, cmdSrc, advType, advContent, advProperty, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Returns at once; the outcome arrives only through the CmdVoiceAdvCompleted event.
    ''' InvokeAsync creates an AsyncOperation from the caller's synchronization context, so handlers
    ''' run on that context, for example the UI thread of a forms application.
    ''' </summary>
    Public Overloads Sub CmdVoiceAdvAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal advType As Integer, ByVal advContent As String, ByVal advProperty As String, ByVal userState As Object)
        ' The three delegates are built on the first Async call and kept in fields, so later calls
        ' on the same client reuse the same instances.
        If (Me.onBeginCmdVoiceAdvDelegate Is Nothing) Then
            Me.onBeginCmdVoiceAdvDelegate = AddressOf Me.OnBeginCmdVoiceAdv
        End If
        If (Me.onEndCmdVoiceAdvDelegate Is Nothing) Then
            Me.onEndCmdVoiceAdvDelegate = AddressOf Me.OnEndCmdVoiceAdv
        End If
        If (Me.onCmdVoiceAdvCompletedDelegate Is Nothing) Then
            Me.onCmdVoiceAdvCompletedDelegate = AddressOf Me.OnCmdVoiceAdvCompleted
        End If
        ' The order csn, tidList, cmdSrc, advType, advContent, advProperty is the contract with
        ' OnBeginCmdVoiceAdv, which reads slots by index. Adding or reordering a parameter needs
        ' the same change in both places. Value-type arguments such as csn and advType are boxed
        ' into the array.
        MyBase.InvokeAsync(Me.onBeginCmdVoiceAdvDelegate, New Object() {csn, tidList, cmdSrc, advType, advContent, advProperty}, Me.onEndCmdVoiceAdvDelegate, Me.onCmdVoiceAdvCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Contract implementation taking the whole request message. It hands the message straight to
    ''' the channel proxy that ClientBase creates for MainServiceSoap. The Advanced browsable state
    ''' keeps it out of ordinary IntelliSense lists.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CmdVoiceOpenClose(ByVal request As VoiceBoxService.MainService.CmdVoiceOpenCloseRequest) As VoiceBoxService.MainService.CmdVoiceOpenCloseResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdVoiceOpenClose
        Return MyBase.Channel.CmdVoiceOpenClose(request)
    End Function
    
    ''' <summary>
    ''' Blocking form: builds the request message from the flat arguments, sends it, and waits on
    ''' the calling thread for the reply. It returns the one string the service places in the
    ''' response body.
    ''' </summary>
    Public Function CmdVoiceOpenClose(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal voiceOpenMode As Short) As String
        Dim inValue As VoiceBoxService.MainService.CmdVoiceOpenCloseRequest = New VoiceBoxService.MainService.CmdVoiceOpenCloseRequest()
        ' A new Body is created on every call, so no request message is shared between calls or
        ' threads.
        inValue.Body = New VoiceBoxService.MainService.CmdVoiceOpenCloseRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.voiceOpenMode = voiceOpenMode
        ' Casting to the interface dispatches through the Implements mapping to the request-taking
        ' member above, so this call does not depend on overload resolution among the same-named
        ' public overloads.
        Dim retVal As VoiceBoxService.MainService.CmdVoiceOpenCloseResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdVoiceOpenClose(inValue)
        Return retVal.Body.CmdVoiceOpenCloseResult
    End Function
    
    ''' <summary>
    ''' Begin variant taking a ready-made request. The returned IAsyncResult must be passed to an
    ''' End method on this same client to obtain the reply.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginCmdVoiceOpenClose(ByVal request As VoiceBoxService.MainService.CmdVoiceOpenCloseRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdVoiceOpenClose
        Return MyBase.Channel.BeginCmdVoiceOpenClose(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Begin variant taking flat arguments. It builds the same request message as the blocking form
    ''' but returns right away. It is also what OnBeginCmdVoiceOpenClose calls on the InvokeAsync
    ''' path.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginCmdVoiceOpenClose(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal voiceOpenMode As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdVoiceOpenCloseRequest = New VoiceBoxService.MainService.CmdVoiceOpenCloseRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdVoiceOpenCloseRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.voiceOpenMode = voiceOpenMode
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdVoiceOpenClose(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The Implements clause, not the member name, binds this method to the contract's
    ''' EndCmdVoiceOpenClose. It returns the whole response message, while the public
    ''' EndCmdVoiceOpenClose below returns only its string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndCmdVoiceOpenClose(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdVoiceOpenCloseResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdVoiceOpenClose
        Return MyBase.Channel.EndCmdVoiceOpenClose(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndCmdVoiceOpenClose(ByVal result As System.IAsyncResult) As String
        ' The interface cast is the only way to reach the response-returning End from here. A
        ' direct call to Me.EndCmdVoiceOpenClose(result) would resolve to this string-returning
        ' method itself and recurse without end.
        Dim retVal As VoiceBoxService.MainService.CmdVoiceOpenCloseResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdVoiceOpenClose(result)
        Return retVal.Body.CmdVoiceOpenCloseResult
    End Function
    
    ''' <summary>
    ''' Begin delegate for InvokeAsync: unpacks the array built in CmdVoiceOpenCloseAsync and starts
    ''' the call. Under Option Strict each Object slot needs an explicit CType. Slot 3 holds the
    ''' boxed Short stored from voiceOpenMode.
    ''' </summary>
    Private Function OnBeginCmdVoiceOpenClose(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        Dim voiceOpenMode As Short = CType(inValues(3),Short)
        Return Me.BeginCmdVoiceOpenClose(csn, tidList, cmdSrc, voiceOpenMode, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End delegate for InvokeAsync: finishes the call and wraps its string in a one-element array.
    ''' ClientBase then hands that array to OnCmdVoiceOpenCloseCompleted as e.Results.
    ''' </summary>
    Private Function OnEndCmdVoiceOpenClose(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdVoiceOpenClose(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnCmdVoiceOpenCloseCompleted(ByVal state As Object)
        ' Skips the cast and allocation when no handler is attached to CmdVoiceOpenCloseCompleted.
        If (Not (Me.CmdVoiceOpenCloseCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdVoiceOpenCloseCompleted(Me, New CmdVoiceOpenCloseCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards Nothing as userState, so the completed args carry no correlation object.
    ''' </summary>
    Public Overloads Sub CmdVoiceOpenCloseAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal voiceOpenMode As Short)
        Me.CmdVoiceOpenCloseAsync(csn, tidList, cmdSrc, voiceOpenMode, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Worked example: a call with csn 7, tidList s, cmdSrc m and voiceOpenMode v builds {7, s, m,
    ''' v}. OnBeginCmdVoiceOpenClose reads slot 0 as 7, slot 1 as s, slot 2 as m and slot 3 as v,
    ''' then calls the flat BeginCmdVoiceOpenClose, which builds the request message.
    ''' </summary>
    Public Overloads Sub CmdVoiceOpenCloseAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal voiceOpenMode As Short, ByVal userState As Object)
        ' Delegates are created only on first use and cached in fields for every later Async call
        ' on this client.
        If (Me.onBeginCmdVoiceOpenCloseDelegate Is Nothing) Then
            Me.onBeginCmdVoiceOpenCloseDelegate = AddressOf Me.OnBeginCmdVoiceOpenClose
        End If
        If (Me.onEndCmdVoiceOpenCloseDelegate Is Nothing) Then
            Me.onEndCmdVoiceOpenCloseDelegate = AddressOf Me.OnEndCmdVoiceOpenClose
        End If
        If (Me.onCmdVoiceOpenCloseCompletedDelegate Is Nothing) Then
            Me.onCmdVoiceOpenCloseCompletedDelegate = AddressOf Me.OnCmdVoiceOpenCloseCompleted
        End If
        ' Four slots, in the order OnBeginCmdVoiceOpenClose reads them: csn, tidList, cmdSrc,
        ' voiceOpenMode.
        MyBase.InvokeAsync(Me.onBeginCmdVoiceOpenCloseDelegate, New Object() {csn, tidList, cmdSrc, voiceOpenMode}, Me.onEndCmdVoiceOpenCloseDelegate, Me.onCmdVoiceOpenCloseCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Contract implementation that passes the whole request message to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CmdCancelAlert(ByVal request As VoiceBoxService.MainService.CmdCancelAlertRequest) As VoiceBoxService.MainService.CmdCancelAlertResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdCancelAlert
        Return MyBase.Channel.CmdCancelAlert(request)
    End Function
    
    ''' <summary>
    ''' Same shape as the other blocking forms, but the body carries only the three common fields
    ''' csn, tidList and cmdSrc.
    ''' </summary>
    Public Function CmdCancelAlert(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode) As String
        Dim inValue As VoiceBoxService.MainService.CmdCancelAlertRequest = New VoiceBoxService.MainService.CmdCancelAlertRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdCancelAlertRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        ' The interface cast routes to the request-taking implementation; the call blocks until
        ' the service replies or the channel throws.
        Dim retVal As VoiceBoxService.MainService.CmdCancelAlertResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdCancelAlert(inValue)
        Return retVal.Body.CmdCancelAlertResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginCmdCancelAlert(ByVal request As VoiceBoxService.MainService.CmdCancelAlertRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdCancelAlert
        Return MyBase.Channel.BeginCmdCancelAlert(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the three-field request and starts the call without waiting. Finish it with
    ''' EndCmdCancelAlert, passing the returned IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginCmdCancelAlert(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdCancelAlertRequest = New VoiceBoxService.MainService.CmdCancelAlertRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdCancelAlertRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdCancelAlert(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Bound to the contract's EndCmdCancelAlert by its Implements clause; it returns the whole
    ''' response message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndCmdCancelAlert(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdCancelAlertResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdCancelAlert
        Return MyBase.Channel.EndCmdCancelAlert(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndCmdCancelAlert(ByVal result As System.IAsyncResult) As String
        ' The interface cast avoids calling this string-returning overload recursively and reaches
        ' the implementation above.
        Dim retVal As VoiceBoxService.MainService.CmdCancelAlertResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdCancelAlert(result)
        Return retVal.Body.CmdCancelAlertResult
    End Function
    
    ''' <summary>
    ''' Reads slots 0 to 2 only, matching the three-element array built in CmdCancelAlertAsync. A
    ''' longer array would have its extra slots ignored.
    ''' </summary>
    Private Function OnBeginCmdCancelAlert(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        Return Me.BeginCmdCancelAlert(csn, tidList, cmdSrc, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the string result so ClientBase can expose it as e.Results in the completed event.
    ''' </summary>
    Private Function OnEndCmdCancelAlert(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdCancelAlert(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Skips work when no CmdCancelAlertCompleted handler is attached; otherwise it copies the
    ''' completion data into CmdCancelAlertCompletedEventArgs.
    ''' </summary>
    Private Sub OnCmdCancelAlertCompleted(ByVal state As Object)
        If (Not (Me.CmdCancelAlertCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdCancelAlertCompleted(Me, New CmdCancelAlertCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub CmdCancelAlertAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode)
        Me.CmdCancelAlertAsync(csn, tidList, cmdSrc, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' The outcome, including any exception thrown by EndCmdCancelAlert, reaches callers only
    ''' through the CmdCancelAlertCompleted event, raised on the context that made this call.
    ''' </summary>
    Public Overloads Sub CmdCancelAlertAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal userState As Object)
        If (Me.onBeginCmdCancelAlertDelegate Is Nothing) Then
            Me.onBeginCmdCancelAlertDelegate = AddressOf Me.OnBeginCmdCancelAlert
        End If
        If (Me.onEndCmdCancelAlertDelegate Is Nothing) Then
            Me.onEndCmdCancelAlertDelegate = AddressOf Me.OnEndCmdCancelAlert
        End If
        If (Me.onCmdCancelAlertCompletedDelegate Is Nothing) Then
            Me.onCmdCancelAlertCompletedDelegate = AddressOf Me.OnCmdCancelAlertCompleted
        End If
        ' Three slots, in the order OnBeginCmdCancelAlert reads them.
        MyBase.InvokeAsync(Me.onBeginCmdCancelAlertDelegate, New Object() {csn, tidList, cmdSrc}, Me.onEndCmdCancelAlertDelegate, Me.onCmdCancelAlertCompletedDelegate, userState)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CmdSetShakeAlert(ByVal request As VoiceBoxService.MainService.CmdSetShakeAlertRequest) As VoiceBoxService.MainService.CmdSetShakeAlertResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdSetShakeAlert
        Return MyBase.Channel.CmdSetShakeAlert(request)
    End Function
    
    ''' <summary>
    ''' Adds six Double thresholds to the common fields, an alert value and a warning value for each
    ''' of the x, y and z axes. Each is copied unchanged into its own body field and no relation
    ''' between them is checked.
    ''' </summary>
    Public Function CmdSetShakeAlert(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal xAlert As Double, ByVal yAlert As Double, ByVal zAlert As Double, ByVal xWarning As Double, ByVal yWarning As Double, ByVal zWarning As Double) As String
        Dim inValue As VoiceBoxService.MainService.CmdSetShakeAlertRequest = New VoiceBoxService.MainService.CmdSetShakeAlertRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdSetShakeAlertRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.xAlert = xAlert
        inValue.Body.yAlert = yAlert
        inValue.Body.zAlert = zAlert
        inValue.Body.xWarning = xWarning
        inValue.Body.yWarning = yWarning
        inValue.Body.zWarning = zWarning
        Dim retVal As VoiceBoxService.MainService.CmdSetShakeAlertResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdSetShakeAlert(inValue)
        Return retVal.Body.CmdSetShakeAlertResult
    End Function
    
    ''' <summary>
    ''' Begin variant taking a ready-made shake-alert request; it hands the message to the channel
    ''' as is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginCmdSetShakeAlert(ByVal request As VoiceBoxService.MainService.CmdSetShakeAlertRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdSetShakeAlert
        Return MyBase.Channel.BeginCmdSetShakeAlert(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat-argument Begin variant. It fills the same nine body fields as the blocking form and is
    ''' what OnBeginCmdSetShakeAlert calls.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginCmdSetShakeAlert(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal xAlert As Double, ByVal yAlert As Double, ByVal zAlert As Double, ByVal xWarning As Double, ByVal yWarning As Double, ByVal zWarning As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdSetShakeAlertRequest = New VoiceBoxService.MainService.CmdSetShakeAlertRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdSetShakeAlertRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.xAlert = xAlert
        inValue.Body.yAlert = yAlert
        inValue.Body.zAlert = zAlert
        inValue.Body.xWarning = xWarning
        inValue.Body.yWarning = yWarning
        inValue.Body.zWarning = zWarning
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdSetShakeAlert(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Bound to the contract's EndCmdSetShakeAlert by its Implements clause; it returns the whole
    ''' response message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndCmdSetShakeAlert(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdSetShakeAlertResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdSetShakeAlert
        Return MyBase.Channel.EndCmdSetShakeAlert(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndCmdSetShakeAlert(ByVal result As System.IAsyncResult) As String
        ' The interface cast reaches the response-returning implementation; calling
        ' EndCmdSetShakeAlert directly here would recurse.
        Dim retVal As VoiceBoxService.MainService.CmdSetShakeAlertResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdSetShakeAlert(result)
        Return retVal.Body.CmdSetShakeAlertResult
    End Function
    
    Private Function OnBeginCmdSetShakeAlert(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        ' Slots 3 to 8 are all Double, so a swapped pair such as yAlert and yWarning would still
        ' compile and cast without error. Only the order in CmdSetShakeAlertAsync keeps each
        ' threshold on its axis. Example: {c, s, m, 1.0, 2.0, 3.0, 4.0, 5.0, 6.0} yields xAlert
        ' 1.0, yAlert 2.0, zAlert 3.0, xWarning 4.0, yWarning 5.0 and zWarning 6.0.
        Dim xAlert As Double = CType(inValues(3),Double)
        Dim yAlert As Double = CType(inValues(4),Double)
        Dim zAlert As Double = CType(inValues(5),Double)
        Dim xWarning As Double = CType(inValues(6),Double)
        Dim yWarning As Double = CType(inValues(7),Double)
        Dim zWarning As Double = CType(inValues(8),Double)
        Return Me.BeginCmdSetShakeAlert(csn, tidList, cmdSrc, xAlert, yAlert, zAlert, xWarning, yWarning, zWarning, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the string result in a one-element array for e.Results.
    ''' </summary>
    Private Function OnEndCmdSetShakeAlert(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdSetShakeAlert(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnCmdSetShakeAlertCompleted(ByVal state As Object)
        ' Skips the cast and allocation when no CmdSetShakeAlertCompleted handler is attached.
        If (Not (Me.CmdSetShakeAlertCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdSetShakeAlertCompleted(Me, New CmdSetShakeAlertCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards Nothing as userState after the nine operation arguments.
    ''' </summary>
    Public Overloads Sub CmdSetShakeAlertAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal xAlert As Double, ByVal yAlert As Double, ByVal zAlert As Double, ByVal xWarning As Double, ByVal yWarning As Double, ByVal zWarning As Double)
        Me.CmdSetShakeAlertAsync(csn, tidList, cmdSrc, xAlert, yAlert, zAlert, xWarning, yWarning, zWarning, CType(Nothing,Object))
    End Sub
    
    Public Overloads Sub CmdSetShakeAlertAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal xAlert As Double, ByVal yAlert As Double, ByVal zAlert As Double, ByVal xWarning As Double, ByVal yWarning As Double, ByVal zWarning As Double, ByVal userState As Object)
        ' Delegates are created on the first call and cached for reuse.
        If (Me.onBeginCmdSetShakeAlertDelegate Is Nothing) Then
            Me.onBeginCmdSetShakeAlertDelegate = AddressOf Me.OnBeginCmdSetShakeAlert
        End If
        If (Me.onEndCmdSetShakeAlertDelegate Is Nothing) Then
            Me.onEndCmdSetShakeAlertDelegate = AddressOf Me.OnEndCmdSetShakeAlert
        End If
        If (Me.onCmdSetShakeAlertCompletedDelegate Is Nothing) Then
            Me.onCmdSetShakeAlertCompletedDelegate = AddressOf Me.OnCmdSetShakeAlertCompleted
        End If
        ' Nine slots: the three common fields, then the three alert values, then the three warning
        ' values, as OnBeginCmdSetShakeAlert expects.
        MyBase.InvokeAsync(Me.onBeginCmdSetShakeAlertDelegate, New Object() {csn, tidList, cmdSrc, xAlert, yAlert, zAlert, xWarning, yWarning, zWarning}, Me.onEndCmdSetShakeAlertDelegate, Me.onCmdSetShakeAlertCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Contract implementation passing the whole request message straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CmdCtrlEquipmentForZALNOTOR(ByVal request As VoiceBoxService.MainService.CmdCtrlEquipmentForZALNOTORRequest) As VoiceBoxService.MainService.CmdCtrlEquipmentForZALNOTORResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdCtrlEquipmentForZALNOTOR
        Return MyBase.Channel.CmdCtrlEquipmentForZALNOTOR(request)
    End Function
    
    ''' <summary>
    ''' Blocking form. openOrClose, workTime, tempUpper and tempLower travel as separate body
    ''' fields, and no check, such as tempLower lying below tempUpper, is made before sending.
    ''' </summary>
    Public Function CmdCtrlEquipmentForZALNOTOR(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal openOrClose As Boolean, ByVal workTime As Integer, ByVal tempUpper As Integer, ByVal tempLower As Integer) As String
        Dim inValue As VoiceBoxService.MainService.CmdCtrlEquipmentForZALNOTORRequest = New VoiceBoxService.MainService.CmdCtrlEquipmentForZALNOTORRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdCtrlEquipmentForZALNOTORRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.openOrClose = openOrClose
        inValue.Body.workTime = workTime
        inValue.Body.tempUpper = tempUpper
        inValue.Body.tempLower = tempLower
        ' Blocks until the reply arrives; a channel fault or timeout surfaces as an exception
        ' rather than as a returned string.
        Dim retVal As VoiceBoxService.MainService.CmdCtrlEquipmentForZALNOTORResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdCtrlEquipmentForZALNOTOR(inValue)
        Return retVal.Body.CmdCtrlEquipmentForZALNOTORResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginCmdCtrlEquipmentForZALNOTOR(ByVal request As VoiceBoxService.MainService.CmdCtrlEquipmentForZALNOTORRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdCtrlEquipmentForZALNOTOR
        Return MyBase.Channel.BeginCmdCtrlEquipmentForZALNOTOR(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat-argument Begin variant, also the target of OnBeginCmdCtrlEquipmentForZALNOTOR. It fills
    ''' the same seven body fields as the blocking form.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginCmdCtrlEquipmentForZALNOTOR(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal openOrClose As Boolean, ByVal workTime As Integer, ByVal tempUpper As Integer, ByVal tempLower As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdCtrlEquipmentForZALNOTORRequest = New VoiceBoxService.MainService.CmdCtrlEquipmentForZALNOTORRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdCtrlEquipmentForZALNOTORRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.openOrClose = openOrClose
        inValue.Body.workTime = workTime
        inValue.Body.tempUpper = tempUpper
        inValue.Body.tempLower = tempLower
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdCtrlEquipmentForZALNOTOR(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Named apart from EndCmdCtrlEquipmentForZALNOTOR because the two differ only in return
    ''' type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndCmdCtrlEquipmentForZALNOTOR(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdCtrlEquipmentForZALNOTORResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdCtrlEquipmentForZALNOTOR
        Return MyBase.Channel.EndCmdCtrlEquipmentForZALNOTOR(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndCmdCtrlEquipmentForZALNOTOR(ByVal result As System.IAsyncResult) As String
        ' The interface cast reaches the response-returning implementation; a direct call would
        ' resolve to this method and recurse.
        Dim retVal As VoiceBoxService.MainService.CmdCtrlEquipmentForZALNOTORResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdCtrlEquipmentForZALNOTOR(result)
        Return retVal.Body.CmdCtrlEquipmentForZALNOTORResult
    End Function
    
    ''' <summary>
    ''' Begin delegate for InvokeAsync: turns the seven-slot array back into typed arguments before
    ''' starting the call.
    ''' </summary>
    Private Function OnBeginCmdCtrlEquipmentForZALNOTOR(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        ' Slot 3 must hold a boxed Boolean. workTime, tempUpper and tempLower all share the
        ' Integer type, so the compiler cannot catch a mix-up among slots 4, 5 and 6.
        Dim openOrClose As Boolean = CType(inValues(3),Boolean)
        Dim workTime As Integer = CType(inValues(4),Integer)
        Dim tempUpper As Integer = CType(inValues(5),Integer)
        Dim tempLower As Integer = CType(inValues(6),Integer)
        Return Me.BeginCmdCtrlEquipmentForZALNOTOR(csn, tidList, cmdSrc, openOrClose, workTime, tempUpper, tempLower, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the string result so it reaches the completed handler as e.Results.
    ''' </summary>
    Private Function OnEndCmdCtrlEquipmentForZALNOTOR(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdCtrlEquipmentForZALNOTOR(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnCmdCtrlEquipmentForZALNOTORCompleted(ByVal state As Object)
        ' Skips the cast and allocation when no CmdCtrlEquipmentForZALNOTORCompleted handler is
        ' attached.
        If (Not (Me.CmdCtrlEquipmentForZALNOTORCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdCtrlEquipmentForZALNOTORCompleted(Me, New CmdCtrlEquipmentForZALNOTORCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards Nothing as userState.
    ''' </summary>
    Public Overloads Sub CmdCtrlEquipmentForZALNOTORAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal openOrClose As Boolean, ByVal workTime As Integer, ByVal tempUpper As Integer, ByVal tempLower As Integer)
        Me.CmdCtrlEquipmentForZALNOTORAsync(csn, tidList, cmdSrc, openOrClose, workTime, tempUpper, tempLower, CType(Nothing,Object))
    End Sub
    
    Public Overloads Sub CmdCtrlEquipmentForZALNOTORAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal openOrClose As Boolean, ByVal workTime As Integer, ByVal tempUpper As Integer, ByVal tempLower As Integer, ByVal userState As Object)
        ' Delegates are created on the first Async call and cached in fields for reuse.
        If (Me.onBeginCmdCtrlEquipmentForZALNOTORDelegate Is Nothing) Then
            Me.onBeginCmdCtrlEquipmentForZALNOTORDelegate = AddressOf Me.OnBeginCmdCtrlEquipmentForZALNOTOR
        End If
        If (Me.onEndCmdCtrlEquipmentForZALNOTORDelegate Is Nothing) Then
            Me.onEndCmdCtrlEquipmentForZALNOTORDelegate = AddressOf Me.OnEndCmdCtrlEquipmentForZALNOTOR
        End If
        If (Me.onCmdCtrlEquipmentForZALNOTORCompletedDelegate Is Nothing) Then
            Me.onCmdCtrlEquipmentForZALNOTORCompletedDelegate = AddressOf Me.OnCmdCtrlEquipmentForZALNOTORCompleted
        End If
        ' The slot order must match OnBeginCmdCtrlEquipmentForZALNOTOR: openOrClose at 3,
        ' workTime at 4, tempUpper at 5 and tempLower at 6.
        MyBase.InvokeAsync(Me.onBeginCmdCtrlEquipmentForZALNOTORDelegate, New Object() {csn, tidList, cmdSrc, openOrClose, workTime, tempUpper, tempLower}, Me.onEndCmdCtrlEquipmentForZALNOTORDelegate, Me.onCmdCtrlEquipmentForZALNOTORCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Contract implementation passing the whole listen request to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CmdListen(ByVal request As VoiceBoxService.MainService.CmdListenRequest) As VoiceBoxService.MainService.CmdListenResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdListen
        Return MyBase.Channel.CmdListen(request)
    End Function
    
    ''' <summary>
    ''' Blocking form that adds phoneNo and the subCmd enum value to the three common fields. It
    ''' waits on the calling thread for the service's string reply.
    ''' </summary>
    Public Function CmdListen(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal phoneNo As String, ByVal subCmd As VoiceBoxService.MainService.EnumListenType) As String
        Dim inValue As VoiceBoxService.MainService.CmdListenRequest = New VoiceBoxService.MainService.CmdListenRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdListenRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.phoneNo = phoneNo
        inValue.Body.subCmd = subCmd
        ' The interface cast dispatches to the request-taking implementation above; the body's
        ' CmdListenResult string is the only value returned to the caller.
        Dim retVal As VoiceBoxService.MainService.CmdListenResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdListen(inValue)
        Return retVal.Body.CmdListenResult
    End Function
    
End Class

' Wraps a SOAP service contract so each command can be sent three ways: as a flat argument list,
' as a Begin/End pair, or as an event-based Async call. Each flat-argument method builds a request
' object, gives it a new Body, copies its arguments into that body and calls the interface
' implementation, which passes the request to the channel held by ClientBase; the caller gets back
' only the result string from the reply body. The Async methods pack their arguments into an
' object array and hand three cached delegates to ClientBase.InvokeAsync. InvokeAsync unpacks the
' array through the OnBegin handler, collects the result through the OnEnd handler and raises the
' matching Completed event. The positions in each packed array must match the indices its OnBegin
' handler reads.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.ServiceModel

Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Sends the update command and blocks until the reply arrives. A new request has no body, so
    ''' the Body is created before any field is assigned. Exceptions from the channel are not caught
    ''' here and reach the caller unchanged.
    ''' </summary>
    Public Overloads Function CmdUpdate(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode) As String
        Dim inValue As VoiceBoxService.MainService.CmdUpdateRequest = New VoiceBoxService.MainService.CmdUpdateRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdUpdateRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        ' Casting Me to the contract interface reaches the method marked Implements, which takes
        ' the whole request message. Without the cast, the call would resolve against the flat
        ' overloads of this class.
        Dim retVal As VoiceBoxService.MainService.CmdUpdateResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdUpdate(inValue)
        ' Only CmdUpdateResult is read from the response body, so the caller gets just that
        ' string.
        Return retVal.Body.CmdUpdateResult
    End Function
    
    ''' <summary>
    ''' EditorBrowsableState.Advanced hides this overload from the default completion list in the
    ''' editor. It stays public and callable.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdUpdate(ByVal request As VoiceBoxService.MainService.CmdUpdateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdUpdate
        ' Passes the caller's request straight to the channel with no checks. The Body must
        ' already be filled in, because nothing here creates or validates it.
        Return MyBase.Channel.BeginCmdUpdate(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat-argument start of an asynchronous update. The callback and asyncState pass through
    ''' unchanged, and the returned IAsyncResult must later be given to EndCmdUpdate on this same
    ''' client to get the result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdUpdate(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdUpdateRequest = New VoiceBoxService.MainService.CmdUpdateRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdUpdateRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        ' Goes through the interface so that the message-based BeginCmdUpdate is called, which in
        ' turn hands the request to the channel.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdUpdate(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' VB cannot overload two methods that differ only in return type, and both End methods take a
    ''' single IAsyncResult. The interface implementation therefore carries this longer name,
    ''' leaving the EndCmdUpdate name free for the String-returning version.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndCmdUpdate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdUpdateResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdUpdate
        ' Returns the whole response message as the channel produces it; unwrapping happens in
        ' EndCmdUpdate.
        Return MyBase.Channel.EndCmdUpdate(result)
    End Function
    
    ''' <summary>
    ''' Following the Begin/End pattern, it waits for the call to finish if it is still running. It
    ''' then returns the result string and rethrows any failure of the call here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function EndCmdUpdate(ByVal result As System.IAsyncResult) As String
        ' The cast is what keeps this from calling itself. A plain Me.EndCmdUpdate(result) would
        ' bind back to this same String-returning method and recurse without end.
        Dim retVal As VoiceBoxService.MainService.CmdUpdateResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdUpdate(result)
        Return retVal.Body.CmdUpdateResult
    End Function
    
    ''' <summary>
    ''' Target of the begin delegate that InvokeAsync calls. It turns the packed object array back
    ''' into typed arguments, using the order CmdUpdateAsync puts them in: index 0 csn, 1 tidList, 2
    ''' cmdSrc.
    ''' </summary>
    Private Function OnBeginCmdUpdate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Under Option Strict each element must be explicitly converted from Object. An element of
        ' another type, or an array shorter than expected, throws here, inside the asynchronous
        ' start.
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        Return Me.BeginCmdUpdate(csn, tidList, cmdSrc, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' InvokeAsync calls this when the operation finishes. The one-element array it returns becomes
    ''' the Results of the completion arguments, so Results(0) holds the update's result string.
    ''' </summary>
    Private Function OnEndCmdUpdate(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdUpdate(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' InvokeAsync runs this after the end step, passing its InvokeAsyncCompletedEventArgs boxed as
    ''' state.
    ''' </summary>
    Private Sub OnCmdUpdateCompleted(ByVal state As Object)
        ' CmdUpdateCompletedEvent is the hidden field VB generates for the CmdUpdateCompleted
        ' event. When no handler is attached, the event args are never built and the outcome,
        ' including any error, is dropped.
        If (Not (Me.CmdUpdateCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Copies Results, Error, Cancelled and UserState into the operation-specific event
            ' args, so a handler can read the result through a typed wrapper. It should check
            ' Error before reading the result.
            RaiseEvent CmdUpdateCompleted(Me, New VoiceBoxService.MainService.CmdUpdateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Convenience overload for callers that do not need to tell concurrent calls apart.
    ''' </summary>
    Public Overloads Sub CmdUpdateAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode)
        ' CType(Nothing, Object) gives the argument a definite type, so the call binds to the
        ' overload that takes userState.
        Me.CmdUpdateAsync(csn, tidList, cmdSrc, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' The three delegates are created on the first call and stored on this client, so later calls
    ''' reuse the same instances instead of allocating new ones.
    ''' </summary>
    Public Overloads Sub CmdUpdateAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal userState As Object)
        If (Me.onBeginCmdUpdateDelegate Is Nothing) Then
            Me.onBeginCmdUpdateDelegate = AddressOf Me.OnBeginCmdUpdate
        End If
        If (Me.onEndCmdUpdateDelegate Is Nothing) Then
            Me.onEndCmdUpdateDelegate = AddressOf Me.OnEndCmdUpdate
        End If
        If (Me.onCmdUpdateCompletedDelegate Is Nothing) Then
            Me.onCmdUpdateCompletedDelegate = AddressOf Me.OnCmdUpdateCompleted
        End If
        ' Packs the arguments in the order OnBeginCmdUpdate unpacks them. For example,
        ' CmdUpdateAsync(5, s, m) becomes {5, s, m}, and inValues(0) yields csn = 5. userState
        ' comes back unchanged in the completion args.
        MyBase.InvokeAsync(Me.onBeginCmdUpdateDelegate, New Object() {csn, tidList, cmdSrc}, Me.onEndCmdUpdateDelegate, Me.onCmdUpdateCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-contract entry point for the GuaiDian command. It forwards the prepared request to
    ''' the channel as is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function CmdGuaiDian(ByVal request As VoiceBoxService.MainService.CmdGuaiDianRequest) As VoiceBoxService.MainService.CmdGuaiDianResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdGuaiDian
        Return MyBase.Channel.CmdGuaiDian(request)
    End Function
    
    ''' <summary>
    ''' Same flow as CmdUpdate, with one extra integer, angle, copied into the body before sending.
    ''' The reply's CmdGuaiDianResult string is returned.
    ''' </summary>
    Public Function CmdGuaiDian(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal angle As Integer) As String
        Dim inValue As VoiceBoxService.MainService.CmdGuaiDianRequest = New VoiceBoxService.MainService.CmdGuaiDianRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdGuaiDianRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.angle = angle
        ' Dispatches through the interface to the message-based CmdGuaiDian, which is what sends
        ' the request.
        Dim retVal As VoiceBoxService.MainService.CmdGuaiDianResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdGuaiDian(inValue)
        Return retVal.Body.CmdGuaiDianResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdGuaiDian(ByVal request As VoiceBoxService.MainService.CmdGuaiDianRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdGuaiDian
        Return MyBase.Channel.BeginCmdGuaiDian(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat-argument Begin for GuaiDian. It builds the same request body as the synchronous version
    ''' and starts the call without waiting.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdGuaiDian(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal angle As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdGuaiDianRequest = New VoiceBoxService.MainService.CmdGuaiDianRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdGuaiDianRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.angle = angle
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdGuaiDian(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed interface implementation for the same reason as the other End methods: a matching
    ''' name with a String return could not coexist as an overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndCmdGuaiDian(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdGuaiDianResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdGuaiDian
        Return MyBase.Channel.EndCmdGuaiDian(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function EndCmdGuaiDian(ByVal result As System.IAsyncResult) As String
        ' Must receive an IAsyncResult from a BeginCmdGuaiDian on this client. The cast prevents
        ' this method from resolving to itself.
        Dim retVal As VoiceBoxService.MainService.CmdGuaiDianResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdGuaiDian(result)
        Return retVal.Body.CmdGuaiDianResult
    End Function
    
    ''' <summary>
    ''' Unpacks four values. Index 3 is angle, the only value CmdUpdate does not have.
    ''' </summary>
    Private Function OnBeginCmdGuaiDian(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        ' For example, CmdGuaiDianAsync(7, s, m, 90) packs {7, s, m, 90}, so this line reads 90 as
        ' angle.
        Dim angle As Integer = CType(inValues(3),Integer)
        Return Me.BeginCmdGuaiDian(csn, tidList, cmdSrc, angle, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the result string as the single entry in Results.
    ''' </summary>
    Private Function OnEndCmdGuaiDian(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdGuaiDian(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises CmdGuaiDianCompleted only when a handler is attached; otherwise the finished call is
    ''' discarded silently.
    ''' </summary>
    Private Sub OnCmdGuaiDianCompleted(ByVal state As Object)
        If (Not (Me.CmdGuaiDianCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdGuaiDianCompleted(Me, New VoiceBoxService.MainService.CmdGuaiDianCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards to the userState overload with Nothing, so handlers see a UserState of Nothing.
    ''' </summary>
    Public Overloads Sub CmdGuaiDianAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal angle As Integer)
        Me.CmdGuaiDianAsync(csn, tidList, cmdSrc, angle, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Lazily creates and caches the begin, end and completion delegates for GuaiDian, then starts
    ''' the call through InvokeAsync.
    ''' </summary>
    Public Overloads Sub CmdGuaiDianAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal angle As Integer, ByVal userState As Object)
        If (Me.onBeginCmdGuaiDianDelegate Is Nothing) Then
            Me.onBeginCmdGuaiDianDelegate = AddressOf Me.OnBeginCmdGuaiDian
        End If
        If (Me.onEndCmdGuaiDianDelegate Is Nothing) Then
            Me.onEndCmdGuaiDianDelegate = AddressOf Me.OnEndCmdGuaiDian
        End If
        If (Me.onCmdGuaiDianCompletedDelegate Is Nothing) Then
            Me.onCmdGuaiDianCompletedDelegate = AddressOf Me.OnCmdGuaiDianCompleted
        End If
        ' The array order must stay csn, tidList, cmdSrc, angle to match the indices
        ' OnBeginCmdGuaiDian reads.
        MyBase.InvokeAsync(Me.onBeginCmdGuaiDianDelegate, New Object() {csn, tidList, cmdSrc, angle}, Me.onEndCmdGuaiDianDelegate, Me.onCmdGuaiDianCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-contract entry point for the distance interval command. It passes the caller-built
    ''' request directly to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function CmdDistanceInterval(ByVal request As VoiceBoxService.MainService.CmdDistanceIntervalRequest) As VoiceBoxService.MainService.CmdDistanceIntervalResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdDistanceInterval
        Return MyBase.Channel.CmdDistanceInterval(request)
    End Function
    
    ''' <summary>
    ''' Sends four integers beside the common csn, tidList and cmdSrc values. Each is copied
    ''' unchanged into the body under the same name. No range checks are made here, so any Integer,
    ''' including zero or negative values, is sent as given.
    ''' </summary>
    Public Function CmdDistanceInterval(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal distance As Integer, ByVal DistanceDriverNotLogin As Integer, ByVal DistanceSleep As Integer, ByVal DistanceEmergency As Integer) As String
        Dim inValue As VoiceBoxService.MainService.CmdDistanceIntervalRequest = New VoiceBoxService.MainService.CmdDistanceIntervalRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdDistanceIntervalRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.distance = distance
        inValue.Body.DistanceDriverNotLogin = DistanceDriverNotLogin
        inValue.Body.DistanceSleep = DistanceSleep
        inValue.Body.DistanceEmergency = DistanceEmergency
        ' Sends through the interface implementation and blocks until the reply returns.
        Dim retVal As VoiceBoxService.MainService.CmdDistanceIntervalResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdDistanceInterval(inValue)
        Return retVal.Body.CmdDistanceIntervalResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdDistanceInterval(ByVal request As VoiceBoxService.MainService.CmdDistanceIntervalRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdDistanceInterval
        Return MyBase.Channel.BeginCmdDistanceInterval(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat-argument Begin with seven values followed by callback and asyncState. Arguments of the
    ''' same type are easy to swap by mistake here, so keep their order in line with the synchronous
    ''' overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdDistanceInterval(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal distance As Integer, ByVal DistanceDriverNotLogin As Integer, ByVal DistanceSleep As Integer, ByVal DistanceEmergency As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdDistanceIntervalRequest = New VoiceBoxService.MainService.CmdDistanceIntervalRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdDistanceIntervalRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.distance = distance
        inValue.Body.DistanceDriverNotLogin = DistanceDriverNotLogin
        inValue.Body.DistanceSleep = DistanceSleep
        inValue.Body.DistanceEmergency = DistanceEmergency
        ' Starts the call through the interface implementation. The IAsyncResult must be passed to
        ' EndCmdDistanceInterval to get the string.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdDistanceInterval(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed interface implementation that returns the raw response message for a distance
    ''' interval call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndCmdDistanceInterval(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdDistanceIntervalResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdDistanceInterval
        Return MyBase.Channel.EndCmdDistanceInterval(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function EndCmdDistanceInterval(ByVal result As System.IAsyncResult) As String
        ' Unwraps CmdDistanceIntervalResult from the response body; any error of the call is
        ' rethrown here.
        Dim retVal As VoiceBoxService.MainService.CmdDistanceIntervalResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdDistanceInterval(result)
        Return retVal.Body.CmdDistanceIntervalResult
    End Function
    
    ''' <summary>
    ''' Unpacks seven values, at indices 0 through 6, in the order CmdDistanceIntervalAsync packs
    ''' them. Indices 3 to 6 are all Integer, so swapping two of them would not fail a cast; it
    ''' would silently send the wrong values.
    ''' </summary>
    Private Function OnBeginCmdDistanceInterval(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        Dim distance As Integer = CType(inValues(3),Integer)
        Dim DistanceDriverNotLogin As Integer = CType(inValues(4),Integer)
        Dim DistanceSleep As Integer = CType(inValues(5),Integer)
        ' For example, CmdDistanceIntervalAsync(5, s, m, 100, 200, 300, 400) packs {5, s, m, 100,
        ' 200, 300, 400}. Index 3 gives distance = 100 and index 6 gives DistanceEmergency = 400.
        Dim DistanceEmergency As Integer = CType(inValues(6),Integer)
        Return Me.BeginCmdDistanceInterval(csn, tidList, cmdSrc, distance, DistanceDriverNotLogin, DistanceSleep, DistanceEmergency, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Puts the result string into a one-element array, which becomes e.Results for the completion
    ''' step.
    ''' </summary>
    Private Function OnEndCmdDistanceInterval(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdDistanceInterval(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises CmdDistanceIntervalCompleted with typed args when a handler is attached. The check
    ''' uses the hidden event field VB generates.
    ''' </summary>
    Private Sub OnCmdDistanceIntervalCompleted(ByVal state As Object)
        If (Not (Me.CmdDistanceIntervalCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdDistanceIntervalCompleted(Me, New VoiceBoxService.MainService.CmdDistanceIntervalCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Uses a userState of Nothing; the call otherwise behaves exactly like the full overload.
    ''' </summary>
    Public Overloads Sub CmdDistanceIntervalAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal distance As Integer, ByVal DistanceDriverNotLogin As Integer, ByVal DistanceSleep As Integer, ByVal DistanceEmergency As Integer)
        Me.CmdDistanceIntervalAsync(csn, tidList, cmdSrc, distance, DistanceDriverNotLogin, DistanceSleep, DistanceEmergency, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Caches the three distance interval delegates on first use, then starts the call through
    ''' InvokeAsync.
    ''' </summary>
    Public Overloads Sub CmdDistanceIntervalAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal distance As Integer, ByVal DistanceDriverNotLogin As Integer, ByVal DistanceSleep As Integer, ByVal DistanceEmergency As Integer, ByVal userState As Object)
        If (Me.onBeginCmdDistanceIntervalDelegate Is Nothing) Then
            Me.onBeginCmdDistanceIntervalDelegate = AddressOf Me.OnBeginCmdDistanceInterval
        End If
        If (Me.onEndCmdDistanceIntervalDelegate Is Nothing) Then
            Me.onEndCmdDistanceIntervalDelegate = AddressOf Me.OnEndCmdDistanceInterval
        End If
        If (Me.onCmdDistanceIntervalCompletedDelegate Is Nothing) Then
            Me.onCmdDistanceIntervalCompletedDelegate = AddressOf Me.OnCmdDistanceIntervalCompleted
        End If
        ' The seven values go into the array in parameter order. OnBeginCmdDistanceInterval
        ' depends on that order, so a new parameter must be added at the same position in both
        ' places.
        MyBase.InvokeAsync(Me.onBeginCmdDistanceIntervalDelegate, New Object() {csn, tidList, cmdSrc, distance, DistanceDriverNotLogin, DistanceSleep, DistanceEmergency}, Me.onEndCmdDistanceIntervalDelegate, Me.onCmdDistanceIntervalCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-contract entry point for the low-speed alert command. It forwards the request to the
    ''' channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function CmdLowSpeedAlert(ByVal request As VoiceBoxService.MainService.CmdLowSpeedAlertRequest) As VoiceBoxService.MainService.CmdLowSpeedAlertResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdLowSpeedAlert
        Return MyBase.Channel.CmdLowSpeedAlert(request)
    End Function
    
    ''' <summary>
    ''' Sends stopTime and an EnumSetModePara value with the common fields, then returns
    ''' CmdLowSpeedAlertResult. CmdStopLongTimeAlert takes the same parameter list but a different
    ''' request type, so the method name alone decides which operation is sent.
    ''' </summary>
    Public Function CmdLowSpeedAlert(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal stopTime As Integer, ByVal oprMode As VoiceBoxService.MainService.EnumSetModePara) As String
        Dim inValue As VoiceBoxService.MainService.CmdLowSpeedAlertRequest = New VoiceBoxService.MainService.CmdLowSpeedAlertRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdLowSpeedAlertRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.stopTime = stopTime
        inValue.Body.oprMode = oprMode
        ' Dispatches through the interface to the message-based CmdLowSpeedAlert.
        Dim retVal As VoiceBoxService.MainService.CmdLowSpeedAlertResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdLowSpeedAlert(inValue)
        Return retVal.Body.CmdLowSpeedAlertResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdLowSpeedAlert(ByVal request As VoiceBoxService.MainService.CmdLowSpeedAlertRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdLowSpeedAlert
        Return MyBase.Channel.BeginCmdLowSpeedAlert(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat-argument Begin for the low-speed alert. It fills the body the same way as the
    ''' synchronous overload and returns at once.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdLowSpeedAlert(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal stopTime As Integer, ByVal oprMode As VoiceBoxService.MainService.EnumSetModePara, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdLowSpeedAlertRequest = New VoiceBoxService.MainService.CmdLowSpeedAlertRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdLowSpeedAlertRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.stopTime = stopTime
        inValue.Body.oprMode = oprMode
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdLowSpeedAlert(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed interface implementation returning the raw low-speed alert response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndCmdLowSpeedAlert(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdLowSpeedAlertResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdLowSpeedAlert
        Return MyBase.Channel.EndCmdLowSpeedAlert(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function EndCmdLowSpeedAlert(ByVal result As System.IAsyncResult) As String
        ' Waits on the given IAsyncResult through the interface and returns only the result
        ' string.
        Dim retVal As VoiceBoxService.MainService.CmdLowSpeedAlertResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdLowSpeedAlert(result)
        Return retVal.Body.CmdLowSpeedAlertResult
    End Function
    
    ''' <summary>
    ''' Unpacks five values: index 3 is stopTime as Integer and index 4 is oprMode.
    ''' </summary>
    Private Function OnBeginCmdLowSpeedAlert(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        Dim stopTime As Integer = CType(inValues(3),Integer)
        ' The boxed enum is unboxed with CType under Option Strict; an element of another type at
        ' index 4 throws at this point.
        Dim oprMode As VoiceBoxService.MainService.EnumSetModePara = CType(inValues(4),VoiceBoxService.MainService.EnumSetModePara)
        Return Me.BeginCmdLowSpeedAlert(csn, tidList, cmdSrc, stopTime, oprMode, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the low-speed alert result as Results(0) for the completion handler.
    ''' </summary>
    Private Function OnEndCmdLowSpeedAlert(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdLowSpeedAlert(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Builds CmdLowSpeedAlertCompletedEventArgs from the InvokeAsync outcome, only when
    ''' CmdLowSpeedAlertCompleted has a handler.
    ''' </summary>
    Private Sub OnCmdLowSpeedAlertCompleted(ByVal state As Object)
        If (Not (Me.CmdLowSpeedAlertCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdLowSpeedAlertCompleted(Me, New VoiceBoxService.MainService.CmdLowSpeedAlertCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as userState to the full overload.
    ''' </summary>
    Public Overloads Sub CmdLowSpeedAlertAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal stopTime As Integer, ByVal oprMode As VoiceBoxService.MainService.EnumSetModePara)
        Me.CmdLowSpeedAlertAsync(csn, tidList, cmdSrc, stopTime, oprMode, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Lazily creates and reuses the low-speed alert delegates before starting the call.
    ''' </summary>
    Public Overloads Sub CmdLowSpeedAlertAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal stopTime As Integer, ByVal oprMode As VoiceBoxService.MainService.EnumSetModePara, ByVal userState As Object)
        If (Me.onBeginCmdLowSpeedAlertDelegate Is Nothing) Then
            Me.onBeginCmdLowSpeedAlertDelegate = AddressOf Me.OnBeginCmdLowSpeedAlert
        End If
        If (Me.onEndCmdLowSpeedAlertDelegate Is Nothing) Then
            Me.onEndCmdLowSpeedAlertDelegate = AddressOf Me.OnEndCmdLowSpeedAlert
        End If
        If (Me.onCmdLowSpeedAlertCompletedDelegate Is Nothing) Then
            Me.onCmdLowSpeedAlertCompletedDelegate = AddressOf Me.OnCmdLowSpeedAlertCompleted
        End If
        ' Packs {csn, tidList, cmdSrc, stopTime, oprMode} in the order OnBeginCmdLowSpeedAlert
        ' reads them by index.
        MyBase.InvokeAsync(Me.onBeginCmdLowSpeedAlertDelegate, New Object() {csn, tidList, cmdSrc, stopTime, oprMode}, Me.onEndCmdLowSpeedAlertDelegate, Me.onCmdLowSpeedAlertCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-contract entry point for the long-stop alert command. It hands the request to the
    ''' channel as is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function CmdStopLongTimeAlert(ByVal request As VoiceBoxService.MainService.CmdStopLongTimeAlertRequest) As VoiceBoxService.MainService.CmdStopLongTimeAlertResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdStopLongTimeAlert
        Return MyBase.Channel.CmdStopLongTimeAlert(request)
    End Function
    
    ''' <summary>
    ''' Builds a CmdStopLongTimeAlertRequest with the same five fields as the low-speed alert and
    ''' returns CmdStopLongTimeAlertResult from the reply.
    ''' </summary>
    Public Function CmdStopLongTimeAlert(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal stopTime As Integer, ByVal oprMode As VoiceBoxService.MainService.EnumSetModePara) As String
        Dim inValue As VoiceBoxService.MainService.CmdStopLongTimeAlertRequest = New VoiceBoxService.MainService.CmdStopLongTimeAlertRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdStopLongTimeAlertRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.stopTime = stopTime
        inValue.Body.oprMode = oprMode
        ' Blocks on the interface implementation until the long-stop alert reply arrives.
        Dim retVal As VoiceBoxService.MainService.CmdStopLongTimeAlertResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdStopLongTimeAlert(inValue)
        Return retVal.Body.CmdStopLongTimeAlertResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdStopLongTimeAlert(ByVal request As VoiceBoxService.MainService.CmdStopLongTimeAlertRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdStopLongTimeAlert
        Return MyBase.Channel.BeginCmdStopLongTimeAlert(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat-argument Begin for the long-stop alert. The caller owns the returned IAsyncResult and
    ''' must end it with EndCmdStopLongTimeAlert.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdStopLongTimeAlert(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal stopTime As Integer, ByVal oprMode As VoiceBoxService.MainService.EnumSetModePara, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdStopLongTimeAlertRequest = New VoiceBoxService.MainService.CmdStopLongTimeAlertRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdStopLongTimeAlertRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.stopTime = stopTime
        inValue.Body.oprMode = oprMode
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdStopLongTimeAlert(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed interface implementation that returns the raw long-stop alert response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndCmdStopLongTimeAlert(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdStopLongTimeAlertResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdStopLongTimeAlert
        Return MyBase.Channel.EndCmdStopLongTimeAlert(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function EndCmdStopLongTimeAlert(ByVal result As System.IAsyncResult) As String
        ' The interface cast reaches the renamed End method; calling EndCmdStopLongTimeAlert
        ' directly would recurse into this method.
        Dim retVal As VoiceBoxService.MainService.CmdStopLongTimeAlertResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdStopLongTimeAlert(result)
        Return retVal.Body.CmdStopLongTimeAlertResult
    End Function
    
    ''' <summary>
    ''' Unpacks csn, tidList, cmdSrc, stopTime and oprMode from indices 0 to 4, in the same layout
    ''' the low-speed alert uses.
    ''' </summary>
    Private Function OnBeginCmdStopLongTimeAlert(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        Dim stopTime As Integer = CType(inValues(3),Integer)
        Dim oprMode As VoiceBoxService.MainService.EnumSetModePara = CType(inValues(4),VoiceBoxService.MainService.EnumSetModePara)
        Return Me.BeginCmdStopLongTimeAlert(csn, tidList, cmdSrc, stopTime, oprMode, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the long-stop alert result as a one-element Results array.
    ''' </summary>
    Private Function OnEndCmdStopLongTimeAlert(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdStopLongTimeAlert(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises CmdStopLongTimeAlertCompleted with typed args when a handler is attached; otherwise
    ''' the outcome is dropped.
    ''' </summary>
    Private Sub OnCmdStopLongTimeAlertCompleted(ByVal state As Object)
        If (Not (Me.CmdStopLongTimeAlertCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdStopLongTimeAlertCompleted(Me, New VoiceBoxService.MainService.CmdStopLongTimeAlertCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub CmdStopLongTimeAlertAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal stopTime As Integer, ByVal oprMode As VoiceBoxService.MainService.EnumSetModePara)
        ' Forwards with CType(Nothing, Object) as userState, so the call binds to the overload
        ' that takes a user state object.
        Me.CmdStopLongTimeAlertAsync(csn, tidList, cmdSrc, stopTime, oprMode, CType(Nothing,Object))
    End Sub
    
End Class

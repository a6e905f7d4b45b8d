' Wraps five operations of the MainServiceSoap contract (GetFiveDataByDocNumProject,
' GetSignedFailedFiveDataListByOa, GetFiveDataByDocNumForTrack, GetLastPlanetDataByTid and
' GetFiveDataByDocNum) in three calling styles each: blocking, Begin/End, and event-based Async.
' Every style copies plain string arguments into a new request object with a new body, sends it
' through the interface member that forwards to the ClientBase channel, and unwraps the single
' string result from the response body. The event-based style hands cached delegates to
' ClientBase.InvokeAsync, which runs the OnBegin helper, then the OnEnd helper, then the
' OnCompleted helper that raises the matching Completed event. Those delegate fields are filled on
' the first Async call of each operation and are reused for the life of the client instance.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Public and named like the interface member, so it overloads the string-based
    ''' GetFiveDataByDocNumProject below. It passes the request straight to the channel, and WCF
    ''' communication, fault or timeout exceptions propagate unchanged to the caller.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function GetFiveDataByDocNumProject(ByVal request As VoiceBoxService.MainService.GetFiveDataByDocNumProjectRequest) As VoiceBoxService.MainService.GetFiveDataByDocNumProjectResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetFiveDataByDocNumProject
        Return MyBase.Channel.GetFiveDataByDocNumProject(request)
    End Function
    
    ''' <summary>
    ''' Blocking call: both strings go into a new request body, unchecked, so Nothing is sent as is.
    ''' The caller waits until the channel returns the response, then gets the result string or an
    ''' exception.
    ''' </summary>
    Public Function GetFiveDataByDocNumProject(ByVal docNum As String, ByVal oa As String) As String
        Dim inValue As VoiceBoxService.MainService.GetFiveDataByDocNumProjectRequest = New VoiceBoxService.MainService.GetFiveDataByDocNumProjectRequest()
        inValue.Body = New VoiceBoxService.MainService.GetFiveDataByDocNumProjectRequestBody()
        inValue.Body.docNum = docNum
        inValue.Body.oa = oa
        ' Calling through the interface reaches whichever member carries the Implements clause, so
        ' this line works the same even where that member is private or named differently, as in
        ' the other operations here.
        Dim retVal As VoiceBoxService.MainService.GetFiveDataByDocNumProjectResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetFiveDataByDocNumProject(inValue)
        ' The body is read without a Nothing check, so a response that arrives without a body
        ' raises NullReferenceException here rather than returning Nothing.
        Return retVal.Body.GetFiveDataByDocNumProjectResult
    End Function
    
    ''' <summary>
    ''' Starts the call on the channel and returns at once. The returned IAsyncResult has to be
    ''' passed back to the End method of this same client to collect the response or the exception.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginGetFiveDataByDocNumProject(ByVal request As VoiceBoxService.MainService.GetFiveDataByDocNumProjectRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetFiveDataByDocNumProject
        Return MyBase.Channel.BeginGetFiveDataByDocNumProject(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Same request building as the blocking overload. The callback runs when the channel
    ''' completes, and asyncState is carried on the returned IAsyncResult so the callback can
    ''' recover its context.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginGetFiveDataByDocNumProject(ByVal docNum As String, ByVal oa As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetFiveDataByDocNumProjectRequest = New VoiceBoxService.MainService.GetFiveDataByDocNumProjectRequest()
        inValue.Body = New VoiceBoxService.MainService.GetFiveDataByDocNumProjectRequestBody()
        inValue.Body.docNum = docNum
        inValue.Body.oa = oa
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetFiveDataByDocNumProject(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Holds the only channel call for the End step. The private member below carries the
    ''' Implements clause and forwards here, so both the typed and the string-returning End end up
    ''' at this method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndGetFiveDataByDocNumProject(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetFiveDataByDocNumProjectResponse
        Return MyBase.Channel.EndGetFiveDataByDocNumProject(result)
    End Function
    
    ''' <summary>
    ''' Private, so callers reach it only through the MainServiceSoap interface, which is how the
    ''' string-based End method below gets here.
    ''' </summary>
    Private Function VoiceBoxService_MainService_MainServiceSoap_EndGetFiveDataByDocNumProject(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetFiveDataByDocNumProjectResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetFiveDataByDocNumProject
        Return Me.MainService_MainServiceSoap_EndGetFiveDataByDocNumProject(result)
    End Function
    
    ''' <summary>
    ''' Needs the IAsyncResult from a BeginGetFiveDataByDocNumProject call on this client. Any error
    ''' from the remote call is raised here, not in Begin.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndGetFiveDataByDocNumProject(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetFiveDataByDocNumProjectResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetFiveDataByDocNumProject(result)
        Return retVal.Body.GetFiveDataByDocNumProjectResult
    End Function
    
    ''' <summary>
    ''' Runs inside InvokeAsync. It reads the arguments by position, so for
    ''' GetFiveDataByDocNumProjectAsync("D1", "X") inValues is {"D1", "X"}: index 0 becomes docNum
    ''' and index 1 becomes oa. Under Option Strict the CType is required, and a non-String element
    ''' would raise InvalidCastException.
    ''' </summary>
    Private Function OnBeginGetFiveDataByDocNumProject(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim docNum As String = CType(inValues(0),String)
        Dim oa As String = CType(inValues(1),String)
        Return Me.BeginGetFiveDataByDocNumProject(docNum, oa, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the single result in a one-element array. ClientBase exposes that array as e.Results
    ''' in the completion callback, where the result sits at index 0.
    ''' </summary>
    Private Function OnEndGetFiveDataByDocNumProject(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetFiveDataByDocNumProject(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' ClientBase calls this once the End step has run, passing its InvokeAsyncCompletedEventArgs
    ''' as state. Testing the event's backing field first means no event args are built when nobody
    ''' has subscribed.
    ''' </summary>
    Private Sub OnGetFiveDataByDocNumProjectCompleted(ByVal state As Object)
        If (Not (Me.GetFiveDataByDocNumProjectCompletedEvent) Is Nothing) Then
            ' The cast holds because InvokeAsync always supplies its own completed-args type as
            ' the state for this callback.
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Error, Cancelled and UserState are copied across unchanged, so a handler can match
            ' the event to its call through the userState it passed.
            RaiseEvent GetFiveDataByDocNumProjectCompleted(Me, New GetFiveDataByDocNumProjectCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as userState, so handlers cannot tell apart several of these calls running at
    ''' once.
    ''' </summary>
    Public Overloads Sub GetFiveDataByDocNumProjectAsync(ByVal docNum As String, ByVal oa As String)
        Me.GetFiveDataByDocNumProjectAsync(docNum, oa, Nothing)
    End Sub
    
    ''' <summary>
    ''' Each delegate is created on first use and then kept. Two threads racing on a first call
    ''' would both store an equivalent delegate, so the later assignment changes nothing.
    ''' </summary>
    Public Overloads Sub GetFiveDataByDocNumProjectAsync(ByVal docNum As String, ByVal oa As String, ByVal userState As Object)
        If (Me.onBeginGetFiveDataByDocNumProjectDelegate Is Nothing) Then
            Me.onBeginGetFiveDataByDocNumProjectDelegate = AddressOf Me.OnBeginGetFiveDataByDocNumProject
        End If
        If (Me.onEndGetFiveDataByDocNumProjectDelegate Is Nothing) Then
            Me.onEndGetFiveDataByDocNumProjectDelegate = AddressOf Me.OnEndGetFiveDataByDocNumProject
        End If
        If (Me.onGetFiveDataByDocNumProjectCompletedDelegate Is Nothing) Then
            Me.onGetFiveDataByDocNumProjectCompletedDelegate = AddressOf Me.OnGetFiveDataByDocNumProjectCompleted
        End If
        ' The array order here must match the indexes read in OnBeginGetFiveDataByDocNumProject.
        ' Adding a parameter means changing both places together.
        MyBase.InvokeAsync(Me.onBeginGetFiveDataByDocNumProjectDelegate, New Object() {docNum, oa}, Me.onEndGetFiveDataByDocNumProjectDelegate, Me.onGetFiveDataByDocNumProjectCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Does the only channel call for the blocking GetSignedFailedFiveDataListByOa. The private
    ''' member below is the interface implementation that forwards here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_GetSignedFailedFiveDataListByOa(ByVal request As VoiceBoxService.MainService.GetSignedFailedFiveDataListByOaRequest) As VoiceBoxService.MainService.GetSignedFailedFiveDataListByOaResponse
        Return MyBase.Channel.GetSignedFailedFiveDataListByOa(request)
    End Function
    
    ''' <summary>
    ''' Private and reachable only by casting the client to MainServiceSoap, which the string
    ''' overload does.
    ''' </summary>
    Private Function VoiceBoxService_MainService_MainServiceSoap_GetSignedFailedFiveDataListByOa(ByVal request As VoiceBoxService.MainService.GetSignedFailedFiveDataListByOaRequest) As VoiceBoxService.MainService.GetSignedFailedFiveDataListByOaResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetSignedFailedFiveDataListByOa
        Return Me.MainService_MainServiceSoap_GetSignedFailedFiveDataListByOa(request)
    End Function
    
    ''' <summary>
    ''' Takes only oa. The request body carries no docNum, unlike the three GetFiveData operations.
    ''' </summary>
    Public Function GetSignedFailedFiveDataListByOa(ByVal oa As String) As String
        Dim inValue As VoiceBoxService.MainService.GetSignedFailedFiveDataListByOaRequest = New VoiceBoxService.MainService.GetSignedFailedFiveDataListByOaRequest()
        inValue.Body = New VoiceBoxService.MainService.GetSignedFailedFiveDataListByOaRequestBody()
        inValue.Body.oa = oa
        Dim retVal As VoiceBoxService.MainService.GetSignedFailedFiveDataListByOaResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetSignedFailedFiveDataListByOa(inValue)
        ' Reads the result string from the body without checking it, so a response with no body
        ' raises NullReferenceException here.
        Return retVal.Body.GetSignedFailedFiveDataListByOaResult
    End Function
    
    ''' <summary>
    ''' Public (Advanced) entry for starting the call with a prebuilt request. It goes straight to
    ''' the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_BeginGetSignedFailedFiveDataListByOa(ByVal request As VoiceBoxService.MainService.GetSignedFailedFiveDataListByOaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return MyBase.Channel.BeginGetSignedFailedFiveDataListByOa(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Implements the interface Begin member by forwarding. Casting the client to MainServiceSoap
    ''' lands here.
    ''' </summary>
    Private Function VoiceBoxService_MainService_MainServiceSoap_BeginGetSignedFailedFiveDataListByOa(ByVal request As VoiceBoxService.MainService.GetSignedFailedFiveDataListByOaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetSignedFailedFiveDataListByOa
        Return Me.MainService_MainServiceSoap_BeginGetSignedFailedFiveDataListByOa(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the one-field request and starts the call through the interface. The result must be
    ''' collected with EndGetSignedFailedFiveDataListByOa on this client.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginGetSignedFailedFiveDataListByOa(ByVal oa As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetSignedFailedFiveDataListByOaRequest = New VoiceBoxService.MainService.GetSignedFailedFiveDataListByOaRequest()
        inValue.Body = New VoiceBoxService.MainService.GetSignedFailedFiveDataListByOaRequestBody()
        inValue.Body.oa = oa
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetSignedFailedFiveDataListByOa(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the channel call, and errors from the remote call surface here. It returns the
    ''' typed response rather than the bare string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndGetSignedFailedFiveDataListByOa(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetSignedFailedFiveDataListByOaResponse
        Return MyBase.Channel.EndGetSignedFailedFiveDataListByOa(result)
    End Function
    
    ''' <summary>
    ''' Forwarding implementation of the interface End member, reached from the string-returning End
    ''' below.
    ''' </summary>
    Private Function VoiceBoxService_MainService_MainServiceSoap_EndGetSignedFailedFiveDataListByOa(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetSignedFailedFiveDataListByOaResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetSignedFailedFiveDataListByOa
        Return Me.MainService_MainServiceSoap_EndGetSignedFailedFiveDataListByOa(result)
    End Function
    
    ''' <summary>
    ''' Unwraps the response body to the result string, which is also what
    ''' OnEndGetSignedFailedFiveDataListByOa passes on to the Completed event.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndGetSignedFailedFiveDataListByOa(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetSignedFailedFiveDataListByOaResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetSignedFailedFiveDataListByOa(result)
        Return retVal.Body.GetSignedFailedFiveDataListByOaResult
    End Function
    
    ''' <summary>
    ''' Takes one argument from position 0 of the array built in
    ''' GetSignedFailedFiveDataListByOaAsync, so that array must hold oa first.
    ''' </summary>
    Private Function OnBeginGetSignedFailedFiveDataListByOa(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim oa As String = CType(inValues(0),String)
        Return Me.BeginGetSignedFailedFiveDataListByOa(oa, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Puts the result in a one-element array so the completion handler can read it from e.Results
    ''' at index 0.
    ''' </summary>
    Private Function OnEndGetSignedFailedFiveDataListByOa(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetSignedFailedFiveDataListByOa(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Converts the generic completion args into GetSignedFailedFiveDataListByOaCompletedEventArgs,
    ''' skipping the work when the event has no handler.
    ''' </summary>
    Private Sub OnGetSignedFailedFiveDataListByOaCompleted(ByVal state As Object)
        If (Not (Me.GetSignedFailedFiveDataListByOaCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetSignedFailedFiveDataListByOaCompleted(Me, New GetSignedFailedFiveDataListByOaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shortcut that sends Nothing as userState.
    ''' </summary>
    Public Overloads Sub GetSignedFailedFiveDataListByOaAsync(ByVal oa As String)
        Me.GetSignedFailedFiveDataListByOaAsync(oa, Nothing)
    End Sub
    
    ''' <summary>
    ''' Three delegates back this operation: begin, end and completed. Each is built at most once
    ''' per client unless two threads race on the very first call.
    ''' </summary>
    Public Overloads Sub GetSignedFailedFiveDataListByOaAsync(ByVal oa As String, ByVal userState As Object)
        If (Me.onBeginGetSignedFailedFiveDataListByOaDelegate Is Nothing) Then
            Me.onBeginGetSignedFailedFiveDataListByOaDelegate = AddressOf Me.OnBeginGetSignedFailedFiveDataListByOa
        End If
        If (Me.onEndGetSignedFailedFiveDataListByOaDelegate Is Nothing) Then
            Me.onEndGetSignedFailedFiveDataListByOaDelegate = AddressOf Me.OnEndGetSignedFailedFiveDataListByOa
        End If
        If (Me.onGetSignedFailedFiveDataListByOaCompletedDelegate Is Nothing) Then
            Me.onGetSignedFailedFiveDataListByOaCompletedDelegate = AddressOf Me.OnGetSignedFailedFiveDataListByOaCompleted
        End If
        ' ClientBase runs the begin delegate with {oa}, then the end delegate, then passes its
        ' completion args to the completed delegate.
        MyBase.InvokeAsync(Me.onBeginGetSignedFailedFiveDataListByOaDelegate, New Object() {oa}, Me.onEndGetSignedFailedFiveDataListByOaDelegate, Me.onGetSignedFailedFiveDataListByOaCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Channel-facing method for the blocking GetFiveDataByDocNumForTrack call. Exceptions from the
    ''' service or transport propagate to whoever called through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_GetFiveDataByDocNumForTrack(ByVal request As VoiceBoxService.MainService.GetFiveDataByDocNumForTrackRequest) As VoiceBoxService.MainService.GetFiveDataByDocNumForTrackResponse
        Return MyBase.Channel.GetFiveDataByDocNumForTrack(request)
    End Function
    
    ''' <summary>
    ''' Private implementation of the interface member. It exists so the public wrapper can reach
    ''' the channel through a MainServiceSoap cast.
    ''' </summary>
    Private Function VoiceBoxService_MainService_MainServiceSoap_GetFiveDataByDocNumForTrack(ByVal request As VoiceBoxService.MainService.GetFiveDataByDocNumForTrackRequest) As VoiceBoxService.MainService.GetFiveDataByDocNumForTrackResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetFiveDataByDocNumForTrack
        Return Me.MainService_MainServiceSoap_GetFiveDataByDocNumForTrack(request)
    End Function
    
    ''' <summary>
    ''' Takes docNum alone, unlike GetFiveDataByDocNumProject, which also sends oa.
    ''' </summary>
    Public Function GetFiveDataByDocNumForTrack(ByVal docNum As String) As String
        Dim inValue As VoiceBoxService.MainService.GetFiveDataByDocNumForTrackRequest = New VoiceBoxService.MainService.GetFiveDataByDocNumForTrackRequest()
        inValue.Body = New VoiceBoxService.MainService.GetFiveDataByDocNumForTrackRequestBody()
        inValue.Body.docNum = docNum
        Dim retVal As VoiceBoxService.MainService.GetFiveDataByDocNumForTrackResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetFiveDataByDocNumForTrack(inValue)
        ' No Nothing check on the body: a missing body raises NullReferenceException instead of
        ' returning an empty result.
        Return retVal.Body.GetFiveDataByDocNumForTrackResult
    End Function
    
    ''' <summary>
    ''' Begins the ForTrack call directly on the channel with a caller-built request.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_BeginGetFiveDataByDocNumForTrack(ByVal request As VoiceBoxService.MainService.GetFiveDataByDocNumForTrackRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return MyBase.Channel.BeginGetFiveDataByDocNumForTrack(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Forwards the interface Begin member to the Advanced method above.
    ''' </summary>
    Private Function VoiceBoxService_MainService_MainServiceSoap_BeginGetFiveDataByDocNumForTrack(ByVal request As VoiceBoxService.MainService.GetFiveDataByDocNumForTrackRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetFiveDataByDocNumForTrack
        Return Me.MainService_MainServiceSoap_BeginGetFiveDataByDocNumForTrack(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packs docNum into a new request and begins the call through the interface. The callback and
    ''' asyncState are handed to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginGetFiveDataByDocNumForTrack(ByVal docNum As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetFiveDataByDocNumForTrackRequest = New VoiceBoxService.MainService.GetFiveDataByDocNumForTrackRequest()
        inValue.Body = New VoiceBoxService.MainService.GetFiveDataByDocNumForTrackRequestBody()
        inValue.Body.docNum = docNum
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetFiveDataByDocNumForTrack(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Ends the ForTrack call on the channel. The IAsyncResult must come from a ForTrack Begin on
    ''' this client.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndGetFiveDataByDocNumForTrack(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetFiveDataByDocNumForTrackResponse
        Return MyBase.Channel.EndGetFiveDataByDocNumForTrack(result)
    End Function
    
    ''' <summary>
    ''' Interface End implementation, reached by the cast in EndGetFiveDataByDocNumForTrack.
    ''' </summary>
    Private Function VoiceBoxService_MainService_MainServiceSoap_EndGetFiveDataByDocNumForTrack(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetFiveDataByDocNumForTrackResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetFiveDataByDocNumForTrack
        Return Me.MainService_MainServiceSoap_EndGetFiveDataByDocNumForTrack(result)
    End Function
    
    ''' <summary>
    ''' Returns only the result string. Any error from the remote call is raised here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndGetFiveDataByDocNumForTrack(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetFiveDataByDocNumForTrackResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetFiveDataByDocNumForTrack(result)
        Return retVal.Body.GetFiveDataByDocNumForTrackResult
    End Function
    
    ''' <summary>
    ''' Reads docNum from position 0, matching the one-element array built in
    ''' GetFiveDataByDocNumForTrackAsync.
    ''' </summary>
    Private Function OnBeginGetFiveDataByDocNumForTrack(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim docNum As String = CType(inValues(0),String)
        Return Me.BeginGetFiveDataByDocNumForTrack(docNum, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the string so ClientBase can hand it on as e.Results.
    ''' </summary>
    Private Function OnEndGetFiveDataByDocNumForTrack(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetFiveDataByDocNumForTrack(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetFiveDataByDocNumForTrackCompleted only when a handler is attached. Otherwise the
    ''' completion is dropped without building event args.
    ''' </summary>
    Private Sub OnGetFiveDataByDocNumForTrackCompleted(ByVal state As Object)
        If (Not (Me.GetFiveDataByDocNumForTrackCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetFiveDataByDocNumForTrackCompleted(Me, New GetFiveDataByDocNumForTrackCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the call with no userState.
    ''' </summary>
    Public Overloads Sub GetFiveDataByDocNumForTrackAsync(ByVal docNum As String)
        Me.GetFiveDataByDocNumForTrackAsync(docNum, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reuses delegates cached by earlier calls. Only the request arguments and userState differ
    ''' between calls.
    ''' </summary>
    Public Overloads Sub GetFiveDataByDocNumForTrackAsync(ByVal docNum As String, ByVal userState As Object)
        If (Me.onBeginGetFiveDataByDocNumForTrackDelegate Is Nothing) Then
            Me.onBeginGetFiveDataByDocNumForTrackDelegate = AddressOf Me.OnBeginGetFiveDataByDocNumForTrack
        End If
        If (Me.onEndGetFiveDataByDocNumForTrackDelegate Is Nothing) Then
            Me.onEndGetFiveDataByDocNumForTrackDelegate = AddressOf Me.OnEndGetFiveDataByDocNumForTrack
        End If
        If (Me.onGetFiveDataByDocNumForTrackCompletedDelegate Is Nothing) Then
            Me.onGetFiveDataByDocNumForTrackCompletedDelegate = AddressOf Me.OnGetFiveDataByDocNumForTrackCompleted
        End If
        ' The single-element array {docNum} is what OnBeginGetFiveDataByDocNumForTrack indexes at
        ' 0.
        MyBase.InvokeAsync(Me.onBeginGetFiveDataByDocNumForTrackDelegate, New Object() {docNum}, Me.onEndGetFiveDataByDocNumForTrackDelegate, Me.onGetFiveDataByDocNumForTrackCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Channel call for GetLastPlanetDataByTid. Its request field is tid, not docNum or oa.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_GetLastPlanetDataByTid(ByVal request As VoiceBoxService.MainService.GetLastPlanetDataByTidRequest) As VoiceBoxService.MainService.GetLastPlanetDataByTidResponse
        Return MyBase.Channel.GetLastPlanetDataByTid(request)
    End Function
    
    ''' <summary>
    ''' Private interface implementation forwarding to the Advanced method above.
    ''' </summary>
    Private Function VoiceBoxService_MainService_MainServiceSoap_GetLastPlanetDataByTid(ByVal request As VoiceBoxService.MainService.GetLastPlanetDataByTidRequest) As VoiceBoxService.MainService.GetLastPlanetDataByTidResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetLastPlanetDataByTid
        Return Me.MainService_MainServiceSoap_GetLastPlanetDataByTid(request)
    End Function
    
    ''' <summary>
    ''' Sends tid exactly as given. Nothing or an empty string is not rejected on the client side.
    ''' </summary>
    Public Function GetLastPlanetDataByTid(ByVal tid As String) As String
        Dim inValue As VoiceBoxService.MainService.GetLastPlanetDataByTidRequest = New VoiceBoxService.MainService.GetLastPlanetDataByTidRequest()
        inValue.Body = New VoiceBoxService.MainService.GetLastPlanetDataByTidRequestBody()
        inValue.Body.tid = tid
        Dim retVal As VoiceBoxService.MainService.GetLastPlanetDataByTidResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetLastPlanetDataByTid(inValue)
        ' The body is read without checking, so a response with no body raises
        ' NullReferenceException.
        Return retVal.Body.GetLastPlanetDataByTidResult
    End Function
    
    ''' <summary>
    ''' Starts GetLastPlanetDataByTid on the channel with a caller-built request.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_BeginGetLastPlanetDataByTid(ByVal request As VoiceBoxService.MainService.GetLastPlanetDataByTidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return MyBase.Channel.BeginGetLastPlanetDataByTid(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Interface Begin implementation, reached by casting the client to MainServiceSoap.
    ''' </summary>
    Private Function VoiceBoxService_MainService_MainServiceSoap_BeginGetLastPlanetDataByTid(ByVal request As VoiceBoxService.MainService.GetLastPlanetDataByTidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetLastPlanetDataByTid
        Return Me.MainService_MainServiceSoap_BeginGetLastPlanetDataByTid(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the tid request and starts the call. The returned IAsyncResult must go to
    ''' EndGetLastPlanetDataByTid on this client.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginGetLastPlanetDataByTid(ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetLastPlanetDataByTidRequest = New VoiceBoxService.MainService.GetLastPlanetDataByTidRequest()
        inValue.Body = New VoiceBoxService.MainService.GetLastPlanetDataByTidRequestBody()
        inValue.Body.tid = tid
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetLastPlanetDataByTid(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Finishes the GetLastPlanetDataByTid call on the channel and returns the typed response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndGetLastPlanetDataByTid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetLastPlanetDataByTidResponse
        Return MyBase.Channel.EndGetLastPlanetDataByTid(result)
    End Function
    
    ''' <summary>
    ''' Interface End implementation forwarding to the Advanced method above.
    ''' </summary>
    Private Function VoiceBoxService_MainService_MainServiceSoap_EndGetLastPlanetDataByTid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetLastPlanetDataByTidResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetLastPlanetDataByTid
        Return Me.MainService_MainServiceSoap_EndGetLastPlanetDataByTid(result)
    End Function
    
    ''' <summary>
    ''' Unwraps the response to the result string. Exceptions from the remote call surface here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndGetLastPlanetDataByTid(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetLastPlanetDataByTidResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetLastPlanetDataByTid(result)
        Return retVal.Body.GetLastPlanetDataByTidResult
    End Function
    
    ''' <summary>
    ''' Reads tid from index 0 of the array supplied by GetLastPlanetDataByTidAsync.
    ''' </summary>
    Private Function OnBeginGetLastPlanetDataByTid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim tid As String = CType(inValues(0),String)
        Return Me.BeginGetLastPlanetDataByTid(tid, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' A one-element array so the result sits at e.Results(0) in the completion args.
    ''' </summary>
    Private Function OnEndGetLastPlanetDataByTid(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetLastPlanetDataByTid(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Turns the generic completion args into GetLastPlanetDataByTidCompletedEventArgs, and only
    ''' when a handler is attached.
    ''' </summary>
    Private Sub OnGetLastPlanetDataByTidCompleted(ByVal state As Object)
        If (Not (Me.GetLastPlanetDataByTidCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetLastPlanetDataByTidCompleted(Me, New GetLastPlanetDataByTidCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload that passes Nothing for userState.
    ''' </summary>
    Public Overloads Sub GetLastPlanetDataByTidAsync(ByVal tid As String)
        Me.GetLastPlanetDataByTidAsync(tid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the begin, end and completed delegates on the first call and keeps them for later
    ''' ones.
    ''' </summary>
    Public Overloads Sub GetLastPlanetDataByTidAsync(ByVal tid As String, ByVal userState As Object)
        If (Me.onBeginGetLastPlanetDataByTidDelegate Is Nothing) Then
            Me.onBeginGetLastPlanetDataByTidDelegate = AddressOf Me.OnBeginGetLastPlanetDataByTid
        End If
        If (Me.onEndGetLastPlanetDataByTidDelegate Is Nothing) Then
            Me.onEndGetLastPlanetDataByTidDelegate = AddressOf Me.OnEndGetLastPlanetDataByTid
        End If
        If (Me.onGetLastPlanetDataByTidCompletedDelegate Is Nothing) Then
            Me.onGetLastPlanetDataByTidCompletedDelegate = AddressOf Me.OnGetLastPlanetDataByTidCompleted
        End If
        ' Starts the event-based call. The array {tid} must stay in step with
        ' OnBeginGetLastPlanetDataByTid.
        MyBase.InvokeAsync(Me.onBeginGetLastPlanetDataByTidDelegate, New Object() {tid}, Me.onEndGetLastPlanetDataByTidDelegate, Me.onGetLastPlanetDataByTidCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Channel call for GetFiveDataByDocNum, which takes docNum only.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_GetFiveDataByDocNum(ByVal request As VoiceBoxService.MainService.GetFiveDataByDocNumRequest) As VoiceBoxService.MainService.GetFiveDataByDocNumResponse
        Return MyBase.Channel.GetFiveDataByDocNum(request)
    End Function
    
    ''' <summary>
    ''' Private interface implementation. The blocking wrapper below reaches it through the
    ''' MainServiceSoap cast.
    ''' </summary>
    Private Function VoiceBoxService_MainService_MainServiceSoap_GetFiveDataByDocNum(ByVal request As VoiceBoxService.MainService.GetFiveDataByDocNumRequest) As VoiceBoxService.MainService.GetFiveDataByDocNumResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetFiveDataByDocNum
        Return Me.MainService_MainServiceSoap_GetFiveDataByDocNum(request)
    End Function
    
    ''' <summary>
    ''' Builds a one-field request from docNum and waits for the result string.
    ''' </summary>
    Public Function GetFiveDataByDocNum(ByVal docNum As String) As String
        Dim inValue As VoiceBoxService.MainService.GetFiveDataByDocNumRequest = New VoiceBoxService.MainService.GetFiveDataByDocNumRequest()
        inValue.Body = New VoiceBoxService.MainService.GetFiveDataByDocNumRequestBody()
        inValue.Body.docNum = docNum
        Dim retVal As VoiceBoxService.MainService.GetFiveDataByDocNumResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetFiveDataByDocNum(inValue)
        ' A response without a body raises NullReferenceException here.
        Return retVal.Body.GetFiveDataByDocNumResult
    End Function
    
    ''' <summary>
    ''' Starts GetFiveDataByDocNum on the channel using a caller-built request.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_BeginGetFiveDataByDocNum(ByVal request As VoiceBoxService.MainService.GetFiveDataByDocNumRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return MyBase.Channel.BeginGetFiveDataByDocNum(request, callback, asyncState)
    End Function
    
    Private Function VoiceBoxService_MainService_MainServiceSoap_BeginGetFiveDataByDocNum(ByVal request As VoiceBoxService.MainService.GetFiveDataByDocNumRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetFiveDataByDocNum
        Return Me.MainService_MainServiceSoap_BeginGetFiveDataByDocNum(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the docNum request and starts the call through the interface. Pair it with
    ''' EndGetFiveDataByDocNum on this client.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginGetFiveDataByDocNum(ByVal docNum As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetFiveDataByDocNumRequest = New VoiceBoxService.MainService.GetFiveDataByDocNumRequest()
        inValue.Body = New VoiceBoxService.MainService.GetFiveDataByDocNumRequestBody()
        inValue.Body.docNum = docNum
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetFiveDataByDocNum(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Finishes the GetFiveDataByDocNum call on the channel and returns the typed response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndGetFiveDataByDocNum(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetFiveDataByDocNumResponse
        Return MyBase.Channel.EndGetFiveDataByDocNum(result)
    End Function
    
    ''' <summary>
    ''' Interface End implementation forwarding to the Advanced method above.
    ''' </summary>
    Private Function VoiceBoxService_MainService_MainServiceSoap_EndGetFiveDataByDocNum(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetFiveDataByDocNumResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetFiveDataByDocNum
        Return Me.MainService_MainServiceSoap_EndGetFiveDataByDocNum(result)
    End Function
    
    ''' <summary>
    ''' Returns the result string, and errors from the remote call are raised here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndGetFiveDataByDocNum(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetFiveDataByDocNumResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetFiveDataByDocNum(result)
        Return retVal.Body.GetFiveDataByDocNumResult
    End Function
    
    ''' <summary>
    ''' Reads docNum from index 0 of the array built in GetFiveDataByDocNumAsync.
    ''' </summary>
    Private Function OnBeginGetFiveDataByDocNum(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim docNum As String = CType(inValues(0),String)
        Return Me.BeginGetFiveDataByDocNum(docNum, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the result so the completion args carry it at e.Results(0).
    ''' </summary>
    Private Function OnEndGetFiveDataByDocNum(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetFiveDataByDocNum(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetFiveDataByDocNumCompleted with the result, error, cancel flag and userState, but
    ''' only when a handler is attached.
    ''' </summary>
    Private Sub OnGetFiveDataByDocNumCompleted(ByVal state As Object)
        If (Not (Me.GetFiveDataByDocNumCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetFiveDataByDocNumCompleted(Me, New GetFiveDataByDocNumCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub GetFiveDataByDocNumAsync(ByVal docNum As String)
        Me.GetFiveDataByDocNumAsync(docNum, Nothing)
    End Sub
    
    ''' <summary>
    ''' The cached delegates are shared by every GetFiveDataByDocNumAsync call on this client.
    ''' </summary>
    Public Overloads Sub GetFiveDataByDocNumAsync(ByVal docNum As String, ByVal userState As Object)
        If (Me.onBeginGetFiveDataByDocNumDelegate Is Nothing) Then
            Me.onBeginGetFiveDataByDocNumDelegate = AddressOf Me.OnBeginGetFiveDataByDocNum
        End If
        If (Me.onEndGetFiveDataByDocNumDelegate Is Nothing) Then
            Me.onEndGetFiveDataByDocNumDelegate = AddressOf Me.OnEndGetFiveDataByDocNum
        End If
        If (Me.onGetFiveDataByDocNumCompletedDelegate Is Nothing) Then
            Me.onGetFiveDataByDocNumCompletedDelegate = AddressOf Me.OnGetFiveDataByDocNumCompleted
        End If
        ' Hands ClientBase the begin delegate, {docNum}, the end delegate and the completed
        ' delegate. The array order must match OnBeginGetFiveDataByDocNum.
        MyBase.InvokeAsync(Me.onBeginGetFiveDataByDocNumDelegate, New Object() {docNum}, Me.onEndGetFiveDataByDocNumDelegate, Me.onGetFiveDataByDocNumCompletedDelegate, userState)
    End Sub
    
End Class

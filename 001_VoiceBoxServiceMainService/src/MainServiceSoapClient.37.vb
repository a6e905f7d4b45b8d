' Wraps the service operations ExportAllUserinfoInCurrentUser, GetAllUnRegisterVehicles,
' SyncUsersObjects, FiveDataSearchSender and FiveDataSearchSendAddr, plus the event-based start of
' MoveUsersToOther, on a WCF ClientBase channel. Each of the five full operations can be called
' three ways: a blocking call, a Begin/End pair, or an Async method that reports through a
' Completed event. The typed public methods copy their scalar arguments into a new request message
' Body. They call through the MainServiceSoap interface to a member that forwards the message to
' MyBase.Channel, then read the string result out of the response Body. The Async methods pass
' their arguments as an Object array to ClientBase.InvokeAsync together with three cached
' delegates (begin, end, completed), so the packing order in each Async method and the unpacking
' indexes in its OnBegin handler must stay in step.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Starts MoveUsersToOther without blocking. The three arguments travel in the order csn,
    ''' centersnSrcStrList, dstCsn, and the begin handler bound below must read them back at indexes
    ''' 0, 1 and 2. The outcome arrives through the completion handler rather than a return value.
    ''' </summary>
    Public Overloads Sub MoveUsersToOtherAsync(ByVal csn As Integer, ByVal centersnSrcStrList As String, ByVal dstCsn As Integer, ByVal userState As Object)
        ' Each of the three delegates is built on the first call only and then kept in its field,
        ' so later calls on the same client reuse the same delegate objects.
        If (Me.onBeginMoveUsersToOtherDelegate Is Nothing) Then
            Me.onBeginMoveUsersToOtherDelegate = AddressOf Me.OnBeginMoveUsersToOther
        End If
        If (Me.onEndMoveUsersToOtherDelegate Is Nothing) Then
            Me.onEndMoveUsersToOtherDelegate = AddressOf Me.OnEndMoveUsersToOther
        End If
        If (Me.onMoveUsersToOtherCompletedDelegate Is Nothing) Then
            Me.onMoveUsersToOtherCompletedDelegate = AddressOf Me.OnMoveUsersToOtherCompleted
        End If
        ' InvokeAsync calls the begin delegate with the packed array and calls the end delegate
        ' once the channel completes. It then posts the completion delegate with the results,
        ' error, cancel flag and userState; userState comes back unchanged so a caller can tell
        ' overlapping calls apart.
        MyBase.InvokeAsync(Me.onBeginMoveUsersToOtherDelegate, New Object() {csn, centersnSrcStrList, dstCsn}, Me.onEndMoveUsersToOtherDelegate, Me.onMoveUsersToOtherCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_ExportAllUserinfoInCurrentUser(ByVal request As VoiceBoxService.MainService.ExportAllUserinfoInCurrentUserRequest) As VoiceBoxService.MainService.ExportAllUserinfoInCurrentUserResponse Implements VoiceBoxService.MainService.MainServiceSoap.ExportAllUserinfoInCurrentUser
        ' Interface member that the typed overloads reach through a cast. It passes the whole
        ' request message to the channel, so a fault or transport error raised there propagates to
        ' the caller.
        Return MyBase.Channel.ExportAllUserinfoInCurrentUser(request)
    End Function
    
    '''<remarks/>
    Public Function ExportAllUserinfoInCurrentUser(ByVal csn As Integer) As String
        ' Builds a fresh request and Body on every call. Only csn is set, and no range check
        ' happens here, so a csn of 0 or a negative value is sent as is.
        Dim inValue As VoiceBoxService.MainService.ExportAllUserinfoInCurrentUserRequest = New VoiceBoxService.MainService.ExportAllUserinfoInCurrentUserRequest()
        inValue.Body = New VoiceBoxService.MainService.ExportAllUserinfoInCurrentUserRequestBody()
        inValue.Body.csn = csn
        ' Calling through the MainServiceSoap interface routes to the Implements member above,
        ' which forwards to the channel. The call blocks until the response arrives or an error is
        ' thrown.
        Dim retVal As VoiceBoxService.MainService.ExportAllUserinfoInCurrentUserResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).ExportAllUserinfoInCurrentUser(inValue)
        ' Assumes the response carries a Body. The string is returned exactly as received, whether
        ' it is empty or Nothing.
        Return retVal.Body.ExportAllUserinfoInCurrentUserResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_BeginExportAllUserinfoInCurrentUser(ByVal request As VoiceBoxService.MainService.ExportAllUserinfoInCurrentUserRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginExportAllUserinfoInCurrentUser
        ' Hands callback and asyncState straight to the channel, so the IAsyncResult returned here
        ' is the one the matching End call needs.
        Return MyBase.Channel.BeginExportAllUserinfoInCurrentUser(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginExportAllUserinfoInCurrentUser(ByVal csn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same message shape as the blocking call, so both paths send identical requests for the
        ' same csn.
        Dim inValue As VoiceBoxService.MainService.ExportAllUserinfoInCurrentUserRequest = New VoiceBoxService.MainService.ExportAllUserinfoInCurrentUserRequest()
        inValue.Body = New VoiceBoxService.MainService.ExportAllUserinfoInCurrentUserRequestBody()
        inValue.Body.csn = csn
        ' Returns at once. The caller must later pass this IAsyncResult to
        ' EndExportAllUserinfoInCurrentUser, usually from the callback, to get the string or the
        ' error.
        Return CType(Me, VoiceBoxService.MainService.MainServiceSoap).BeginExportAllUserinfoInCurrentUser(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndExportAllUserinfoInCurrentUser(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.ExportAllUserinfoInCurrentUserResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndExportAllUserinfoInCurrentUser
        ' Completes the channel call and rethrows any failure that happened while the request was
        ' in flight.
        Return MyBase.Channel.EndExportAllUserinfoInCurrentUser(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndExportAllUserinfoInCurrentUser(ByVal result As System.IAsyncResult) As String
        ' Blocks if the operation has not finished yet, then unwraps the string the same way the
        ' blocking method does.
        Dim retVal As VoiceBoxService.MainService.ExportAllUserinfoInCurrentUserResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).EndExportAllUserinfoInCurrentUser(result)
        Return retVal.Body.ExportAllUserinfoInCurrentUserResult
    End Function
    
    ''' <summary>
    ''' Begin handler for InvokeAsync. Index 0 of inValues holds the boxed csn packed by
    ''' ExportAllUserinfoInCurrentUserAsync, and Option Strict On requires the explicit CType to
    ''' unbox it.
    ''' </summary>
    Private Function OnBeginExportAllUserinfoInCurrentUser(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0), Integer)
        Return Me.BeginExportAllUserinfoInCurrentUser(csn, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End handler for InvokeAsync. Any exception thrown by the End call here is what later shows
    ''' up as e.Error in the completion handler instead of reaching the Async caller.
    ''' </summary>
    Private Function OnEndExportAllUserinfoInCurrentUser(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndExportAllUserinfoInCurrentUser(result)
        ' The string is wrapped in a one-element array because InvokeAsync carries results as
        ' Object(); this array becomes e.Results in the completion handler.
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion handler posted by InvokeAsync. Its state argument is the
    ''' InvokeAsyncCompletedEventArgs holding results, error, cancellation flag and userState.
    ''' </summary>
    Private Sub OnExportAllUserinfoInCurrentUserCompleted(ByVal state As Object)
        ' ExportAllUserinfoInCurrentUserCompletedEvent is the hidden backing field VB keeps for
        ' the event. When nobody has subscribed, the results are dropped and no event args are
        ' built.
        If (Not (Me.ExportAllUserinfoInCurrentUserCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied through unchanged, so a handler
            ' should check Error before using the result.
            RaiseEvent ExportAllUserinfoInCurrentUserCompleted(Me, New ExportAllUserinfoInCurrentUserCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ExportAllUserinfoInCurrentUserAsync(ByVal csn As Integer)
        ' Overload without userState. It passes Nothing, so handlers cannot tell concurrent calls
        ' of this operation apart by state.
        Me.ExportAllUserinfoInCurrentUserAsync(csn, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ExportAllUserinfoInCurrentUserAsync(ByVal csn As Integer, ByVal userState As Object)
        ' Binds the three private handlers on first use. After that the fields are reused, so
        ' every later call goes through the same handler instances.
        If (Me.onBeginExportAllUserinfoInCurrentUserDelegate Is Nothing) Then
            Me.onBeginExportAllUserinfoInCurrentUserDelegate = AddressOf Me.OnBeginExportAllUserinfoInCurrentUser
        End If
        If (Me.onEndExportAllUserinfoInCurrentUserDelegate Is Nothing) Then
            Me.onEndExportAllUserinfoInCurrentUserDelegate = AddressOf Me.OnEndExportAllUserinfoInCurrentUser
        End If
        If (Me.onExportAllUserinfoInCurrentUserCompletedDelegate Is Nothing) Then
            Me.onExportAllUserinfoInCurrentUserCompletedDelegate = AddressOf Me.OnExportAllUserinfoInCurrentUserCompleted
        End If
        ' Packs csn alone. For example, ExportAllUserinfoInCurrentUserAsync(12) sends New Object()
        ' {12}, OnBeginExportAllUserinfoInCurrentUser reads 12 back from index 0, and the returned
        ' string reaches the Completed event.
        MyBase.InvokeAsync(Me.onBeginExportAllUserinfoInCurrentUserDelegate, New Object() {csn}, Me.onEndExportAllUserinfoInCurrentUserDelegate, Me.onExportAllUserinfoInCurrentUserCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_GetAllUnRegisterVehicles(ByVal request As VoiceBoxService.MainService.GetAllUnRegisterVehiclesRequest) As VoiceBoxService.MainService.GetAllUnRegisterVehiclesResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetAllUnRegisterVehicles
        ' Forwards the whole request to the channel; any fault surfaces to whoever called
        ' GetAllUnRegisterVehicles.
        Return MyBase.Channel.GetAllUnRegisterVehicles(request)
    End Function
    
    '''<remarks/>
    Public Function GetAllUnRegisterVehicles(ByVal csn As Integer) As String
        ' The message is built fresh for each call, with csn as its only field.
        Dim inValue As VoiceBoxService.MainService.GetAllUnRegisterVehiclesRequest = New VoiceBoxService.MainService.GetAllUnRegisterVehiclesRequest()
        inValue.Body = New VoiceBoxService.MainService.GetAllUnRegisterVehiclesRequestBody()
        inValue.Body.csn = csn
        ' Goes through the interface so the call lands on the forwarding member above, and blocks
        ' until the reply.
        Dim retVal As VoiceBoxService.MainService.GetAllUnRegisterVehiclesResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).GetAllUnRegisterVehicles(inValue)
        Return retVal.Body.GetAllUnRegisterVehiclesResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_BeginGetAllUnRegisterVehicles(ByVal request As VoiceBoxService.MainService.GetAllUnRegisterVehiclesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetAllUnRegisterVehicles
        ' Channel-level Begin; callback and asyncState pass through untouched, so the callback
        ' sees the same state the caller supplied.
        Return MyBase.Channel.BeginGetAllUnRegisterVehicles(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetAllUnRegisterVehicles(ByVal csn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Builds the same request as GetAllUnRegisterVehicles, so the blocking and Begin/End paths
        ' send identical messages.
        Dim inValue As VoiceBoxService.MainService.GetAllUnRegisterVehiclesRequest = New VoiceBoxService.MainService.GetAllUnRegisterVehiclesRequest()
        inValue.Body = New VoiceBoxService.MainService.GetAllUnRegisterVehiclesRequestBody()
        inValue.Body.csn = csn
        Return CType(Me, VoiceBoxService.MainService.MainServiceSoap).BeginGetAllUnRegisterVehicles(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndGetAllUnRegisterVehicles(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetAllUnRegisterVehiclesResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetAllUnRegisterVehicles
        ' Finishes the channel operation and returns the raw response message, or throws the error
        ' it ended with.
        Return MyBase.Channel.EndGetAllUnRegisterVehicles(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetAllUnRegisterVehicles(ByVal result As System.IAsyncResult) As String
        ' Must receive the IAsyncResult returned by BeginGetAllUnRegisterVehicles. It blocks until
        ' the reply if needed, then returns the result string from the Body.
        Dim retVal As VoiceBoxService.MainService.GetAllUnRegisterVehiclesResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).EndGetAllUnRegisterVehicles(result)
        Return retVal.Body.GetAllUnRegisterVehiclesResult
    End Function
    
    ''' <summary>
    ''' Reads csn from index 0, matching the one-element array packed in
    ''' GetAllUnRegisterVehiclesAsync.
    ''' </summary>
    Private Function OnBeginGetAllUnRegisterVehicles(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0), Integer)
        Return Me.BeginGetAllUnRegisterVehicles(csn, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Boxes the single result string into the Object() shape InvokeAsync expects; its position 0
    ''' is where the event args receive it.
    ''' </summary>
    Private Function OnEndGetAllUnRegisterVehicles(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetAllUnRegisterVehicles(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Runs after InvokeAsync has collected the result or the error, and turns them into the typed
    ''' GetAllUnRegisterVehiclesCompleted event.
    ''' </summary>
    Private Sub OnGetAllUnRegisterVehiclesCompleted(ByVal state As Object)
        If (Not (Me.GetAllUnRegisterVehiclesCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetAllUnRegisterVehiclesCompleted(Me, New GetAllUnRegisterVehiclesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAllUnRegisterVehiclesAsync(ByVal csn As Integer)
        ' Convenience overload that forwards with userState set to Nothing.
        Me.GetAllUnRegisterVehiclesAsync(csn, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAllUnRegisterVehiclesAsync(ByVal csn As Integer, ByVal userState As Object)
        ' Lazily creates and caches the begin, end and completed delegates, so repeated Async
        ' calls do not allocate new ones.
        If (Me.onBeginGetAllUnRegisterVehiclesDelegate Is Nothing) Then
            Me.onBeginGetAllUnRegisterVehiclesDelegate = AddressOf Me.OnBeginGetAllUnRegisterVehicles
        End If
        If (Me.onEndGetAllUnRegisterVehiclesDelegate Is Nothing) Then
            Me.onEndGetAllUnRegisterVehiclesDelegate = AddressOf Me.OnEndGetAllUnRegisterVehicles
        End If
        If (Me.onGetAllUnRegisterVehiclesCompletedDelegate Is Nothing) Then
            Me.onGetAllUnRegisterVehiclesCompletedDelegate = AddressOf Me.OnGetAllUnRegisterVehiclesCompleted
        End If
        ' For example, GetAllUnRegisterVehiclesAsync(3, tag) packs {3}, runs
        ' BeginGetAllUnRegisterVehicles(3, ...), and later raises
        ' GetAllUnRegisterVehiclesCompleted with tag as UserState.
        MyBase.InvokeAsync(Me.onBeginGetAllUnRegisterVehiclesDelegate, New Object() {csn}, Me.onEndGetAllUnRegisterVehiclesDelegate, Me.onGetAllUnRegisterVehiclesCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function SyncUsersObjects(ByVal request As VoiceBoxService.MainService.SyncUsersObjectsRequest) As VoiceBoxService.MainService.SyncUsersObjectsResponse Implements VoiceBoxService.MainService.MainServiceSoap.SyncUsersObjects
        ' Takes the full request message. The three-argument SyncUsersObjects overload below
        ' reaches it through the interface cast; the two overloads differ only in parameter list.
        Return MyBase.Channel.SyncUsersObjects(request)
    End Function
    
    '''<remarks/>
    Public Function SyncUsersObjects(ByVal csn As Integer, ByVal csnSrc As Integer, ByVal dstCsnStr As String) As String
        ' Fills all three Body fields. dstCsnStr is passed through as given, Nothing included,
        ' with no parsing on this side.
        Dim inValue As VoiceBoxService.MainService.SyncUsersObjectsRequest = New VoiceBoxService.MainService.SyncUsersObjectsRequest()
        inValue.Body = New VoiceBoxService.MainService.SyncUsersObjectsRequestBody()
        inValue.Body.csn = csn
        inValue.Body.csnSrc = csnSrc
        inValue.Body.dstCsnStr = dstCsnStr
        ' The interface cast selects the request-message overload rather than this one, sending
        ' the call to the channel.
        Dim retVal As VoiceBoxService.MainService.SyncUsersObjectsResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).SyncUsersObjects(inValue)
        Return retVal.Body.SyncUsersObjectsResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginSyncUsersObjects(ByVal request As VoiceBoxService.MainService.SyncUsersObjectsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginSyncUsersObjects
        ' Interface Begin member. The five-argument overload below builds the message and reaches
        ' this one through the cast.
        Return MyBase.Channel.BeginSyncUsersObjects(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginSyncUsersObjects(ByVal csn As Integer, ByVal csnSrc As Integer, ByVal dstCsnStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Builds the same three-field message as the blocking SyncUsersObjects, so both paths send
        ' identical requests.
        Dim inValue As VoiceBoxService.MainService.SyncUsersObjectsRequest = New VoiceBoxService.MainService.SyncUsersObjectsRequest()
        inValue.Body = New VoiceBoxService.MainService.SyncUsersObjectsRequestBody()
        inValue.Body.csn = csn
        inValue.Body.csnSrc = csnSrc
        inValue.Body.dstCsnStr = dstCsnStr
        ' Returns immediately. The IAsyncResult must later be handed to EndSyncUsersObjects to
        ' obtain the result or the error.
        Return CType(Me, VoiceBoxService.MainService.MainServiceSoap).BeginSyncUsersObjects(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndSyncUsersObjects(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.SyncUsersObjectsResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndSyncUsersObjects
        ' Returns the raw response message for the IAsyncResult begun above, rethrowing any
        ' failure from the channel.
        Return MyBase.Channel.EndSyncUsersObjects(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndSyncUsersObjects(ByVal result As System.IAsyncResult) As String
        ' Unwraps the result string from the Body once the operation has finished, blocking until
        ' then if necessary.
        Dim retVal As VoiceBoxService.MainService.SyncUsersObjectsResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).EndSyncUsersObjects(result)
        Return retVal.Body.SyncUsersObjectsResult
    End Function
    
    ''' <summary>
    ''' Unpacks by position: index 0 is csn, 1 is csnSrc, 2 is dstCsnStr, the same order
    ''' SyncUsersObjectsAsync packs them. Swapping the two Integers in either place would still
    ''' convert cleanly but send the values to the wrong fields.
    ''' </summary>
    Private Function OnBeginSyncUsersObjects(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0), Integer)
        Dim csnSrc As Integer = CType(inValues(1), Integer)
        ' CType of a boxed Nothing gives Nothing, so a dstCsnStr of Nothing reaches the request
        ' unchanged.
        Dim dstCsnStr As String = CType(inValues(2), String)
        Return Me.BeginSyncUsersObjects(csn, csnSrc, dstCsnStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Collects the string result and wraps it as the single element InvokeAsync passes on as
    ''' Results.
    ''' </summary>
    Private Function OnEndSyncUsersObjects(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndSyncUsersObjects(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises SyncUsersObjectsCompleted only when a handler is attached; otherwise the result, and
    ''' any error, is discarded silently.
    ''' </summary>
    Private Sub OnSyncUsersObjectsCompleted(ByVal state As Object)
        If (Not (Me.SyncUsersObjectsCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent SyncUsersObjectsCompleted(Me, New SyncUsersObjectsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SyncUsersObjectsAsync(ByVal csn As Integer, ByVal csnSrc As Integer, ByVal dstCsnStr As String)
        ' Overload that forwards all three arguments with userState Nothing.
        Me.SyncUsersObjectsAsync(csn, csnSrc, dstCsnStr, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SyncUsersObjectsAsync(ByVal csn As Integer, ByVal csnSrc As Integer, ByVal dstCsnStr As String, ByVal userState As Object)
        ' The handler delegates are created once per client instance, on the first Async call of
        ' this operation.
        If (Me.onBeginSyncUsersObjectsDelegate Is Nothing) Then
            Me.onBeginSyncUsersObjectsDelegate = AddressOf Me.OnBeginSyncUsersObjects
        End If
        If (Me.onEndSyncUsersObjectsDelegate Is Nothing) Then
            Me.onEndSyncUsersObjectsDelegate = AddressOf Me.OnEndSyncUsersObjects
        End If
        If (Me.onSyncUsersObjectsCompletedDelegate Is Nothing) Then
            Me.onSyncUsersObjectsCompletedDelegate = AddressOf Me.OnSyncUsersObjectsCompleted
        End If
        ' For example, SyncUsersObjectsAsync(1, 2, "x", Nothing) packs {1, 2, "x"}.
        ' OnBeginSyncUsersObjects then calls BeginSyncUsersObjects(1, 2, "x", ...), and the result
        ' string comes back in the completion event.
        MyBase.InvokeAsync(Me.onBeginSyncUsersObjectsDelegate, New Object() {csn, csnSrc, dstCsnStr}, Me.onEndSyncUsersObjectsDelegate, Me.onSyncUsersObjectsCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function FiveDataSearchSender(ByVal request As VoiceBoxService.MainService.FiveDataSearchSenderRequest) As VoiceBoxService.MainService.FiveDataSearchSenderResponse Implements VoiceBoxService.MainService.MainServiceSoap.FiveDataSearchSender
        ' Interface member for FiveDataSearchSender. It takes the message built by the
        ' two-argument overload of the same name and passes it straight to the channel.
        Return MyBase.Channel.FiveDataSearchSender(request)
    End Function
    
    '''<remarks/>
    Public Function FiveDataSearchSender(ByVal csn As Integer, ByVal senderName As String) As String
        ' Each call gets a new request with csn and senderName; senderName is sent as given, empty
        ' or Nothing included.
        Dim inValue As VoiceBoxService.MainService.FiveDataSearchSenderRequest = New VoiceBoxService.MainService.FiveDataSearchSenderRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataSearchSenderRequestBody()
        inValue.Body.csn = csn
        inValue.Body.senderName = senderName
        Dim retVal As VoiceBoxService.MainService.FiveDataSearchSenderResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).FiveDataSearchSender(inValue)
        ' Returns the Body result string; a response without a Body would make this line throw.
        Return retVal.Body.FiveDataSearchSenderResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginFiveDataSearchSender(ByVal request As VoiceBoxService.MainService.FiveDataSearchSenderRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginFiveDataSearchSender
        ' Interface Begin member, reached from the four-argument overload through the cast.
        Return MyBase.Channel.BeginFiveDataSearchSender(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataSearchSender(ByVal csn As Integer, ByVal senderName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Builds the same message as the blocking FiveDataSearchSender, so the result depends only
        ' on csn and senderName.
        Dim inValue As VoiceBoxService.MainService.FiveDataSearchSenderRequest = New VoiceBoxService.MainService.FiveDataSearchSenderRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataSearchSenderRequestBody()
        inValue.Body.csn = csn
        inValue.Body.senderName = senderName
        Return CType(Me, VoiceBoxService.MainService.MainServiceSoap).BeginFiveDataSearchSender(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndFiveDataSearchSender(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataSearchSenderResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndFiveDataSearchSender
        ' Completes the channel operation for the given IAsyncResult and rethrows any failure.
        Return MyBase.Channel.EndFiveDataSearchSender(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndFiveDataSearchSender(ByVal result As System.IAsyncResult) As String
        ' Pairs with BeginFiveDataSearchSender; it blocks until completion if called early.
        Dim retVal As VoiceBoxService.MainService.FiveDataSearchSenderResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).EndFiveDataSearchSender(result)
        Return retVal.Body.FiveDataSearchSenderResult
    End Function
    
    ''' <summary>
    ''' Index 0 holds csn and index 1 holds senderName, mirroring {csn, senderName} in
    ''' FiveDataSearchSenderAsync.
    ''' </summary>
    Private Function OnBeginFiveDataSearchSender(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0), Integer)
        Dim senderName As String = CType(inValues(1), String)
        Return Me.BeginFiveDataSearchSender(csn, senderName, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the result string in a one-element array for InvokeAsync.
    ''' </summary>
    Private Function OnEndFiveDataSearchSender(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndFiveDataSearchSender(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion handler: it converts the posted state to InvokeAsyncCompletedEventArgs and raises
    ''' FiveDataSearchSenderCompleted, but only when there are subscribers.
    ''' </summary>
    Private Sub OnFiveDataSearchSenderCompleted(ByVal state As Object)
        If (Not (Me.FiveDataSearchSenderCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent FiveDataSearchSenderCompleted(Me, New FiveDataSearchSenderCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FiveDataSearchSenderAsync(ByVal csn As Integer, ByVal senderName As String)
        ' Forwards with userState Nothing.
        Me.FiveDataSearchSenderAsync(csn, senderName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FiveDataSearchSenderAsync(ByVal csn As Integer, ByVal senderName As String, ByVal userState As Object)
        ' Caches the begin, end and completed delegates on the first call, reusing them
        ' afterwards.
        If (Me.onBeginFiveDataSearchSenderDelegate Is Nothing) Then
            Me.onBeginFiveDataSearchSenderDelegate = AddressOf Me.OnBeginFiveDataSearchSender
        End If
        If (Me.onEndFiveDataSearchSenderDelegate Is Nothing) Then
            Me.onEndFiveDataSearchSenderDelegate = AddressOf Me.OnEndFiveDataSearchSender
        End If
        If (Me.onFiveDataSearchSenderCompletedDelegate Is Nothing) Then
            Me.onFiveDataSearchSenderCompletedDelegate = AddressOf Me.OnFiveDataSearchSenderCompleted
        End If
        ' For example, FiveDataSearchSenderAsync(4, "n") packs {4, "n"}, and
        ' OnBeginFiveDataSearchSender reads 4 from index 0 and "n" from index 1.
        MyBase.InvokeAsync(Me.onBeginFiveDataSearchSenderDelegate, New Object() {csn, senderName}, Me.onEndFiveDataSearchSenderDelegate, Me.onFiveDataSearchSenderCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function FiveDataSearchSendAddr(ByVal request As VoiceBoxService.MainService.FiveDataSearchSendAddrRequest) As VoiceBoxService.MainService.FiveDataSearchSendAddrResponse Implements VoiceBoxService.MainService.MainServiceSoap.FiveDataSearchSendAddr
        ' Interface member that sends the FiveDataSearchSendAddr request message to the channel;
        ' errors propagate to the caller.
        Return MyBase.Channel.FiveDataSearchSendAddr(request)
    End Function
    
    '''<remarks/>
    Public Function FiveDataSearchSendAddr(ByVal csn As Integer, ByVal sendAddr As String) As String
        ' Fresh request per call carrying csn and sendAddr, with sendAddr passed through
        ' unchanged.
        Dim inValue As VoiceBoxService.MainService.FiveDataSearchSendAddrRequest = New VoiceBoxService.MainService.FiveDataSearchSendAddrRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataSearchSendAddrRequestBody()
        inValue.Body.csn = csn
        inValue.Body.sendAddr = sendAddr
        Dim retVal As VoiceBoxService.MainService.FiveDataSearchSendAddrResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).FiveDataSearchSendAddr(inValue)
        Return retVal.Body.FiveDataSearchSendAddrResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginFiveDataSearchSendAddr(ByVal request As VoiceBoxService.MainService.FiveDataSearchSendAddrRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginFiveDataSearchSendAddr
        ' Interface Begin member, reached from the four-argument overload below via the interface
        ' cast.
        Return MyBase.Channel.BeginFiveDataSearchSendAddr(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataSearchSendAddr(ByVal csn As Integer, ByVal sendAddr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Builds the same two-field message as the blocking FiveDataSearchSendAddr, then starts
        ' the call without waiting.
        Dim inValue As VoiceBoxService.MainService.FiveDataSearchSendAddrRequest = New VoiceBoxService.MainService.FiveDataSearchSendAddrRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataSearchSendAddrRequestBody()
        inValue.Body.csn = csn
        inValue.Body.sendAddr = sendAddr
        Return CType(Me, VoiceBoxService.MainService.MainServiceSoap).BeginFiveDataSearchSendAddr(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndFiveDataSearchSendAddr(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataSearchSendAddrResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndFiveDataSearchSendAddr
        ' Returns the raw response for the IAsyncResult from BeginFiveDataSearchSendAddr, or
        ' throws the error the call ended with.
        Return MyBase.Channel.EndFiveDataSearchSendAddr(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndFiveDataSearchSendAddr(ByVal result As System.IAsyncResult) As String
        ' Unwraps the Body result string once the channel operation has completed.
        Dim retVal As VoiceBoxService.MainService.FiveDataSearchSendAddrResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).EndFiveDataSearchSendAddr(result)
        Return retVal.Body.FiveDataSearchSendAddrResult
    End Function
    
    ''' <summary>
    ''' Reads csn from index 0 and sendAddr from index 1, matching the {csn, sendAddr} array built
    ''' in FiveDataSearchSendAddrAsync.
    ''' </summary>
    Private Function OnBeginFiveDataSearchSendAddr(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0), Integer)
        Dim sendAddr As String = CType(inValues(1), String)
        Return Me.BeginFiveDataSearchSendAddr(csn, sendAddr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packs the result string as the only element of the results array.
    ''' </summary>
    Private Function OnEndFiveDataSearchSendAddr(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndFiveDataSearchSendAddr(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises FiveDataSearchSendAddrCompleted with the posted results, error, cancel flag and
    ''' userState, provided a handler is attached.
    ''' </summary>
    Private Sub OnFiveDataSearchSendAddrCompleted(ByVal state As Object)
        If (Not (Me.FiveDataSearchSendAddrCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent FiveDataSearchSendAddrCompleted(Me, New FiveDataSearchSendAddrCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FiveDataSearchSendAddrAsync(ByVal csn As Integer, ByVal sendAddr As String)
        ' Forwards with userState Nothing.
        Me.FiveDataSearchSendAddrAsync(csn, sendAddr, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FiveDataSearchSendAddrAsync(ByVal csn As Integer, ByVal sendAddr As String, ByVal userState As Object)
        ' The delegates are built lazily and kept in fields, so each Async call after the first
        ' reuses them.
        If (Me.onBeginFiveDataSearchSendAddrDelegate Is Nothing) Then
            Me.onBeginFiveDataSearchSendAddrDelegate = AddressOf Me.OnBeginFiveDataSearchSendAddr
        End If
        If (Me.onEndFiveDataSearchSendAddrDelegate Is Nothing) Then
            Me.onEndFiveDataSearchSendAddrDelegate = AddressOf Me.OnEndFiveDataSearchSendAddr
        End If
        If (Me.onFiveDataSearchSendAddrCompletedDelegate Is Nothing) Then
            Me.onFiveDataSearchSendAddrCompletedDelegate = AddressOf Me.OnFiveDataSearchSendAddrCompleted
        End If
        ' For example, FiveDataSearchSendAddrAsync(9, "a", tag) packs {9, "a"}, runs
        ' BeginFiveDataSearchSendAddr(9, "a", ...), and later raises
        ' FiveDataSearchSendAddrCompleted with tag as UserState.
        MyBase.InvokeAsync(Me.onBeginFiveDataSearchSendAddrDelegate, New Object() {csn, sendAddr}, Me.onEndFiveDataSearchSendAddrDelegate, Me.onFiveDataSearchSendAddrCompletedDelegate, userState)
    End Sub
    
End Class

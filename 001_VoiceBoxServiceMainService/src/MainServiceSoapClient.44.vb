' Gives callers a typed client for a SOAP service, built on the WCF channel that ClientBase holds.
' Each operation is reached in up to four ways: an interface-implementing method that forwards a
' message-contract request to MyBase.Channel; a public wrapper that builds the request Body from
' plain arguments and returns the single string result; a Begin/End pair that does the same over
' the IAsyncResult pattern; and an event-based XxxAsync method. The event-based path runs through
' ClientBase.InvokeAsync. Arguments packed into an object array reach an OnBegin adapter that
' unpacks them in the same order, the OnEnd adapter wraps the returned string in a one-element
' array, and the OnCompleted adapter raises the matching Completed event. The On*Delegate fields
' belong to each client instance; they are created on first use and reused by later calls.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.ServiceModel



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Starts the event-based batch-add call and returns at once. csn and urlStr are boxed into an
    ''' object array by position, csn at index 0 and urlStr at index 1, the same packing the other
    ''' operations in this class use, so the begin adapter has to read them back at those indexes.
    ''' userState travels with the call to the completion event unchanged.
    ''' </summary>
    Public Overloads Sub AddUsersBatchAsync(ByVal csn As Integer, ByVal urlStr As String, ByVal userState As Object)
        ' Each of the three delegate fields is assigned with AddressOf only while it is still
        ' Nothing. The first call creates the delegate and later calls on the same client reuse it
        ' instead of allocating a new one each time.
        If (Me.onBeginAddUsersBatchDelegate Is Nothing) Then
            Me.onBeginAddUsersBatchDelegate = AddressOf Me.OnBeginAddUsersBatch
        End If
        If (Me.onEndAddUsersBatchDelegate Is Nothing) Then
            Me.onEndAddUsersBatchDelegate = AddressOf Me.OnEndAddUsersBatch
        End If
        If (Me.onAddUsersBatchCompletedDelegate Is Nothing) Then
            Me.onAddUsersBatchCompletedDelegate = AddressOf Me.OnAddUsersBatchCompleted
        End If
        ' InvokeAsync calls the begin delegate with the packed values and calls the end delegate
        ' when the reply arrives. It then passes an InvokeAsyncCompletedEventArgs to the
        ' completion delegate through an AsyncOperation created for userState. An exception from
        ' begin or end is caught there and comes back in the args' Error instead of being thrown
        ' from this method.
        MyBase.InvokeAsync(Me.onBeginAddUsersBatchDelegate, New Object() {csn, urlStr}, Me.onEndAddUsersBatchDelegate, Me.onAddUsersBatchCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Implements the interface operation by handing the message-contract request straight to the
    ''' channel proxy. EditorBrowsable Advanced hides it from ordinary member lists, but it can
    ''' still be called. The parameterless overload below reaches it through the interface cast.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function GetHighWayInfo(ByVal request As VoiceBoxService.MainService.GetHighWayInfoRequest) As VoiceBoxService.MainService.GetHighWayInfoResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetHighWayInfo
        Return MyBase.Channel.GetHighWayInfo(request)
    End Function
    
    ''' <summary>
    ''' Synchronous convenience call that blocks until the reply arrives or the channel throws. The
    ''' operation takes no arguments, so the request carries an empty body.
    ''' </summary>
    Public Function GetHighWayInfo() As String
        Dim inValue As VoiceBoxService.MainService.GetHighWayInfoRequest = New VoiceBoxService.MainService.GetHighWayInfoRequest()
        ' An empty body object is still attached, so this request matches every other request in
        ' this class: each is sent with a Body that is not Nothing.
        inValue.Body = New VoiceBoxService.MainService.GetHighWayInfoRequestBody()
        ' Casting Me to MainServiceSoap dispatches to whichever method implements the interface
        ' member. The public wrappers therefore work whatever names those implementing methods
        ' carry.
        Dim retVal As VoiceBoxService.MainService.GetHighWayInfoResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).GetHighWayInfo(inValue)
        ' The caller gets only the result string. The response wrapper is dropped here.
        Return retVal.Body.GetHighWayInfoResult
    End Function
    
    ''' <summary>
    ''' Starts the call with a request the caller has already built. The returned IAsyncResult
    ''' belongs to the channel and must be finished by the matching End member of the interface.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function BeginGetHighWayInfo(ByVal request As VoiceBoxService.MainService.GetHighWayInfoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetHighWayInfo
        Return MyBase.Channel.BeginGetHighWayInfo(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the same empty-body request as the synchronous call and starts it. callback and
    ''' asyncState pass through untouched, and the returned IAsyncResult must later go to
    ''' EndGetHighWayInfo.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function BeginGetHighWayInfo(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetHighWayInfoRequest = New VoiceBoxService.MainService.GetHighWayInfoRequest()
        inValue.Body = New VoiceBoxService.MainService.GetHighWayInfoRequestBody()
        Return CType(Me, VoiceBoxService.MainService.MainServiceSoap).BeginGetHighWayInfo(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The prefixed name lets this method implement the interface's EndGetHighWayInfo while the
    ''' public EndGetHighWayInfo keeps the plain name. The two have the same parameter list and
    ''' differ only in return type, which VB cannot overload on.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndGetHighWayInfo(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetHighWayInfoResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetHighWayInfo
        Return MyBase.Channel.EndGetHighWayInfo(result)
    End Function
    
    ''' <summary>
    ''' Finishes a call started by either BeginGetHighWayInfo overload and unwraps the string. A
    ''' fault from the service surfaces when End is called here, not at Begin.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function EndGetHighWayInfo(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetHighWayInfoResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).EndGetHighWayInfo(result)
        Return retVal.Body.GetHighWayInfoResult
    End Function
    
    ''' <summary>
    ''' Begin adapter handed to InvokeAsync. inValues is ignored because GetHighWayInfoAsync passes
    ''' Nothing for it: there are no arguments to unpack.
    ''' </summary>
    Private Function OnBeginGetHighWayInfo(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginGetHighWayInfo(callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End adapter that wraps the single string in a one-element array. InvokeAsync passes that
    ''' array on as the Results of the completion args.
    ''' </summary>
    Private Function OnEndGetHighWayInfo(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetHighWayInfo(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion adapter that InvokeAsync runs with an InvokeAsyncCompletedEventArgs as its state.
    ''' It rebuilds the operation-specific event args from Results, Error, Cancelled and UserState.
    ''' </summary>
    Private Sub OnGetHighWayInfoCompleted(ByVal state As Object)
        ' GetHighWayInfoCompletedEvent is the backing field VB creates for the
        ' GetHighWayInfoCompleted event. Testing it for Nothing skips the cast and the args
        ' allocation when no handler is attached.
        If (Not (Me.GetHighWayInfoCompletedEvent) Is Nothing) Then
            ' state arrives typed as Object, and Option Strict On forbids implicit narrowing, so
            ' an explicit CType is required.
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' When the call failed, e.Error carries the exception and e.Results is passed along as
            ' InvokeAsync left it. Handlers should check Error before reading the result.
            RaiseEvent GetHighWayInfoCompleted(Me, New VoiceBoxService.MainService.GetHighWayInfoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shortcut that passes Nothing as userState. If two calls started this way overlap, their
    ''' handlers cannot tell them apart by UserState.
    ''' </summary>
    Public Overloads Sub GetHighWayInfoAsync()
        Me.GetHighWayInfoAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based start for an operation with no arguments. That is why InvokeAsync receives
    ''' Nothing for inValues below instead of an array.
    ''' </summary>
    Public Overloads Sub GetHighWayInfoAsync(ByVal userState As Object)
        If (Me.onBeginGetHighWayInfoDelegate Is Nothing) Then
            Me.onBeginGetHighWayInfoDelegate = AddressOf Me.OnBeginGetHighWayInfo
        End If
        If (Me.onEndGetHighWayInfoDelegate Is Nothing) Then
            Me.onEndGetHighWayInfoDelegate = AddressOf Me.OnEndGetHighWayInfo
        End If
        If (Me.onGetHighWayInfoCompletedDelegate Is Nothing) Then
            Me.onGetHighWayInfoCompletedDelegate = AddressOf Me.OnGetHighWayInfoCompleted
        End If
        ' Returns as soon as the request is issued. Handlers of GetHighWayInfoCompleted later
        ' receive either the string or the failure in Error.
        MyBase.InvokeAsync(Me.onBeginGetHighWayInfoDelegate, Nothing, Me.onEndGetHighWayInfoDelegate, Me.onGetHighWayInfoCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the add request to the channel. The public two-argument overload shares this name,
    ''' which is allowed because the parameter lists differ.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function AddSharePointByCenter(ByVal request As VoiceBoxService.MainService.AddSharePointByCenterRequest) As VoiceBoxService.MainService.AddSharePointByCenterResponse Implements VoiceBoxService.MainService.MainServiceSoap.AddSharePointByCenter
        Return MyBase.Channel.AddSharePointByCenter(request)
    End Function
    
    ''' <summary>
    ''' Copies csn and sharePointStr onto a new request body and returns the service's string reply
    ''' unchanged. No check is made on this side: Nothing or an empty sharePointStr is sent as
    ''' given.
    ''' </summary>
    Public Function AddSharePointByCenter(ByVal csn As Integer, ByVal sharePointStr As String) As String
        Dim inValue As VoiceBoxService.MainService.AddSharePointByCenterRequest = New VoiceBoxService.MainService.AddSharePointByCenterRequest()
        inValue.Body = New VoiceBoxService.MainService.AddSharePointByCenterRequestBody()
        inValue.Body.csn = csn
        inValue.Body.sharePointStr = sharePointStr
        Dim retVal As VoiceBoxService.MainService.AddSharePointByCenterResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).AddSharePointByCenter(inValue)
        Return retVal.Body.AddSharePointByCenterResult
    End Function
    
    ''' <summary>
    ''' Begin half of the interface operation. It takes a ready-made request, while the public
    ''' overload below takes the raw values.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function BeginAddSharePointByCenter(ByVal request As VoiceBoxService.MainService.AddSharePointByCenterRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginAddSharePointByCenter
        Return MyBase.Channel.BeginAddSharePointByCenter(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the body exactly as the synchronous AddSharePointByCenter does but returns the
    ''' IAsyncResult. The call must be completed with EndAddSharePointByCenter on the same client.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function BeginAddSharePointByCenter(ByVal csn As Integer, ByVal sharePointStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.AddSharePointByCenterRequest = New VoiceBoxService.MainService.AddSharePointByCenterRequest()
        inValue.Body = New VoiceBoxService.MainService.AddSharePointByCenterRequestBody()
        inValue.Body.csn = csn
        inValue.Body.sharePointStr = sharePointStr
        Return CType(Me, VoiceBoxService.MainService.MainServiceSoap).BeginAddSharePointByCenter(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed for the same reason as the other End implementations: the public
    ''' EndAddSharePointByCenter has an identical parameter list and differs only by returning a
    ''' string.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndAddSharePointByCenter(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.AddSharePointByCenterResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndAddSharePointByCenter
        Return MyBase.Channel.EndAddSharePointByCenter(result)
    End Function
    
    ''' <summary>
    ''' Unwraps the add result from the response body. Exceptions raised by the channel's End
    ''' propagate from here.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function EndAddSharePointByCenter(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.AddSharePointByCenterResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).EndAddSharePointByCenter(result)
        Return retVal.Body.AddSharePointByCenterResult
    End Function
    
    ''' <summary>
    ''' Unpacks the positional array built by AddSharePointByCenterAsync. For
    ''' AddSharePointByCenterAsync(7, "abc"), inValues is {7, "abc"}, so index 0 gives csn = 7 and
    ''' index 1 gives sharePointStr = "abc". If the packing order were swapped, converting "abc" to
    ''' Integer would throw, and InvokeAsync would report that exception in Error.
    ''' </summary>
    Private Function OnBeginAddSharePointByCenter(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' CType unboxes the Object back to Integer. Option Strict On requires this explicit
        ' conversion.
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim sharePointStr As String = CType(inValues(1),String)
        Return Me.BeginAddSharePointByCenter(csn, sharePointStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the reply as the other end adapters do. InvokeAsync hands the array on as the Results
    ''' of the completion args.
    ''' </summary>
    Private Function OnEndAddSharePointByCenter(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndAddSharePointByCenter(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raised for add calls started through AddSharePointByCenterAsync. It runs through the
    ''' AsyncOperation, so it is posted to the synchronization context that was current when the
    ''' call started.
    ''' </summary>
    Private Sub OnAddSharePointByCenterCompleted(ByVal state As Object)
        If (Not (Me.AddSharePointByCenterCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent AddSharePointByCenterCompleted(Me, New VoiceBoxService.MainService.AddSharePointByCenterCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub AddSharePointByCenterAsync(ByVal csn As Integer, ByVal sharePointStr As String)
        Me.AddSharePointByCenterAsync(csn, sharePointStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily creates the three add delegates, then packs csn and sharePointStr in the order
    ''' OnBeginAddSharePointByCenter reads them.
    ''' </summary>
    Public Overloads Sub AddSharePointByCenterAsync(ByVal csn As Integer, ByVal sharePointStr As String, ByVal userState As Object)
        If (Me.onBeginAddSharePointByCenterDelegate Is Nothing) Then
            Me.onBeginAddSharePointByCenterDelegate = AddressOf Me.OnBeginAddSharePointByCenter
        End If
        If (Me.onEndAddSharePointByCenterDelegate Is Nothing) Then
            Me.onEndAddSharePointByCenterDelegate = AddressOf Me.OnEndAddSharePointByCenter
        End If
        If (Me.onAddSharePointByCenterCompletedDelegate Is Nothing) Then
            Me.onAddSharePointByCenterCompletedDelegate = AddressOf Me.OnAddSharePointByCenterCompleted
        End If
        ' The array literal fixes the positions: csn at index 0 and sharePointStr at index 1.
        MyBase.InvokeAsync(Me.onBeginAddSharePointByCenterDelegate, New Object() {csn, sharePointStr}, Me.onEndAddSharePointByCenterDelegate, Me.onAddSharePointByCenterCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Uses a prefixed name even though the public overload differs by parameters. The prefix has
    ''' no effect on behaviour, because the public wrappers reach this method through the interface
    ''' cast.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_GetSharePointListByCenter(ByVal request As VoiceBoxService.MainService.GetSharePointListByCenterRequest) As VoiceBoxService.MainService.GetSharePointListByCenterResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetSharePointListByCenter
        Return MyBase.Channel.GetSharePointListByCenter(request)
    End Function
    
    ''' <summary>
    ''' Sends only csn and returns the list exactly as the service encodes it in one string. This
    ''' client does no parsing, so the caller has to interpret the string's contents.
    ''' </summary>
    Public Function GetSharePointListByCenter(ByVal csn As Integer) As String
        Dim inValue As VoiceBoxService.MainService.GetSharePointListByCenterRequest = New VoiceBoxService.MainService.GetSharePointListByCenterRequest()
        inValue.Body = New VoiceBoxService.MainService.GetSharePointListByCenterRequestBody()
        inValue.Body.csn = csn
        Dim retVal As VoiceBoxService.MainService.GetSharePointListByCenterResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).GetSharePointListByCenter(inValue)
        Return retVal.Body.GetSharePointListByCenterResult
    End Function
    
    ''' <summary>
    ''' Begin side of the list-by-center operation for a caller-built request. The IAsyncResult is
    ''' the channel's own.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_BeginGetSharePointListByCenter(ByVal request As VoiceBoxService.MainService.GetSharePointListByCenterRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetSharePointListByCenter
        Return MyBase.Channel.BeginGetSharePointListByCenter(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds a request carrying only csn and starts it. callback fires when the channel completes,
    ''' and the caller then calls EndGetSharePointListByCenter.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function BeginGetSharePointListByCenter(ByVal csn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetSharePointListByCenterRequest = New VoiceBoxService.MainService.GetSharePointListByCenterRequest()
        inValue.Body = New VoiceBoxService.MainService.GetSharePointListByCenterRequestBody()
        inValue.Body.csn = csn
        Return CType(Me, VoiceBoxService.MainService.MainServiceSoap).BeginGetSharePointListByCenter(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed because the public EndGetSharePointListByCenter has the same parameter list and
    ''' differs only by returning a string.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndGetSharePointListByCenter(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetSharePointListByCenterResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetSharePointListByCenter
        Return MyBase.Channel.EndGetSharePointListByCenter(result)
    End Function
    
    ''' <summary>
    ''' Completes the list-by-center call and returns the raw list string.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function EndGetSharePointListByCenter(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetSharePointListByCenterResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).EndGetSharePointListByCenter(result)
        Return retVal.Body.GetSharePointListByCenterResult
    End Function
    
    ''' <summary>
    ''' The list-by-center call packs a single value, so only index 0 is read. For
    ''' GetSharePointListByCenterAsync(12), inValues is {12} and csn becomes 12.
    ''' </summary>
    Private Function OnBeginGetSharePointListByCenter(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Return Me.BeginGetSharePointListByCenter(csn, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' One-element wrap of the list string for InvokeAsync's Results.
    ''' </summary>
    Private Function OnEndGetSharePointListByCenter(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetSharePointListByCenter(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Rebuilds the typed completion args for the list-by-center call. Nothing is raised when no
    ''' handler is subscribed.
    ''' </summary>
    Private Sub OnGetSharePointListByCenterCompleted(ByVal state As Object)
        If (Not (Me.GetSharePointListByCenterCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetSharePointListByCenterCompleted(Me, New VoiceBoxService.MainService.GetSharePointListByCenterCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the list-by-center call with userState set to Nothing.
    ''' </summary>
    Public Overloads Sub GetSharePointListByCenterAsync(ByVal csn As Integer)
        Me.GetSharePointListByCenterAsync(csn, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates each delegate on first use, then starts the call with csn as the only packed value.
    ''' </summary>
    Public Overloads Sub GetSharePointListByCenterAsync(ByVal csn As Integer, ByVal userState As Object)
        If (Me.onBeginGetSharePointListByCenterDelegate Is Nothing) Then
            Me.onBeginGetSharePointListByCenterDelegate = AddressOf Me.OnBeginGetSharePointListByCenter
        End If
        If (Me.onEndGetSharePointListByCenterDelegate Is Nothing) Then
            Me.onEndGetSharePointListByCenterDelegate = AddressOf Me.OnEndGetSharePointListByCenter
        End If
        If (Me.onGetSharePointListByCenterCompletedDelegate Is Nothing) Then
            Me.onGetSharePointListByCenterCompletedDelegate = AddressOf Me.OnGetSharePointListByCenterCompleted
        End If
        ' A one-element array, read back at index 0 by OnBeginGetSharePointListByCenter.
        MyBase.InvokeAsync(Me.onBeginGetSharePointListByCenterDelegate, New Object() {csn}, Me.onEndGetSharePointListByCenterDelegate, Me.onGetSharePointListByCenterCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the delete request to the channel. The public overload below differs in its
    ''' parameters, so both share the name.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function DeleteSharePointListByCenter(ByVal request As VoiceBoxService.MainService.DeleteSharePointListByCenterRequest) As VoiceBoxService.MainService.DeleteSharePointListByCenterResponse Implements VoiceBoxService.MainService.MainServiceSoap.DeleteSharePointListByCenter
        Return MyBase.Channel.DeleteSharePointListByCenter(request)
    End Function
    
    ''' <summary>
    ''' Sends csn and sharePointStr to the delete operation and returns the service's string as
    ''' written. Any success or failure encoded in that string must be read by the caller, because
    ''' no exception is raised for it here.
    ''' </summary>
    Public Function DeleteSharePointListByCenter(ByVal csn As Integer, ByVal sharePointStr As String) As String
        Dim inValue As VoiceBoxService.MainService.DeleteSharePointListByCenterRequest = New VoiceBoxService.MainService.DeleteSharePointListByCenterRequest()
        inValue.Body = New VoiceBoxService.MainService.DeleteSharePointListByCenterRequestBody()
        inValue.Body.csn = csn
        inValue.Body.sharePointStr = sharePointStr
        Dim retVal As VoiceBoxService.MainService.DeleteSharePointListByCenterResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).DeleteSharePointListByCenter(inValue)
        Return retVal.Body.DeleteSharePointListByCenterResult
    End Function
    
    ''' <summary>
    ''' Begin half of the delete operation for a caller-built request.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function BeginDeleteSharePointListByCenter(ByVal request As VoiceBoxService.MainService.DeleteSharePointListByCenterRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginDeleteSharePointListByCenter
        Return MyBase.Channel.BeginDeleteSharePointListByCenter(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the same two-field body as the synchronous delete and starts it. Pair it with
    ''' EndDeleteSharePointListByCenter.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function BeginDeleteSharePointListByCenter(ByVal csn As Integer, ByVal sharePointStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.DeleteSharePointListByCenterRequest = New VoiceBoxService.MainService.DeleteSharePointListByCenterRequest()
        inValue.Body = New VoiceBoxService.MainService.DeleteSharePointListByCenterRequestBody()
        inValue.Body.csn = csn
        inValue.Body.sharePointStr = sharePointStr
        Return CType(Me, VoiceBoxService.MainService.MainServiceSoap).BeginDeleteSharePointListByCenter(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The prefix separates this interface implementation from the public string-returning
    ''' EndDeleteSharePointListByCenter, which has the same parameter list.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndDeleteSharePointListByCenter(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DeleteSharePointListByCenterResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndDeleteSharePointListByCenter
        Return MyBase.Channel.EndDeleteSharePointListByCenter(result)
    End Function
    
    ''' <summary>
    ''' Finishes the delete and returns the reply string. Channel faults are thrown here.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function EndDeleteSharePointListByCenter(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.DeleteSharePointListByCenterResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).EndDeleteSharePointListByCenter(result)
        Return retVal.Body.DeleteSharePointListByCenterResult
    End Function
    
    ''' <summary>
    ''' Reads csn from index 0 and sharePointStr from index 1, matching the array built in
    ''' DeleteSharePointListByCenterAsync.
    ''' </summary>
    Private Function OnBeginDeleteSharePointListByCenter(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim sharePointStr As String = CType(inValues(1),String)
        Return Me.BeginDeleteSharePointListByCenter(csn, sharePointStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the delete reply for InvokeAsync's Results.
    ''' </summary>
    Private Function OnEndDeleteSharePointListByCenter(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndDeleteSharePointListByCenter(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion adapter for delete calls. It runs only for calls started through
    ''' DeleteSharePointListByCenterAsync, not for Begin/End calls.
    ''' </summary>
    Private Sub OnDeleteSharePointListByCenterCompleted(ByVal state As Object)
        If (Not (Me.DeleteSharePointListByCenterCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent DeleteSharePointListByCenterCompleted(Me, New VoiceBoxService.MainService.DeleteSharePointListByCenterCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shortcut with Nothing as userState.
    ''' </summary>
    Public Overloads Sub DeleteSharePointListByCenterAsync(ByVal csn As Integer, ByVal sharePointStr As String)
        Me.DeleteSharePointListByCenterAsync(csn, sharePointStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy delegate setup as the other Async methods, using this operation's own three
    ''' fields.
    ''' </summary>
    Public Overloads Sub DeleteSharePointListByCenterAsync(ByVal csn As Integer, ByVal sharePointStr As String, ByVal userState As Object)
        If (Me.onBeginDeleteSharePointListByCenterDelegate Is Nothing) Then
            Me.onBeginDeleteSharePointListByCenterDelegate = AddressOf Me.OnBeginDeleteSharePointListByCenter
        End If
        If (Me.onEndDeleteSharePointListByCenterDelegate Is Nothing) Then
            Me.onEndDeleteSharePointListByCenterDelegate = AddressOf Me.OnEndDeleteSharePointListByCenter
        End If
        If (Me.onDeleteSharePointListByCenterCompletedDelegate Is Nothing) Then
            Me.onDeleteSharePointListByCenterCompletedDelegate = AddressOf Me.OnDeleteSharePointListByCenterCompleted
        End If
        ' Packs csn and sharePointStr in the positions OnBeginDeleteSharePointListByCenter
        ' expects.
        MyBase.InvokeAsync(Me.onBeginDeleteSharePointListByCenterDelegate, New Object() {csn, sharePointStr}, Me.onEndDeleteSharePointListByCenterDelegate, Me.onDeleteSharePointListByCenterCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the lookup by terminal id to the channel.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_GetSharePointListByTerminalid(ByVal request As VoiceBoxService.MainService.GetSharePointListByTerminalidRequest) As VoiceBoxService.MainService.GetSharePointListByTerminalidResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetSharePointListByTerminalid
        Return MyBase.Channel.GetSharePointListByTerminalid(request)
    End Function
    
    ''' <summary>
    ''' tid is a String, unlike the Integer csn of the center-based calls, so it is stored in the
    ''' body and later packed for InvokeAsync without boxing.
    ''' </summary>
    Public Function GetSharePointListByTerminalid(ByVal tid As String) As String
        Dim inValue As VoiceBoxService.MainService.GetSharePointListByTerminalidRequest = New VoiceBoxService.MainService.GetSharePointListByTerminalidRequest()
        inValue.Body = New VoiceBoxService.MainService.GetSharePointListByTerminalidRequestBody()
        inValue.Body.tid = tid
        Dim retVal As VoiceBoxService.MainService.GetSharePointListByTerminalidResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).GetSharePointListByTerminalid(inValue)
        Return retVal.Body.GetSharePointListByTerminalidResult
    End Function
    
    ''' <summary>
    ''' Begin half of the terminal-id lookup for a caller-built request.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_BeginGetSharePointListByTerminalid(ByVal request As VoiceBoxService.MainService.GetSharePointListByTerminalidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetSharePointListByTerminalid
        Return MyBase.Channel.BeginGetSharePointListByTerminalid(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds a body holding only tid and starts the call. The caller keeps the IAsyncResult to
    ''' finish it with EndGetSharePointListByTerminalid.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function BeginGetSharePointListByTerminalid(ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetSharePointListByTerminalidRequest = New VoiceBoxService.MainService.GetSharePointListByTerminalidRequest()
        inValue.Body = New VoiceBoxService.MainService.GetSharePointListByTerminalidRequestBody()
        inValue.Body.tid = tid
        Return CType(Me, VoiceBoxService.MainService.MainServiceSoap).BeginGetSharePointListByTerminalid(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed because the public End for this operation has the same parameter list and returns a
    ''' string instead.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndGetSharePointListByTerminalid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetSharePointListByTerminalidResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetSharePointListByTerminalid
        Return MyBase.Channel.EndGetSharePointListByTerminalid(result)
    End Function
    
    ''' <summary>
    ''' Unwraps the terminal-id list string. Faults raised by the channel surface here.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function EndGetSharePointListByTerminalid(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetSharePointListByTerminalidResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).EndGetSharePointListByTerminalid(result)
        Return retVal.Body.GetSharePointListByTerminalidResult
    End Function
    
    ''' <summary>
    ''' CType from Object to String is a reference conversion, so a tid of Nothing stays Nothing
    ''' rather than failing.
    ''' </summary>
    Private Function OnBeginGetSharePointListByTerminalid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim tid As String = CType(inValues(0),String)
        Return Me.BeginGetSharePointListByTerminalid(tid, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the terminal-id reply as a one-element Results array.
    ''' </summary>
    Private Function OnEndGetSharePointListByTerminalid(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetSharePointListByTerminalid(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetSharePointListByTerminalidCompleted with args copied from InvokeAsync's completion
    ''' state.
    ''' </summary>
    Private Sub OnGetSharePointListByTerminalidCompleted(ByVal state As Object)
        If (Not (Me.GetSharePointListByTerminalidCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetSharePointListByTerminalidCompleted(Me, New VoiceBoxService.MainService.GetSharePointListByTerminalidCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the terminal-id lookup with userState set to Nothing.
    ''' </summary>
    Public Overloads Sub GetSharePointListByTerminalidAsync(ByVal tid As String)
        Me.GetSharePointListByTerminalidAsync(tid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the three terminal-id delegates on first use, then starts the call.
    ''' </summary>
    Public Overloads Sub GetSharePointListByTerminalidAsync(ByVal tid As String, ByVal userState As Object)
        If (Me.onBeginGetSharePointListByTerminalidDelegate Is Nothing) Then
            Me.onBeginGetSharePointListByTerminalidDelegate = AddressOf Me.OnBeginGetSharePointListByTerminalid
        End If
        If (Me.onEndGetSharePointListByTerminalidDelegate Is Nothing) Then
            Me.onEndGetSharePointListByTerminalidDelegate = AddressOf Me.OnEndGetSharePointListByTerminalid
        End If
        If (Me.onGetSharePointListByTerminalidCompletedDelegate Is Nothing) Then
            Me.onGetSharePointListByTerminalidCompletedDelegate = AddressOf Me.OnGetSharePointListByTerminalidCompleted
        End If
        ' tid is the only packed value and sits at index 0.
        MyBase.InvokeAsync(Me.onBeginGetSharePointListByTerminalidDelegate, New Object() {tid}, Me.onEndGetSharePointListByTerminalidDelegate, Me.onGetSharePointListByTerminalidCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the IMEI lookup request to the channel.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_GetSharePointListByImei(ByVal request As VoiceBoxService.MainService.GetSharePointListByImeiRequest) As VoiceBoxService.MainService.GetSharePointListByImeiResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetSharePointListByImei
        Return MyBase.Channel.GetSharePointListByImei(request)
    End Function
    
    ''' <summary>
    ''' Puts imei into a new request body and returns the list string the service sends back. Like
    ''' tid, imei is passed as a String without validation.
    ''' </summary>
    Public Function GetSharePointListByImei(ByVal imei As String) As String
        Dim inValue As VoiceBoxService.MainService.GetSharePointListByImeiRequest = New VoiceBoxService.MainService.GetSharePointListByImeiRequest()
        inValue.Body = New VoiceBoxService.MainService.GetSharePointListByImeiRequestBody()
        inValue.Body.imei = imei
        Dim retVal As VoiceBoxService.MainService.GetSharePointListByImeiResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).GetSharePointListByImei(inValue)
        Return retVal.Body.GetSharePointListByImeiResult
    End Function
    
    ''' <summary>
    ''' Begin half of the IMEI lookup for a caller-built request.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_BeginGetSharePointListByImei(ByVal request As VoiceBoxService.MainService.GetSharePointListByImeiRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetSharePointListByImei
        Return MyBase.Channel.BeginGetSharePointListByImei(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the same single-field body as the synchronous IMEI lookup and starts it. The caller
    ''' keeps the returned IAsyncResult to finish the call.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Public Function BeginGetSharePointListByImei(ByVal imei As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetSharePointListByImeiRequest = New VoiceBoxService.MainService.GetSharePointListByImeiRequest()
        inValue.Body = New VoiceBoxService.MainService.GetSharePointListByImeiRequestBody()
        inValue.Body.imei = imei
        Return CType(Me, VoiceBoxService.MainService.MainServiceSoap).BeginGetSharePointListByImei(inValue, callback, asyncState)
    End Function
    
End Class

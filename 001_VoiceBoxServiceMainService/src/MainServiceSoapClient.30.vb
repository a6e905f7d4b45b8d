' Wraps the remote SOAP service behind a client proxy. Each operation is offered three ways: a
' blocking call, an IAsyncResult Begin/End pair, and an event-based XxxAsync call that raises
' XxxCompleted. The plain-parameter overloads pack their arguments into the Body of a request
' message and cast Me to the service interface, so every path ends in the ClientBase Channel. For
' the event-based path, InvokeAsync calls the OnBeginXxx delegate, then OnEndXxx once the call
' finishes, then OnXxxCompleted with the results. The delegates for each operation are created on
' first use, kept in fields, and reused by later calls.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.ServiceModel


Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Starts the call without blocking and reports through the AddFiveDataWithDetailCompleted
    ''' path; userState comes back unchanged in the completed event args so the caller can tell
    ''' overlapping calls apart.
    ''' </summary>
    Public Sub AddFiveDataWithDetailAsync(ByVal csn As Integer, ByVal fdStr As String, ByVal fdeListStr As String, ByVal userState As Object)
        ' Each of the three delegates is created only while its field is Nothing, so repeated
        ' calls reuse the same delegate objects instead of allocating new ones each time.
        If (Me.onBeginAddFiveDataWithDetailDelegate Is Nothing) Then
            Me.onBeginAddFiveDataWithDetailDelegate = AddressOf Me.OnBeginAddFiveDataWithDetail
        End If
        If (Me.onEndAddFiveDataWithDetailDelegate Is Nothing) Then
            Me.onEndAddFiveDataWithDetailDelegate = AddressOf Me.OnEndAddFiveDataWithDetail
        End If
        If (Me.onAddFiveDataWithDetailCompletedDelegate Is Nothing) Then
            Me.onAddFiveDataWithDetailCompletedDelegate = AddressOf Me.OnAddFiveDataWithDetailCompleted
        End If
        ' The Object array order (csn, fdStr, fdeListStr) is the contract with the begin delegate,
        ' which reads the values back by index. ClientBase.InvokeAsync captures the caller's
        ' synchronization context, so the completed callback is posted back to it.
        MyBase.InvokeAsync(Me.onBeginAddFiveDataWithDetailDelegate, New Object() {csn, fdStr, fdeListStr}, Me.onEndAddFiveDataWithDetailDelegate, Me.onAddFiveDataWithDetailCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-contract form of the operation that the interface requires; it hands the whole
    ''' request to the channel unchanged. EditorBrowsable Advanced hides it from default
    ''' IntelliSense listings so callers see the plain-parameter overload first.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateFiveDataWithDetailByID(ByVal request As VoiceBoxService.MainService.UpdateFiveDataWithDetailByIDRequest) As VoiceBoxService.MainService.UpdateFiveDataWithDetailByIDResponse Implements VoiceBoxService.MainService.MainServiceSoap.UpdateFiveDataWithDetailByID
        Return MyBase.Channel.UpdateFiveDataWithDetailByID(request)
    End Function
    
    ''' <summary>
    ''' Blocking form: builds a request message from the three arguments, waits for the reply and
    ''' returns the string result taken from its body.
    ''' </summary>
    Public Function UpdateFiveDataWithDetailByID(ByVal csn As Integer, ByVal fdStr As String, ByVal fdeListStr As String) As String
        Dim inValue As VoiceBoxService.MainService.UpdateFiveDataWithDetailByIDRequest = New VoiceBoxService.MainService.UpdateFiveDataWithDetailByIDRequest()
        ' Body must be created before the fields are assigned; a fresh request starts with no
        ' Body, and setting csn on it would throw a NullReferenceException.
        inValue.Body = New VoiceBoxService.MainService.UpdateFiveDataWithDetailByIDRequestBody()
        inValue.Body.csn = csn
        inValue.Body.fdStr = fdStr
        inValue.Body.fdeListStr = fdeListStr
        ' The cast to the interface makes the call bind to the message-contract implementation
        ' above, which forwards to Channel, instead of resolving back to this same overload.
        Dim retVal As VoiceBoxService.MainService.UpdateFiveDataWithDetailByIDResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).UpdateFiveDataWithDetailByID(inValue)
        ' Only the result string is taken from the response body; the rest of the response message
        ' is discarded.
        Return retVal.Body.UpdateFiveDataWithDetailByIDResult
    End Function
    
    ''' <summary>
    ''' Begin half of the interface's asynchronous pattern; it returns the channel's IAsyncResult,
    ''' and that same object must later be given to the matching End method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUpdateFiveDataWithDetailByID(ByVal request As VoiceBoxService.MainService.UpdateFiveDataWithDetailByIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginUpdateFiveDataWithDetailByID
        Return MyBase.Channel.BeginUpdateFiveDataWithDetailByID(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the request exactly as the blocking overload does, then starts the call without
    ''' waiting; callback fires when the reply or a failure arrives.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUpdateFiveDataWithDetailByID(ByVal csn As Integer, ByVal fdStr As String, ByVal fdeListStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.UpdateFiveDataWithDetailByIDRequest = New VoiceBoxService.MainService.UpdateFiveDataWithDetailByIDRequest()
        inValue.Body = New VoiceBoxService.MainService.UpdateFiveDataWithDetailByIDRequestBody()
        inValue.Body.csn = csn
        inValue.Body.fdStr = fdStr
        inValue.Body.fdeListStr = fdeListStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginUpdateFiveDataWithDetailByID(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The interface's End member is implemented under a different name because the public
    ''' EndUpdateFiveDataWithDetailByID returns String with the same parameter list, and Visual
    ''' Basic cannot overload methods that differ only in return type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndUpdateFiveDataWithDetailByID(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateFiveDataWithDetailByIDResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndUpdateFiveDataWithDetailByID
        Return MyBase.Channel.EndUpdateFiveDataWithDetailByID(result)
    End Function
    
    ''' <summary>
    ''' Finishes a call started by either BeginUpdateFiveDataWithDetailByID overload and returns
    ''' just the result string. Under the Begin/End pattern, each Begin is matched by one End on its
    ''' IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndUpdateFiveDataWithDetailByID(ByVal result As System.IAsyncResult) As String
        ' Calling Me.EndUpdateFiveDataWithDetailByID here would recurse into this method; the
        ' interface cast reaches the renamed implementation that talks to the channel.
        Dim retVal As VoiceBoxService.MainService.UpdateFiveDataWithDetailByIDResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndUpdateFiveDataWithDetailByID(result)
        Return retVal.Body.UpdateFiveDataWithDetailByIDResult
    End Function
    
    ''' <summary>
    ''' Begin delegate for InvokeAsync: unpacks the Object array built by
    ''' UpdateFiveDataWithDetailByIDAsync. For a call with (7, "x", "y"), inValues is {7, "x", "y"},
    ''' so index 0 yields csn 7 and indexes 1 and 2 the two strings.
    ''' </summary>
    Private Function OnBeginUpdateFiveDataWithDetailByID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Option Strict On forces this explicit CType from the boxed Object back to Integer.
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim fdStr As String = CType(inValues(1),String)
        Dim fdeListStr As String = CType(inValues(2),String)
        Return Me.BeginUpdateFiveDataWithDetailByID(csn, fdStr, fdeListStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End delegate: InvokeAsync expects the results as an Object array, so the single result
    ''' string is wrapped as element 0, which the completed event args receive as Results.
    ''' </summary>
    Private Function OnEndUpdateFiveDataWithDetailByID(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndUpdateFiveDataWithDetailByID(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback run by InvokeAsync; state is the InvokeAsyncCompletedEventArgs carrying
    ''' Results, Error, Cancelled and UserState.
    ''' </summary>
    Private Sub OnUpdateFiveDataWithDetailByIDCompleted(ByVal state As Object)
        ' Checks the event's backing field first, so the args object is built only when at least
        ' one handler is attached.
        If (Not (Me.UpdateFiveDataWithDetailByIDCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' When the end step threw, ClientBase reports the exception through e.Error rather
            ' than throwing it here, so handlers must check Error before reading the result.
            RaiseEvent UpdateFiveDataWithDetailByIDCompleted(Me, New VoiceBoxService.MainService.UpdateFiveDataWithDetailByIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as userState.
    ''' </summary>
    Public Sub UpdateFiveDataWithDetailByIDAsync(ByVal csn As Integer, ByVal fdStr As String, ByVal fdeListStr As String)
        Me.UpdateFiveDataWithDetailByIDAsync(csn, fdStr, fdeListStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based entry point for UpdateFiveDataWithDetailByID; returns at once and raises
    ''' UpdateFiveDataWithDetailByIDCompleted when the call ends.
    ''' </summary>
    Public Sub UpdateFiveDataWithDetailByIDAsync(ByVal csn As Integer, ByVal fdStr As String, ByVal fdeListStr As String, ByVal userState As Object)
        If (Me.onBeginUpdateFiveDataWithDetailByIDDelegate Is Nothing) Then
            Me.onBeginUpdateFiveDataWithDetailByIDDelegate = AddressOf Me.OnBeginUpdateFiveDataWithDetailByID
        End If
        If (Me.onEndUpdateFiveDataWithDetailByIDDelegate Is Nothing) Then
            Me.onEndUpdateFiveDataWithDetailByIDDelegate = AddressOf Me.OnEndUpdateFiveDataWithDetailByID
        End If
        If (Me.onUpdateFiveDataWithDetailByIDCompletedDelegate Is Nothing) Then
            Me.onUpdateFiveDataWithDetailByIDCompletedDelegate = AddressOf Me.OnUpdateFiveDataWithDetailByIDCompleted
        End If
        ' Packs the arguments in the order that OnBeginUpdateFiveDataWithDetailByID reads them;
        ' adding a parameter means changing this array and that method's indexes together.
        MyBase.InvokeAsync(Me.onBeginUpdateFiveDataWithDetailByIDDelegate, New Object() {csn, fdStr, fdeListStr}, Me.onEndUpdateFiveDataWithDetailByIDDelegate, Me.onUpdateFiveDataWithDetailByIDCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-contract form required by the interface; forwards the prepared request straight to
    ''' the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteFiveDataByID(ByVal request As VoiceBoxService.MainService.DeleteFiveDataByIDRequest) As VoiceBoxService.MainService.DeleteFiveDataByIDResponse Implements VoiceBoxService.MainService.MainServiceSoap.DeleteFiveDataByID
        Return MyBase.Channel.DeleteFiveDataByID(request)
    End Function
    
    ''' <summary>
    ''' Blocking delete call taking csn and fdStr; the request body gets only these two fields, and
    ''' the result string from the response body is returned.
    ''' </summary>
    Public Function DeleteFiveDataByID(ByVal csn As Integer, ByVal fdStr As String) As String
        Dim inValue As VoiceBoxService.MainService.DeleteFiveDataByIDRequest = New VoiceBoxService.MainService.DeleteFiveDataByIDRequest()
        inValue.Body = New VoiceBoxService.MainService.DeleteFiveDataByIDRequestBody()
        inValue.Body.csn = csn
        inValue.Body.fdStr = fdStr
        ' The interface cast keeps this call from binding back to this overload; it goes through
        ' the message-contract method and on to Channel.
        Dim retVal As VoiceBoxService.MainService.DeleteFiveDataByIDResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).DeleteFiveDataByID(inValue)
        Return retVal.Body.DeleteFiveDataByIDResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDeleteFiveDataByID(ByVal request As VoiceBoxService.MainService.DeleteFiveDataByIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginDeleteFiveDataByID
        Return MyBase.Channel.BeginDeleteFiveDataByID(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Non-blocking start of the delete; builds the same two-field request as the blocking form and
    ''' returns the channel's IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDeleteFiveDataByID(ByVal csn As Integer, ByVal fdStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.DeleteFiveDataByIDRequest = New VoiceBoxService.MainService.DeleteFiveDataByIDRequest()
        inValue.Body = New VoiceBoxService.MainService.DeleteFiveDataByIDRequestBody()
        inValue.Body.csn = csn
        inValue.Body.fdStr = fdStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginDeleteFiveDataByID(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed because EndDeleteFiveDataByID already exists with this parameter list but returns
    ''' String.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndDeleteFiveDataByID(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DeleteFiveDataByIDResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndDeleteFiveDataByID
        Return MyBase.Channel.EndDeleteFiveDataByID(result)
    End Function
    
    ''' <summary>
    ''' Completes a delete begun by either Begin overload, unwrapping the response body to its
    ''' result string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndDeleteFiveDataByID(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.DeleteFiveDataByIDResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndDeleteFiveDataByID(result)
        Return retVal.Body.DeleteFiveDataByIDResult
    End Function
    
    ''' <summary>
    ''' Reads csn from index 0 and fdStr from index 1 of the array built by DeleteFiveDataByIDAsync;
    ''' for {12, "abc"} it begins a delete with csn 12 and fdStr "abc".
    ''' </summary>
    Private Function OnBeginDeleteFiveDataByID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim fdStr As String = CType(inValues(1),String)
        Return Me.BeginDeleteFiveDataByID(csn, fdStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the delete result as a one-element array, the shape InvokeAsync passes on as Results.
    ''' </summary>
    Private Function OnEndDeleteFiveDataByID(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndDeleteFiveDataByID(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises DeleteFiveDataByIDCompleted only when a handler is attached, copying result, error,
    ''' cancel flag and user state into the operation's own event args.
    ''' </summary>
    Private Sub OnDeleteFiveDataByIDCompleted(ByVal state As Object)
        If (Not (Me.DeleteFiveDataByIDCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent DeleteFiveDataByIDCompleted(Me, New VoiceBoxService.MainService.DeleteFiveDataByIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same as the three-argument overload with userState set to Nothing.
    ''' </summary>
    Public Sub DeleteFiveDataByIDAsync(ByVal csn As Integer, ByVal fdStr As String)
        Me.DeleteFiveDataByIDAsync(csn, fdStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Fills the delete operation's three delegate fields on first use; these fields are separate
    ''' from the other operations' fields, so concurrent calls to different operations share none of
    ''' them.
    ''' </summary>
    Public Sub DeleteFiveDataByIDAsync(ByVal csn As Integer, ByVal fdStr As String, ByVal userState As Object)
        If (Me.onBeginDeleteFiveDataByIDDelegate Is Nothing) Then
            Me.onBeginDeleteFiveDataByIDDelegate = AddressOf Me.OnBeginDeleteFiveDataByID
        End If
        If (Me.onEndDeleteFiveDataByIDDelegate Is Nothing) Then
            Me.onEndDeleteFiveDataByIDDelegate = AddressOf Me.OnEndDeleteFiveDataByID
        End If
        If (Me.onDeleteFiveDataByIDCompletedDelegate Is Nothing) Then
            Me.onDeleteFiveDataByIDCompletedDelegate = AddressOf Me.OnDeleteFiveDataByIDCompleted
        End If
        ' Two arguments only, matching the two indexes OnBeginDeleteFiveDataByID reads.
        MyBase.InvokeAsync(Me.onBeginDeleteFiveDataByIDDelegate, New Object() {csn, fdStr}, Me.onEndDeleteFiveDataByIDDelegate, Me.onDeleteFiveDataByIDCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface-mandated message-contract overload; passes the request through to Channel and
    ''' returns its response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetFiveDataByID(ByVal request As VoiceBoxService.MainService.GetFiveDataByIDRequest) As VoiceBoxService.MainService.GetFiveDataByIDResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetFiveDataByID
        Return MyBase.Channel.GetFiveDataByID(request)
    End Function
    
    ''' <summary>
    ''' Blocking lookup taking csn and docNum; unlike the update and delete calls, the second value
    ''' goes into the body's docNum field.
    ''' </summary>
    Public Function GetFiveDataByID(ByVal csn As Integer, ByVal docNum As String) As String
        Dim inValue As VoiceBoxService.MainService.GetFiveDataByIDRequest = New VoiceBoxService.MainService.GetFiveDataByIDRequest()
        inValue.Body = New VoiceBoxService.MainService.GetFiveDataByIDRequestBody()
        inValue.Body.csn = csn
        inValue.Body.docNum = docNum
        ' Going through the interface instead of Me directly avoids resolving to this overload
        ' again.
        Dim retVal As VoiceBoxService.MainService.GetFiveDataByIDResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetFiveDataByID(inValue)
        Return retVal.Body.GetFiveDataByIDResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetFiveDataByID(ByVal request As VoiceBoxService.MainService.GetFiveDataByIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetFiveDataByID
        Return MyBase.Channel.BeginGetFiveDataByID(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts the lookup without waiting, after building the same request as the blocking overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetFiveDataByID(ByVal csn As Integer, ByVal docNum As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetFiveDataByIDRequest = New VoiceBoxService.MainService.GetFiveDataByIDRequest()
        inValue.Body = New VoiceBoxService.MainService.GetFiveDataByIDRequestBody()
        inValue.Body.csn = csn
        inValue.Body.docNum = docNum
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetFiveDataByID(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Named apart from EndGetFiveDataByID because the two would otherwise differ only in return
    ''' type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetFiveDataByID(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetFiveDataByIDResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetFiveDataByID
        Return MyBase.Channel.EndGetFiveDataByID(result)
    End Function
    
    ''' <summary>
    ''' Ends a lookup started by either Begin overload and returns the string from the response
    ''' body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetFiveDataByID(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetFiveDataByIDResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetFiveDataByID(result)
        Return retVal.Body.GetFiveDataByIDResult
    End Function
    
    ''' <summary>
    ''' Index 0 is csn and index 1 is docNum, the order GetFiveDataByIDAsync writes them; swapping
    ''' them would hand the wrong values to the service.
    ''' </summary>
    Private Function OnBeginGetFiveDataByID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim docNum As String = CType(inValues(1),String)
        Return Me.BeginGetFiveDataByID(csn, docNum, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Turns the lookup's string result into the Object array that InvokeAsync requires from an end
    ''' delegate.
    ''' </summary>
    Private Function OnEndGetFiveDataByID(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetFiveDataByID(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Posted back by InvokeAsync when the lookup finishes; without a subscriber nothing is raised
    ''' and the result is dropped.
    ''' </summary>
    Private Sub OnGetFiveDataByIDCompleted(ByVal state As Object)
        If (Not (Me.GetFiveDataByIDCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetFiveDataByIDCompleted(Me, New VoiceBoxService.MainService.GetFiveDataByIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without a userState; Nothing is passed in its place.
    ''' </summary>
    Public Sub GetFiveDataByIDAsync(ByVal csn As Integer, ByVal docNum As String)
        Me.GetFiveDataByIDAsync(csn, docNum, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based lookup entry; the delegate fields for this operation are filled the first time
    ''' it is called.
    ''' </summary>
    Public Sub GetFiveDataByIDAsync(ByVal csn As Integer, ByVal docNum As String, ByVal userState As Object)
        If (Me.onBeginGetFiveDataByIDDelegate Is Nothing) Then
            Me.onBeginGetFiveDataByIDDelegate = AddressOf Me.OnBeginGetFiveDataByID
        End If
        If (Me.onEndGetFiveDataByIDDelegate Is Nothing) Then
            Me.onEndGetFiveDataByIDDelegate = AddressOf Me.OnEndGetFiveDataByID
        End If
        If (Me.onGetFiveDataByIDCompletedDelegate Is Nothing) Then
            Me.onGetFiveDataByIDCompletedDelegate = AddressOf Me.OnGetFiveDataByIDCompleted
        End If
        ' The array carries csn then docNum, matching the reads in OnBeginGetFiveDataByID.
        MyBase.InvokeAsync(Me.onBeginGetFiveDataByIDDelegate, New Object() {csn, docNum}, Me.onEndGetFiveDataByIDDelegate, Me.onGetFiveDataByIDCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-contract form of the search-type lookup, handed directly to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetFiveDataBySearchType(ByVal request As VoiceBoxService.MainService.GetFiveDataBySearchTypeRequest) As VoiceBoxService.MainService.GetFiveDataBySearchTypeResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetFiveDataBySearchType
        Return MyBase.Channel.GetFiveDataBySearchType(request)
    End Function
    
    ''' <summary>
    ''' Blocking search-type lookup; the request body carries three values, csn, docNum and the
    ''' integer searchType, and only the response body's result string is returned.
    ''' </summary>
    Public Function GetFiveDataBySearchType(ByVal csn As Integer, ByVal docNum As String, ByVal searchType As Integer) As String
        Dim inValue As VoiceBoxService.MainService.GetFiveDataBySearchTypeRequest = New VoiceBoxService.MainService.GetFiveDataBySearchTypeRequest()
        inValue.Body = New VoiceBoxService.MainService.GetFiveDataBySearchTypeRequestBody()
        inValue.Body.csn = csn
        inValue.Body.docNum = docNum
        inValue.Body.searchType = searchType
        ' The interface cast routes through the message-contract implementation rather than
        ' recursing into this overload.
        Dim retVal As VoiceBoxService.MainService.GetFiveDataBySearchTypeResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetFiveDataBySearchType(inValue)
        Return retVal.Body.GetFiveDataBySearchTypeResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetFiveDataBySearchType(ByVal request As VoiceBoxService.MainService.GetFiveDataBySearchTypeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetFiveDataBySearchType
        Return MyBase.Channel.BeginGetFiveDataBySearchType(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts the search-type lookup asynchronously with the same three-field request the blocking
    ''' form builds.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetFiveDataBySearchType(ByVal csn As Integer, ByVal docNum As String, ByVal searchType As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetFiveDataBySearchTypeRequest = New VoiceBoxService.MainService.GetFiveDataBySearchTypeRequest()
        inValue.Body = New VoiceBoxService.MainService.GetFiveDataBySearchTypeRequestBody()
        inValue.Body.csn = csn
        inValue.Body.docNum = docNum
        inValue.Body.searchType = searchType
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetFiveDataBySearchType(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed implementation of the interface's End member; the public String-returning
    ''' EndGetFiveDataBySearchType has the same parameter list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetFiveDataBySearchType(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetFiveDataBySearchTypeResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetFiveDataBySearchType
        Return MyBase.Channel.EndGetFiveDataBySearchType(result)
    End Function
    
    ''' <summary>
    ''' Finishes the search-type lookup and unwraps the response body to its result string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetFiveDataBySearchType(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetFiveDataBySearchTypeResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetFiveDataBySearchType(result)
        Return retVal.Body.GetFiveDataBySearchTypeResult
    End Function
    
    ''' <summary>
    ''' Unpacks three values: for GetFiveDataBySearchTypeAsync(3, "d1", 2) the array is {3, "d1",
    ''' 2}, giving csn 3, docNum "d1" and searchType 2. Both integers need explicit CType under
    ''' Option Strict.
    ''' </summary>
    Private Function OnBeginGetFiveDataBySearchType(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim docNum As String = CType(inValues(1),String)
        Dim searchType As Integer = CType(inValues(2),Integer)
        Return Me.BeginGetFiveDataBySearchType(csn, docNum, searchType, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the single result string in a one-element array for InvokeAsync.
    ''' </summary>
    Private Function OnEndGetFiveDataBySearchType(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetFiveDataBySearchType(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Builds the event args only when a GetFiveDataBySearchTypeCompleted handler exists,
    ''' forwarding result, error, cancellation and user state.
    ''' </summary>
    Private Sub OnGetFiveDataBySearchTypeCompleted(ByVal state As Object)
        If (Not (Me.GetFiveDataBySearchTypeCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetFiveDataBySearchTypeCompleted(Me, New VoiceBoxService.MainService.GetFiveDataBySearchTypeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as userState to the full overload.
    ''' </summary>
    Public Sub GetFiveDataBySearchTypeAsync(ByVal csn As Integer, ByVal docNum As String, ByVal searchType As Integer)
        Me.GetFiveDataBySearchTypeAsync(csn, docNum, searchType, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based search-type lookup; lazily creates and caches this operation's begin, end and
    ''' completed delegates before invoking.
    ''' </summary>
    Public Sub GetFiveDataBySearchTypeAsync(ByVal csn As Integer, ByVal docNum As String, ByVal searchType As Integer, ByVal userState As Object)
        If (Me.onBeginGetFiveDataBySearchTypeDelegate Is Nothing) Then
            Me.onBeginGetFiveDataBySearchTypeDelegate = AddressOf Me.OnBeginGetFiveDataBySearchType
        End If
        If (Me.onEndGetFiveDataBySearchTypeDelegate Is Nothing) Then
            Me.onEndGetFiveDataBySearchTypeDelegate = AddressOf Me.OnEndGetFiveDataBySearchType
        End If
        If (Me.onGetFiveDataBySearchTypeCompletedDelegate Is Nothing) Then
            Me.onGetFiveDataBySearchTypeCompletedDelegate = AddressOf Me.OnGetFiveDataBySearchTypeCompleted
        End If
        ' The three arguments go in the order OnBeginGetFiveDataBySearchType reads back, with
        ' searchType last at index 2.
        MyBase.InvokeAsync(Me.onBeginGetFiveDataBySearchTypeDelegate, New Object() {csn, docNum, searchType}, Me.onEndGetFiveDataBySearchTypeDelegate, Me.onGetFiveDataBySearchTypeCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-contract overload required by the interface; its request is passed to Channel
    ''' unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetFiveDataByDocNumDuiChang(ByVal request As VoiceBoxService.MainService.GetFiveDataByDocNumDuiChangRequest) As VoiceBoxService.MainService.GetFiveDataByDocNumDuiChangResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetFiveDataByDocNumDuiChang
        Return MyBase.Channel.GetFiveDataByDocNumDuiChang(request)
    End Function
    
    ''' <summary>
    ''' Blocking call for this operation; unlike the others it takes no csn, and the body holds only
    ''' the two strings docNum and oa.
    ''' </summary>
    Public Function GetFiveDataByDocNumDuiChang(ByVal docNum As String, ByVal oa As String) As String
        Dim inValue As VoiceBoxService.MainService.GetFiveDataByDocNumDuiChangRequest = New VoiceBoxService.MainService.GetFiveDataByDocNumDuiChangRequest()
        inValue.Body = New VoiceBoxService.MainService.GetFiveDataByDocNumDuiChangRequestBody()
        inValue.Body.docNum = docNum
        inValue.Body.oa = oa
        ' The cast to the interface sends the request through the channel-forwarding
        ' implementation, not back into this method.
        Dim retVal As VoiceBoxService.MainService.GetFiveDataByDocNumDuiChangResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetFiveDataByDocNumDuiChang(inValue)
        Return retVal.Body.GetFiveDataByDocNumDuiChangResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetFiveDataByDocNumDuiChang(ByVal request As VoiceBoxService.MainService.GetFiveDataByDocNumDuiChangRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetFiveDataByDocNumDuiChang
        Return MyBase.Channel.BeginGetFiveDataByDocNumDuiChang(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Begins the call without blocking, using the same two-string request as the blocking
    ''' overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetFiveDataByDocNumDuiChang(ByVal docNum As String, ByVal oa As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetFiveDataByDocNumDuiChangRequest = New VoiceBoxService.MainService.GetFiveDataByDocNumDuiChangRequest()
        inValue.Body = New VoiceBoxService.MainService.GetFiveDataByDocNumDuiChangRequestBody()
        inValue.Body.docNum = docNum
        inValue.Body.oa = oa
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetFiveDataByDocNumDuiChang(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Separate name because EndGetFiveDataByDocNumDuiChang returning String has the same parameter
    ''' list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetFiveDataByDocNumDuiChang(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetFiveDataByDocNumDuiChangResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetFiveDataByDocNumDuiChang
        Return MyBase.Channel.EndGetFiveDataByDocNumDuiChang(result)
    End Function
    
    ''' <summary>
    ''' Ends the call started by either Begin overload and returns the response body's result
    ''' string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetFiveDataByDocNumDuiChang(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetFiveDataByDocNumDuiChangResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetFiveDataByDocNumDuiChang(result)
        Return retVal.Body.GetFiveDataByDocNumDuiChangResult
    End Function
    
    ''' <summary>
    ''' Both values are strings here: index 0 is docNum and index 1 is oa, the order
    ''' GetFiveDataByDocNumDuiChangAsync packs them.
    ''' </summary>
    Private Function OnBeginGetFiveDataByDocNumDuiChang(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim docNum As String = CType(inValues(0),String)
        Dim oa As String = CType(inValues(1),String)
        Return Me.BeginGetFiveDataByDocNumDuiChang(docNum, oa, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the returned string as the one-element results array InvokeAsync expects.
    ''' </summary>
    Private Function OnEndGetFiveDataByDocNumDuiChang(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetFiveDataByDocNumDuiChang(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetFiveDataByDocNumDuiChangCompleted with this operation's own args type when a
    ''' handler is attached; otherwise the outcome is not reported.
    ''' </summary>
    Private Sub OnGetFiveDataByDocNumDuiChangCompleted(ByVal state As Object)
        If (Not (Me.GetFiveDataByDocNumDuiChangCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetFiveDataByDocNumDuiChangCompleted(Me, New VoiceBoxService.MainService.GetFiveDataByDocNumDuiChangCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Two-argument form that supplies Nothing for userState.
    ''' </summary>
    Public Sub GetFiveDataByDocNumDuiChangAsync(ByVal docNum As String, ByVal oa As String)
        Me.GetFiveDataByDocNumDuiChangAsync(docNum, oa, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based entry point for this operation; delegates are created on first use and reused on
    ''' later calls.
    ''' </summary>
    Public Sub GetFiveDataByDocNumDuiChangAsync(ByVal docNum As String, ByVal oa As String, ByVal userState As Object)
        If (Me.onBeginGetFiveDataByDocNumDuiChangDelegate Is Nothing) Then
            Me.onBeginGetFiveDataByDocNumDuiChangDelegate = AddressOf Me.OnBeginGetFiveDataByDocNumDuiChang
        End If
        If (Me.onEndGetFiveDataByDocNumDuiChangDelegate Is Nothing) Then
            Me.onEndGetFiveDataByDocNumDuiChangDelegate = AddressOf Me.OnEndGetFiveDataByDocNumDuiChang
        End If
        If (Me.onGetFiveDataByDocNumDuiChangCompletedDelegate Is Nothing) Then
            Me.onGetFiveDataByDocNumDuiChangCompletedDelegate = AddressOf Me.OnGetFiveDataByDocNumDuiChangCompleted
        End If
        ' docNum then oa, matching the indexes OnBeginGetFiveDataByDocNumDuiChang reads; both are
        ' strings, so a swap would not fail a cast but would send the values in the wrong fields.
        MyBase.InvokeAsync(Me.onBeginGetFiveDataByDocNumDuiChangDelegate, New Object() {docNum, oa}, Me.onEndGetFiveDataByDocNumDuiChangDelegate, Me.onGetFiveDataByDocNumDuiChangCompletedDelegate, userState)
    End Sub
    
End Class

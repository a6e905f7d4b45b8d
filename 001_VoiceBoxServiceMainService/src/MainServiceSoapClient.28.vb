' Exposes a set of SOAP service operations as typed client calls on a WCF ClientBase, each in up
' to three styles. The synchronous wrapper builds a request object, fills its Body and reads the
' string result back from the response Body. The Begin/End pair runs the same call in the
' IAsyncResult style. The event-based ...Async method runs the call through ClientBase.InvokeAsync
' using three cached private delegates. The OnBegin delegate unpacks the argument array, the OnEnd
' delegate packs the result, and the Completed handler raises the matching event. Each interface
' member only forwards to MyBase.Channel, so the wire call happens there.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.ServiceModel


Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Starts a TEnumsDelete call without blocking. The single argument travels to
    ''' OnBeginTEnumsDelete in a one-element array, so the Begin handler must read index 0.
    ''' Completion reaches subscribers through OnTEnumsDeleteCompleted.
    ''' </summary>
    Public Overloads Sub TEnumsDeleteAsync(ByVal tEnumsJson As String, ByVal userState As Object)
        ' The three delegates are created on the first call only and then reused on later calls. A
        ' second call on the same client therefore allocates no new delegates.
        If (Me.onBeginTEnumsDeleteDelegate Is Nothing) Then
            Me.onBeginTEnumsDeleteDelegate = AddressOf Me.OnBeginTEnumsDelete
        End If
        If (Me.onEndTEnumsDeleteDelegate Is Nothing) Then
            Me.onEndTEnumsDeleteDelegate = AddressOf Me.OnEndTEnumsDelete
        End If
        If (Me.onTEnumsDeleteCompletedDelegate Is Nothing) Then
            Me.onTEnumsDeleteCompletedDelegate = AddressOf Me.OnTEnumsDeleteCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginTEnumsDeleteDelegate, New Object() {tEnumsJson}, Me.onEndTEnumsDeleteDelegate, Me.onTEnumsDeleteCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface member for callers that already hold a message-contract request. It adds nothing
    ''' and hands the request straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetVehicleRegInfoByVnoLike(ByVal request As VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeRequest) As VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetVehicleRegInfoByVnoLike
        Return MyBase.Channel.GetVehicleRegInfoByVnoLike(request)
    End Function
    
    ''' <summary>
    ''' Convenience form that hides the message contract. For example, a call with csn 3 and vno
    ''' "AB" sends a request whose Body carries csn = 3 and vno = "AB". It then returns only the
    ''' string in GetVehicleRegInfoByVnoLikeResult, dropping the rest of the response wrapper.
    ''' </summary>
    Public Function GetVehicleRegInfoByVnoLike(ByVal csn As Integer, ByVal vno As String) As String
        Dim inValue As VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeRequest = New VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeRequest()
        inValue.Body = New VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vno = vno
        ' Casting Me to the interface selects the request-typed interface member rather than this
        ' string overload. That member is the one that forwards to the channel.
        Dim retVal As VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetVehicleRegInfoByVnoLike(inValue)
        Return retVal.Body.GetVehicleRegInfoByVnoLikeResult
    End Function
    
    ''' <summary>
    ''' Interface-level Begin call. The callback and asyncState pass unchanged to the channel, which
    ''' later hands asyncState back on the IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetVehicleRegInfoByVnoLike(ByVal request As VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetVehicleRegInfoByVnoLike
        Return MyBase.Channel.BeginGetVehicleRegInfoByVnoLike(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the same request as the synchronous form and starts it without blocking. The
    ''' IAsyncResult it returns must be passed to EndGetVehicleRegInfoByVnoLike to get the string
    ''' result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetVehicleRegInfoByVnoLike(ByVal csn As Integer, ByVal vno As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeRequest = New VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeRequest()
        inValue.Body = New VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vno = vno
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetVehicleRegInfoByVnoLike(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The interface End takes only an IAsyncResult, as does the string-returning End below. VB
    ''' cannot overload on return type alone, so this member carries a different name and is bound
    ''' to the interface through Implements.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetVehicleRegInfoByVnoLike(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetVehicleRegInfoByVnoLike
        Return MyBase.Channel.EndGetVehicleRegInfoByVnoLike(result)
    End Function
    
    ''' <summary>
    ''' Completes a call started by either Begin overload and unwraps the string from the response
    ''' Body. Because it routes through the interface cast, any fault from the channel's End
    ''' surfaces here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetVehicleRegInfoByVnoLike(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetVehicleRegInfoByVnoLike(result)
        Return retVal.Body.GetVehicleRegInfoByVnoLikeResult
    End Function
    
    ''' <summary>
    ''' Called by InvokeAsync with the array built in GetVehicleRegInfoByVnoLikeAsync. Index 0 must
    ''' hold the Integer csn and index 1 the String vno, matching {csn, vno} there.
    ''' </summary>
    Private Function OnBeginGetVehicleRegInfoByVnoLike(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim vno As String = CType(inValues(1),String)
        Return Me.BeginGetVehicleRegInfoByVnoLike(csn, vno, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' InvokeAsync expects results as an object array. The single string is wrapped at index 0 and
    ''' later appears as e.Results in the completed handler.
    ''' </summary>
    Private Function OnEndGetVehicleRegInfoByVnoLike(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetVehicleRegInfoByVnoLike(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' InvokeAsync calls this with an InvokeAsyncCompletedEventArgs as state once the call
    ''' finishes. ClientBase posts that call to the synchronization context captured when the
    ''' operation started.
    ''' </summary>
    Private Sub OnGetVehicleRegInfoByVnoLikeCompleted(ByVal state As Object)
        ' In VB, the hidden ...Event field is Nothing while no handler is attached. In that case
        ' the finished result is simply discarded.
        If (Not (Me.GetVehicleRegInfoByVnoLikeCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Copies the results array, any error, the cancel flag and the caller's userState into
            ' the operation-specific event args. An exception thrown by the End call arrives here
            ' as e.Error rather than being thrown.
            RaiseEvent GetVehicleRegInfoByVnoLikeCompleted(Me, New VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as userState, so handlers receive Nothing in UserState.
    ''' </summary>
    Public Overloads Sub GetVehicleRegInfoByVnoLikeAsync(ByVal csn As Integer, ByVal vno As String)
        Me.GetVehicleRegInfoByVnoLikeAsync(csn, vno, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form. It returns at once, and the outcome arrives only through
    ''' GetVehicleRegInfoByVnoLikeCompleted, so a handler should be attached before calling.
    ''' userState is carried through untouched to the event args.
    ''' </summary>
    Public Overloads Sub GetVehicleRegInfoByVnoLikeAsync(ByVal csn As Integer, ByVal vno As String, ByVal userState As Object)
        If (Me.onBeginGetVehicleRegInfoByVnoLikeDelegate Is Nothing) Then
            Me.onBeginGetVehicleRegInfoByVnoLikeDelegate = AddressOf Me.OnBeginGetVehicleRegInfoByVnoLike
        End If
        If (Me.onEndGetVehicleRegInfoByVnoLikeDelegate Is Nothing) Then
            Me.onEndGetVehicleRegInfoByVnoLikeDelegate = AddressOf Me.OnEndGetVehicleRegInfoByVnoLike
        End If
        If (Me.onGetVehicleRegInfoByVnoLikeCompletedDelegate Is Nothing) Then
            Me.onGetVehicleRegInfoByVnoLikeCompletedDelegate = AddressOf Me.OnGetVehicleRegInfoByVnoLikeCompleted
        End If
        ' ClientBase runs OnBegin with {csn, vno}, then OnEnd on completion, then the completed
        ' delegate with the gathered args. For example, csn 5 and vno "X" become inValues(0) = 5
        ' and inValues(1) = "X".
        MyBase.InvokeAsync(Me.onBeginGetVehicleRegInfoByVnoLikeDelegate, New Object() {csn, vno}, Me.onEndGetVehicleRegInfoByVnoLikeDelegate, Me.onGetVehicleRegInfoByVnoLikeCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface member taking a prepared request. It forwards directly to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetVehicleRegInfoByVnoLikeForZenriRen(ByVal request As VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeForZenriRenRequest) As VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeForZenriRenResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetVehicleRegInfoByVnoLikeForZenriRen
        Return MyBase.Channel.GetVehicleRegInfoByVnoLikeForZenriRen(request)
    End Function
    
    ''' <summary>
    ''' Same shape as the vno-like lookup, but the request Body carries a loginPwd string in place
    ''' of csn. The result is the GetVehicleRegInfoByVnoLikeForZenriRenResult string.
    ''' </summary>
    Public Function GetVehicleRegInfoByVnoLikeForZenriRen(ByVal loginPwd As String, ByVal vno As String) As String
        Dim inValue As VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeForZenriRenRequest = New VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeForZenriRenRequest()
        inValue.Body = New VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeForZenriRenRequestBody()
        inValue.Body.loginPwd = loginPwd
        inValue.Body.vno = vno
        ' The interface cast reaches the request-typed member, which forwards to the channel.
        Dim retVal As VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeForZenriRenResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetVehicleRegInfoByVnoLikeForZenriRen(inValue)
        Return retVal.Body.GetVehicleRegInfoByVnoLikeForZenriRenResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetVehicleRegInfoByVnoLikeForZenriRen(ByVal request As VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeForZenriRenRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetVehicleRegInfoByVnoLikeForZenriRen
        Return MyBase.Channel.BeginGetVehicleRegInfoByVnoLikeForZenriRen(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the loginPwd/vno request and starts it without blocking. Finish it with
    ''' EndGetVehicleRegInfoByVnoLikeForZenriRen.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetVehicleRegInfoByVnoLikeForZenriRen(ByVal loginPwd As String, ByVal vno As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeForZenriRenRequest = New VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeForZenriRenRequest()
        inValue.Body = New VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeForZenriRenRequestBody()
        inValue.Body.loginPwd = loginPwd
        inValue.Body.vno = vno
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetVehicleRegInfoByVnoLikeForZenriRen(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Given a distinct name because the string-returning End below has the same parameter list and
    ''' VB cannot overload on return type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetVehicleRegInfoByVnoLikeForZenriRen(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeForZenriRenResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetVehicleRegInfoByVnoLikeForZenriRen
        Return MyBase.Channel.EndGetVehicleRegInfoByVnoLikeForZenriRen(result)
    End Function
    
    ''' <summary>
    ''' Unwraps the string result from a completed Begin call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetVehicleRegInfoByVnoLikeForZenriRen(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeForZenriRenResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetVehicleRegInfoByVnoLikeForZenriRen(result)
        Return retVal.Body.GetVehicleRegInfoByVnoLikeForZenriRenResult
    End Function
    
    ''' <summary>
    ''' Both slots are read as String. Swapping the array order in the Async method would swap
    ''' loginPwd and vno silently, with no cast error.
    ''' </summary>
    Private Function OnBeginGetVehicleRegInfoByVnoLikeForZenriRen(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim loginPwd As String = CType(inValues(0),String)
        Dim vno As String = CType(inValues(1),String)
        Return Me.BeginGetVehicleRegInfoByVnoLikeForZenriRen(loginPwd, vno, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the string at index 0 for InvokeAsync to place in e.Results.
    ''' </summary>
    Private Function OnEndGetVehicleRegInfoByVnoLikeForZenriRen(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetVehicleRegInfoByVnoLikeForZenriRen(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetVehicleRegInfoByVnoLikeForZenriRenCompleted only when a handler is attached.
    ''' Otherwise the result is dropped.
    ''' </summary>
    Private Sub OnGetVehicleRegInfoByVnoLikeForZenriRenCompleted(ByVal state As Object)
        If (Not (Me.GetVehicleRegInfoByVnoLikeForZenriRenCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetVehicleRegInfoByVnoLikeForZenriRenCompleted(Me, New VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeForZenriRenCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shorthand that supplies Nothing as userState.
    ''' </summary>
    Public Overloads Sub GetVehicleRegInfoByVnoLikeForZenriRenAsync(ByVal loginPwd As String, ByVal vno As String)
        Me.GetVehicleRegInfoByVnoLikeForZenriRenAsync(loginPwd, vno, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily caches the three delegates, then lets ClientBase drive begin, end and completion for
    ''' this operation.
    ''' </summary>
    Public Overloads Sub GetVehicleRegInfoByVnoLikeForZenriRenAsync(ByVal loginPwd As String, ByVal vno As String, ByVal userState As Object)
        If (Me.onBeginGetVehicleRegInfoByVnoLikeForZenriRenDelegate Is Nothing) Then
            Me.onBeginGetVehicleRegInfoByVnoLikeForZenriRenDelegate = AddressOf Me.OnBeginGetVehicleRegInfoByVnoLikeForZenriRen
        End If
        If (Me.onEndGetVehicleRegInfoByVnoLikeForZenriRenDelegate Is Nothing) Then
            Me.onEndGetVehicleRegInfoByVnoLikeForZenriRenDelegate = AddressOf Me.OnEndGetVehicleRegInfoByVnoLikeForZenriRen
        End If
        If (Me.onGetVehicleRegInfoByVnoLikeForZenriRenCompletedDelegate Is Nothing) Then
            Me.onGetVehicleRegInfoByVnoLikeForZenriRenCompletedDelegate = AddressOf Me.OnGetVehicleRegInfoByVnoLikeForZenriRenCompleted
        End If
        ' The order must stay {loginPwd, vno} to match the indices read back in
        ' OnBeginGetVehicleRegInfoByVnoLikeForZenriRen.
        MyBase.InvokeAsync(Me.onBeginGetVehicleRegInfoByVnoLikeForZenriRenDelegate, New Object() {loginPwd, vno}, Me.onEndGetVehicleRegInfoByVnoLikeForZenriRenDelegate, Me.onGetVehicleRegInfoByVnoLikeForZenriRenCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface member for the exact vno lookup. It forwards the request to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetVehicleRegInfoByVno(ByVal request As VoiceBoxService.MainService.GetVehicleRegInfoByVnoRequest) As VoiceBoxService.MainService.GetVehicleRegInfoByVnoResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetVehicleRegInfoByVno
        Return MyBase.Channel.GetVehicleRegInfoByVno(request)
    End Function
    
    ''' <summary>
    ''' Fills csn and vno into a new request Body, sends it through the interface member and returns
    ''' GetVehicleRegInfoByVnoResult. For example, csn 7 and vno "Z" send Body.csn = 7 and Body.vno
    ''' = "Z".
    ''' </summary>
    Public Function GetVehicleRegInfoByVno(ByVal csn As Integer, ByVal vno As String) As String
        Dim inValue As VoiceBoxService.MainService.GetVehicleRegInfoByVnoRequest = New VoiceBoxService.MainService.GetVehicleRegInfoByVnoRequest()
        inValue.Body = New VoiceBoxService.MainService.GetVehicleRegInfoByVnoRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vno = vno
        Dim retVal As VoiceBoxService.MainService.GetVehicleRegInfoByVnoResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetVehicleRegInfoByVno(inValue)
        Return retVal.Body.GetVehicleRegInfoByVnoResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetVehicleRegInfoByVno(ByVal request As VoiceBoxService.MainService.GetVehicleRegInfoByVnoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetVehicleRegInfoByVno
        Return MyBase.Channel.BeginGetVehicleRegInfoByVno(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Non-blocking form of the same request. Its IAsyncResult goes to EndGetVehicleRegInfoByVno.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetVehicleRegInfoByVno(ByVal csn As Integer, ByVal vno As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetVehicleRegInfoByVnoRequest = New VoiceBoxService.MainService.GetVehicleRegInfoByVnoRequest()
        inValue.Body = New VoiceBoxService.MainService.GetVehicleRegInfoByVnoRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vno = vno
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetVehicleRegInfoByVno(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed for the same reason as the other End members: its signature matches the
    ''' string-returning End except for the return type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetVehicleRegInfoByVno(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetVehicleRegInfoByVnoResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetVehicleRegInfoByVno
        Return MyBase.Channel.EndGetVehicleRegInfoByVno(result)
    End Function
    
    ''' <summary>
    ''' Finishes the call and returns only the string result from the response Body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetVehicleRegInfoByVno(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetVehicleRegInfoByVnoResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetVehicleRegInfoByVno(result)
        Return retVal.Body.GetVehicleRegInfoByVnoResult
    End Function
    
    ''' <summary>
    ''' Reads the Integer csn from index 0 and the String vno from index 1. This order is fixed by
    ''' the {csn, vno} array in GetVehicleRegInfoByVnoAsync.
    ''' </summary>
    Private Function OnBeginGetVehicleRegInfoByVno(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim vno As String = CType(inValues(1),String)
        Return Me.BeginGetVehicleRegInfoByVno(csn, vno, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packs the string into the one-element results array that ClientBase expects.
    ''' </summary>
    Private Function OnEndGetVehicleRegInfoByVno(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetVehicleRegInfoByVno(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Converts the ClientBase completion args into GetVehicleRegInfoByVnoCompletedEventArgs. It
    ''' does so only when GetVehicleRegInfoByVnoCompleted has subscribers.
    ''' </summary>
    Private Sub OnGetVehicleRegInfoByVnoCompleted(ByVal state As Object)
        If (Not (Me.GetVehicleRegInfoByVnoCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetVehicleRegInfoByVnoCompleted(Me, New VoiceBoxService.MainService.GetVehicleRegInfoByVnoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub GetVehicleRegInfoByVnoAsync(ByVal csn As Integer, ByVal vno As String)
        Me.GetVehicleRegInfoByVnoAsync(csn, vno, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based vno lookup. It returns immediately, and the result and any error arrive through
    ''' GetVehicleRegInfoByVnoCompleted.
    ''' </summary>
    Public Overloads Sub GetVehicleRegInfoByVnoAsync(ByVal csn As Integer, ByVal vno As String, ByVal userState As Object)
        If (Me.onBeginGetVehicleRegInfoByVnoDelegate Is Nothing) Then
            Me.onBeginGetVehicleRegInfoByVnoDelegate = AddressOf Me.OnBeginGetVehicleRegInfoByVno
        End If
        If (Me.onEndGetVehicleRegInfoByVnoDelegate Is Nothing) Then
            Me.onEndGetVehicleRegInfoByVnoDelegate = AddressOf Me.OnEndGetVehicleRegInfoByVno
        End If
        If (Me.onGetVehicleRegInfoByVnoCompletedDelegate Is Nothing) Then
            Me.onGetVehicleRegInfoByVnoCompletedDelegate = AddressOf Me.OnGetVehicleRegInfoByVnoCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginGetVehicleRegInfoByVnoDelegate, New Object() {csn, vno}, Me.onEndGetVehicleRegInfoByVnoDelegate, Me.onGetVehicleRegInfoByVnoCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Here even the synchronous interface member has a prefixed name. Code in this class reaches
    ''' it only through the interface cast, as the wrapper below does.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_GetVehicleRegInfoListByCentersn(ByVal request As VoiceBoxService.MainService.GetVehicleRegInfoListByCentersnRequest) As VoiceBoxService.MainService.GetVehicleRegInfoListByCentersnResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetVehicleRegInfoListByCentersn
        Return MyBase.Channel.GetVehicleRegInfoListByCentersn(request)
    End Function
    
    ''' <summary>
    ''' Sends a request whose Body holds only csn and returns GetVehicleRegInfoListByCentersnResult
    ''' as a string.
    ''' </summary>
    Public Function GetVehicleRegInfoListByCentersn(ByVal csn As Integer) As String
        Dim inValue As VoiceBoxService.MainService.GetVehicleRegInfoListByCentersnRequest = New VoiceBoxService.MainService.GetVehicleRegInfoListByCentersnRequest()
        inValue.Body = New VoiceBoxService.MainService.GetVehicleRegInfoListByCentersnRequestBody()
        inValue.Body.csn = csn
        ' Without the cast there is no public request-typed GetVehicleRegInfoListByCentersn on
        ' this class to call. The cast binds to the prefixed implementation.
        Dim retVal As VoiceBoxService.MainService.GetVehicleRegInfoListByCentersnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetVehicleRegInfoListByCentersn(inValue)
        Return retVal.Body.GetVehicleRegInfoListByCentersnResult
    End Function
    
    ''' <summary>
    ''' Prefixed interface Begin. The public BeginGetVehicleRegInfoListByCentersn below takes csn
    ''' directly.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_BeginGetVehicleRegInfoListByCentersn(ByVal request As VoiceBoxService.MainService.GetVehicleRegInfoListByCentersnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetVehicleRegInfoListByCentersn
        Return MyBase.Channel.BeginGetVehicleRegInfoListByCentersn(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the one-field request and starts it without blocking. Finish it with
    ''' EndGetVehicleRegInfoListByCentersn.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetVehicleRegInfoListByCentersn(ByVal csn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetVehicleRegInfoListByCentersnRequest = New VoiceBoxService.MainService.GetVehicleRegInfoListByCentersnRequest()
        inValue.Body = New VoiceBoxService.MainService.GetVehicleRegInfoListByCentersnRequestBody()
        inValue.Body.csn = csn
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetVehicleRegInfoListByCentersn(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed because the string-returning End has the same parameters and differs only in return
    ''' type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetVehicleRegInfoListByCentersn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetVehicleRegInfoListByCentersnResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetVehicleRegInfoListByCentersn
        Return MyBase.Channel.EndGetVehicleRegInfoListByCentersn(result)
    End Function
    
    ''' <summary>
    ''' Ends the call via the interface member and returns the string result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetVehicleRegInfoListByCentersn(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetVehicleRegInfoListByCentersnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetVehicleRegInfoListByCentersn(result)
        Return retVal.Body.GetVehicleRegInfoListByCentersnResult
    End Function
    
    ''' <summary>
    ''' A single-argument operation: only index 0 is read, matching the one-element {csn} array
    ''' built in GetVehicleRegInfoListByCentersnAsync.
    ''' </summary>
    Private Function OnBeginGetVehicleRegInfoListByCentersn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Return Me.BeginGetVehicleRegInfoListByCentersn(csn, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the string at index 0 so it reaches the event args as e.Results.
    ''' </summary>
    Private Function OnEndGetVehicleRegInfoListByCentersn(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetVehicleRegInfoListByCentersn(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Fires GetVehicleRegInfoListByCentersnCompleted with results, error, cancel flag and
    ''' userState when a handler is attached.
    ''' </summary>
    Private Sub OnGetVehicleRegInfoListByCentersnCompleted(ByVal state As Object)
        If (Not (Me.GetVehicleRegInfoListByCentersnCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetVehicleRegInfoListByCentersnCompleted(Me, New VoiceBoxService.MainService.GetVehicleRegInfoListByCentersnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Supplies Nothing as userState.
    ''' </summary>
    Public Overloads Sub GetVehicleRegInfoListByCentersnAsync(ByVal csn As Integer)
        Me.GetVehicleRegInfoListByCentersnAsync(csn, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the three delegates on first use, then starts the call through ClientBase.
    ''' </summary>
    Public Overloads Sub GetVehicleRegInfoListByCentersnAsync(ByVal csn As Integer, ByVal userState As Object)
        If (Me.onBeginGetVehicleRegInfoListByCentersnDelegate Is Nothing) Then
            Me.onBeginGetVehicleRegInfoListByCentersnDelegate = AddressOf Me.OnBeginGetVehicleRegInfoListByCentersn
        End If
        If (Me.onEndGetVehicleRegInfoListByCentersnDelegate Is Nothing) Then
            Me.onEndGetVehicleRegInfoListByCentersnDelegate = AddressOf Me.OnEndGetVehicleRegInfoListByCentersn
        End If
        If (Me.onGetVehicleRegInfoListByCentersnCompletedDelegate Is Nothing) Then
            Me.onGetVehicleRegInfoListByCentersnCompletedDelegate = AddressOf Me.OnGetVehicleRegInfoListByCentersnCompleted
        End If
        ' The argument array holds only csn. A second element added here would be ignored unless
        ' OnBeginGetVehicleRegInfoListByCentersn also reads it.
        MyBase.InvokeAsync(Me.onBeginGetVehicleRegInfoListByCentersnDelegate, New Object() {csn}, Me.onEndGetVehicleRegInfoListByCentersnDelegate, Me.onGetVehicleRegInfoListByCentersnCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface member reached through the cast in the wrappers below. It forwards the request to
    ''' the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_GetAllVehicleRegInfoNoZipPublic(ByVal request As VoiceBoxService.MainService.GetAllVehicleRegInfoNoZipPublicRequest) As VoiceBoxService.MainService.GetAllVehicleRegInfoNoZipPublicResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetAllVehicleRegInfoNoZipPublic
        Return MyBase.Channel.GetAllVehicleRegInfoNoZipPublic(request)
    End Function
    
    ''' <summary>
    ''' Puts csn into a new request Body and returns GetAllVehicleRegInfoNoZipPublicResult from the
    ''' response.
    ''' </summary>
    Public Function GetAllVehicleRegInfoNoZipPublic(ByVal csn As Integer) As String
        Dim inValue As VoiceBoxService.MainService.GetAllVehicleRegInfoNoZipPublicRequest = New VoiceBoxService.MainService.GetAllVehicleRegInfoNoZipPublicRequest()
        inValue.Body = New VoiceBoxService.MainService.GetAllVehicleRegInfoNoZipPublicRequestBody()
        inValue.Body.csn = csn
        ' The cast is required because the request-typed member exists on this class only under
        ' its prefixed interface name.
        Dim retVal As VoiceBoxService.MainService.GetAllVehicleRegInfoNoZipPublicResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetAllVehicleRegInfoNoZipPublic(inValue)
        Return retVal.Body.GetAllVehicleRegInfoNoZipPublicResult
    End Function
    
    ''' <summary>
    ''' Prefixed interface Begin. It passes the request, callback and state unchanged to the
    ''' channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_BeginGetAllVehicleRegInfoNoZipPublic(ByVal request As VoiceBoxService.MainService.GetAllVehicleRegInfoNoZipPublicRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetAllVehicleRegInfoNoZipPublic
        Return MyBase.Channel.BeginGetAllVehicleRegInfoNoZipPublic(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Non-blocking form taking csn directly. Its IAsyncResult must go to
    ''' EndGetAllVehicleRegInfoNoZipPublic.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetAllVehicleRegInfoNoZipPublic(ByVal csn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetAllVehicleRegInfoNoZipPublicRequest = New VoiceBoxService.MainService.GetAllVehicleRegInfoNoZipPublicRequest()
        inValue.Body = New VoiceBoxService.MainService.GetAllVehicleRegInfoNoZipPublicRequestBody()
        inValue.Body.csn = csn
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetAllVehicleRegInfoNoZipPublic(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed because the string-returning End below shares its parameter list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetAllVehicleRegInfoNoZipPublic(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetAllVehicleRegInfoNoZipPublicResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetAllVehicleRegInfoNoZipPublic
        Return MyBase.Channel.EndGetAllVehicleRegInfoNoZipPublic(result)
    End Function
    
    ''' <summary>
    ''' Completes a call from either Begin form and returns the unwrapped string. A fault from the
    ''' channel's End is raised here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetAllVehicleRegInfoNoZipPublic(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetAllVehicleRegInfoNoZipPublicResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetAllVehicleRegInfoNoZipPublic(result)
        Return retVal.Body.GetAllVehicleRegInfoNoZipPublicResult
    End Function
    
End Class

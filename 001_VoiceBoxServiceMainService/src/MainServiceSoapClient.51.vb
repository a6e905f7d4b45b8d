' Wraps the MainServiceSoap contract in a WCF ClientBase proxy for several group and vehicle
' operations, and offers each of them in up to three calling styles over the same channel. In the
' synchronous style, the plain arguments go into a new request and its Body. The request then
' passes through the interface implementation to MyBase.Channel, and only the string result is
' taken from the response Body. The Begin/End style does the same packing and unpacking around the
' channel's asynchronous pair, and each End call needs the IAsyncResult returned by its Begin
' call. The event-based Async style gives ClientBase.InvokeAsync an argument array and three
' delegates that are cached per client: the begin delegate unpacks the array by position, the end
' delegate rewraps the string as a one-element array, and the completed delegate raises a typed
' ...Completed event on this client.
Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap

    ''' <summary>
    ''' Starts the add-group call without blocking and returns at once; the outcome arrives later
    ''' through the completed delegate. userState is not sent to the service; InvokeAsync carries it
    ''' through to the completion arguments so that a handler can tell overlapping calls apart.
    ''' </summary>
    Public Overloads Sub AddGroupByCenterSnGroupSnAsync(ByVal centerSn As Integer, ByVal newGroupStr As String, ByVal isTidLogin As Boolean, ByVal userState As Object)
        ' Each delegate field is filled on first use and reused by later Async calls on the same
        ' client, so repeated calls do not build new delegates.
        If (Me.onBeginAddGroupByCenterSnGroupSnDelegate Is Nothing) Then
            Me.onBeginAddGroupByCenterSnGroupSnDelegate = AddressOf Me.OnBeginAddGroupByCenterSnGroupSn
        End If
        If (Me.onEndAddGroupByCenterSnGroupSnDelegate Is Nothing) Then
            Me.onEndAddGroupByCenterSnGroupSnDelegate = AddressOf Me.OnEndAddGroupByCenterSnGroupSn
        End If
        If (Me.onAddGroupByCenterSnGroupSnCompletedDelegate Is Nothing) Then
            Me.onAddGroupByCenterSnGroupSnCompletedDelegate = AddressOf Me.OnAddGroupByCenterSnGroupSnCompleted
        End If
        ' The array order {centerSn, newGroupStr, isTidLogin} is exactly what the begin delegate
        ' receives as inValues. InvokeAsync calls the begin delegate, then the end delegate when
        ' the operation finishes, then posts the completed delegate through the synchronization
        ' context captured here. In a UI application the event therefore runs on the thread that
        ' started the call. An exception from the begin or end delegate is not thrown to this
        ' caller; it is delivered as Error in the completion arguments.
        MyBase.InvokeAsync(Me.onBeginAddGroupByCenterSnGroupSnDelegate, New Object() {centerSn, newGroupStr, isTidLogin}, Me.onEndAddGroupByCenterSnGroupSnDelegate, Me.onAddGroupByCenterSnGroupSnCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Implements the contract's synchronous operation by passing the prebuilt request straight to
    ''' the channel, which blocks until the reply arrives. The plain-argument overload below funnels
    ''' into this method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function DeleteGroupByCenterSnGroupSn(ByVal request As VoiceBoxService.MainService.DeleteGroupByCenterSnGroupSnRequest) As VoiceBoxService.MainService.DeleteGroupByCenterSnGroupSnResponse Implements VoiceBoxService.MainService.MainServiceSoap.DeleteGroupByCenterSnGroupSn
        Return MyBase.Channel.DeleteGroupByCenterSnGroupSn(request)
    End Function

    ''' <summary>
    ''' Builds a new request and Body on each call, so concurrent callers never share a request
    ''' object, and returns only the string result.
    ''' </summary>
    Public Function DeleteGroupByCenterSnGroupSn(ByVal centerSn As Integer, ByVal newGroupStr As String, ByVal isTidLogin As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.DeleteGroupByCenterSnGroupSnRequest = New VoiceBoxService.MainService.DeleteGroupByCenterSnGroupSnRequest()
        inValue.Body = New VoiceBoxService.MainService.DeleteGroupByCenterSnGroupSnRequestBody()
        inValue.Body.centerSn = centerSn
        inValue.Body.newGroupStr = newGroupStr
        inValue.Body.isTidLogin = isTidLogin
        ' The cast dispatches through the MainServiceSoap implementation above, which sends the
        ' request on the channel. A service fault or communication failure surfaces here as an
        ' exception, and then no string is returned.
        Dim retVal As VoiceBoxService.MainService.DeleteGroupByCenterSnGroupSnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).DeleteGroupByCenterSnGroupSn(inValue)
        Return retVal.Body.DeleteGroupByCenterSnGroupSnResult
    End Function

    ''' <summary>
    ''' Starts the channel's asynchronous send and returns at once with an IAsyncResult; callback
    ''' runs when the reply arrives, and asyncState comes back as that result's AsyncState.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginDeleteGroupByCenterSnGroupSn(ByVal request As VoiceBoxService.MainService.DeleteGroupByCenterSnGroupSnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginDeleteGroupByCenterSnGroupSn
        Return MyBase.Channel.BeginDeleteGroupByCenterSnGroupSn(request, callback, asyncState)
    End Function

    ''' <summary>
    ''' Fills the same three Body fields as the synchronous overload, so a change to the request
    ''' shape must be made in both places. Hand the returned IAsyncResult to
    ''' EndDeleteGroupByCenterSnGroupSn on this client to collect the result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginDeleteGroupByCenterSnGroupSn(ByVal centerSn As Integer, ByVal newGroupStr As String, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.DeleteGroupByCenterSnGroupSnRequest = New VoiceBoxService.MainService.DeleteGroupByCenterSnGroupSnRequest()
        inValue.Body = New VoiceBoxService.MainService.DeleteGroupByCenterSnGroupSnRequestBody()
        inValue.Body.centerSn = centerSn
        inValue.Body.newGroupStr = newGroupStr
        inValue.Body.isTidLogin = isTidLogin
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginDeleteGroupByCenterSnGroupSn(inValue, callback, asyncState)
    End Function

    ''' <summary>
    ''' The interface's End method returns the response object, while the public
    ''' EndDeleteGroupByCenterSnGroupSn below returns a String and takes the same IAsyncResult
    ''' parameter. Visual Basic cannot overload on return type alone, so this implementation carries
    ''' a different name and is reached only through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function MainService_MainServiceSoap_EndDeleteGroupByCenterSnGroupSn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DeleteGroupByCenterSnGroupSnResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndDeleteGroupByCenterSnGroupSn
        ' Blocks until the matching Begin operation has finished, and rethrows the fault or
        ' transport error that ended it, if there was one.
        Return MyBase.Channel.EndDeleteGroupByCenterSnGroupSn(result)
    End Function

    ''' <summary>
    ''' Completes a call started by either BeginDeleteGroupByCenterSnGroupSn overload. The cast is
    ''' needed because the response-typed End exists only under its interface name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function EndDeleteGroupByCenterSnGroupSn(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.DeleteGroupByCenterSnGroupSnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndDeleteGroupByCenterSnGroupSn(result)
        Return retVal.Body.DeleteGroupByCenterSnGroupSnResult
    End Function

    ''' <summary>
    ''' Adapter in the shape InvokeAsync expects for a begin delegate. For
    ''' DeleteGroupByCenterSnGroupSnAsync(7, "a", False), inValues is {7, "a", False}, so centerSn
    ''' becomes 7, newGroupStr becomes "a" and isTidLogin becomes False. callback and asyncState
    ''' come from InvokeAsync and are passed on untouched.
    ''' </summary>
    Private Function OnBeginDeleteGroupByCenterSnGroupSn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centerSn As Integer = CType(inValues(0),Integer)
        Dim newGroupStr As String = CType(inValues(1),String)
        Dim isTidLogin As Boolean = CType(inValues(2),Boolean)
        Return Me.BeginDeleteGroupByCenterSnGroupSn(centerSn, newGroupStr, isTidLogin, callback, asyncState)
    End Function

    ''' <summary>
    ''' Adapter for InvokeAsync's end delegate. If the service answers "done", this returns
    ''' {"done"}, and that array later reaches the event arguments as Results, with the string at
    ''' index 0.
    ''' </summary>
    Private Function OnEndDeleteGroupByCenterSnGroupSn(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndDeleteGroupByCenterSnGroupSn(result)
        Return New Object() {retVal}
    End Function

    ''' <summary>
    ''' InvokeAsync posts this method when the call finishes, and it passes its
    ''' InvokeAsyncCompletedEventArgs as state, which is why the cast below succeeds.
    ''' </summary>
    Private Sub OnDeleteGroupByCenterSnGroupSnCompleted(ByVal state As Object)
        ' DeleteGroupByCenterSnGroupSnCompletedEvent is the backing field Visual Basic creates for
        ' the DeleteGroupByCenterSnGroupSnCompleted event. When no handler is attached, no
        ' arguments are built and the result is dropped.
        If (Not (Me.DeleteGroupByCenterSnGroupSnCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied unchanged; after a failed call
            ' Error is set and Results holds no service string.
            RaiseEvent DeleteGroupByCenterSnGroupSnCompleted(Me, New DeleteGroupByCenterSnGroupSnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Passes Nothing as userState, so handlers cannot tell apart overlapping calls started through
    ''' this overload.
    ''' </summary>
    Public Sub DeleteGroupByCenterSnGroupSnAsync(ByVal centerSn As Integer, ByVal newGroupStr As String, ByVal isTidLogin As Boolean)
        Me.DeleteGroupByCenterSnGroupSnAsync(centerSn, newGroupStr, isTidLogin, Nothing)
    End Sub

    ''' <summary>
    ''' Follows the add-group Async flow for the delete operation. The cached delegates connect
    ''' InvokeAsync to OnBeginDeleteGroupByCenterSnGroupSn, OnEndDeleteGroupByCenterSnGroupSn and
    ''' OnDeleteGroupByCenterSnGroupSnCompleted.
    ''' </summary>
    Public Sub DeleteGroupByCenterSnGroupSnAsync(ByVal centerSn As Integer, ByVal newGroupStr As String, ByVal isTidLogin As Boolean, ByVal userState As Object)
        If (Me.onBeginDeleteGroupByCenterSnGroupSnDelegate Is Nothing) Then
            Me.onBeginDeleteGroupByCenterSnGroupSnDelegate = AddressOf Me.OnBeginDeleteGroupByCenterSnGroupSn
        End If
        If (Me.onEndDeleteGroupByCenterSnGroupSnDelegate Is Nothing) Then
            Me.onEndDeleteGroupByCenterSnGroupSnDelegate = AddressOf Me.OnEndDeleteGroupByCenterSnGroupSn
        End If
        If (Me.onDeleteGroupByCenterSnGroupSnCompletedDelegate Is Nothing) Then
            Me.onDeleteGroupByCenterSnGroupSnCompletedDelegate = AddressOf Me.OnDeleteGroupByCenterSnGroupSnCompleted
        End If
        ' The array order must match the indexes that OnBeginDeleteGroupByCenterSnGroupSn reads:
        ' centerSn at 0, newGroupStr at 1 and isTidLogin at 2.
        MyBase.InvokeAsync(Me.onBeginDeleteGroupByCenterSnGroupSnDelegate, New Object() {centerSn, newGroupStr, isTidLogin}, Me.onEndDeleteGroupByCenterSnGroupSnDelegate, Me.onDeleteGroupByCenterSnGroupSnCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Sends the prebuilt update-vehicle request on the channel unchanged; both synchronous
    ''' overloads reach the service through this method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function UpdateVehicleByCenterSnVehicleSn(ByVal request As VoiceBoxService.MainService.UpdateVehicleByCenterSnVehicleSnRequest) As VoiceBoxService.MainService.UpdateVehicleByCenterSnVehicleSnResponse Implements VoiceBoxService.MainService.MainServiceSoap.UpdateVehicleByCenterSnVehicleSn
        Return MyBase.Channel.UpdateVehicleByCenterSnVehicleSn(request)
    End Function

    ''' <summary>
    ''' Same call shape as the delete-group operation, with newVehicleStr in place of newGroupStr.
    ''' The string is stored in the Body as given, with no check here for Nothing or empty text.
    ''' </summary>
    Public Function UpdateVehicleByCenterSnVehicleSn(ByVal centerSn As Integer, ByVal newVehicleStr As String, ByVal isTidLogin As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.UpdateVehicleByCenterSnVehicleSnRequest = New VoiceBoxService.MainService.UpdateVehicleByCenterSnVehicleSnRequest()
        inValue.Body = New VoiceBoxService.MainService.UpdateVehicleByCenterSnVehicleSnRequestBody()
        inValue.Body.centerSn = centerSn
        inValue.Body.newVehicleStr = newVehicleStr
        inValue.Body.isTidLogin = isTidLogin
        ' The interface cast selects the request-typed implementation, so this call blocks for the
        ' round trip.
        Dim retVal As VoiceBoxService.MainService.UpdateVehicleByCenterSnVehicleSnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).UpdateVehicleByCenterSnVehicleSn(inValue)
        Return retVal.Body.UpdateVehicleByCenterSnVehicleSnResult
    End Function

    ''' <summary>
    ''' Asynchronous counterpart of the request overload; the callback fires on completion and must
    ''' lead to an End call with the same IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginUpdateVehicleByCenterSnVehicleSn(ByVal request As VoiceBoxService.MainService.UpdateVehicleByCenterSnVehicleSnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginUpdateVehicleByCenterSnVehicleSn
        Return MyBase.Channel.BeginUpdateVehicleByCenterSnVehicleSn(request, callback, asyncState)
    End Function

    ''' <summary>
    ''' Creates a new request per call, so overlapping Begin calls each send their own values.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginUpdateVehicleByCenterSnVehicleSn(ByVal centerSn As Integer, ByVal newVehicleStr As String, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.UpdateVehicleByCenterSnVehicleSnRequest = New VoiceBoxService.MainService.UpdateVehicleByCenterSnVehicleSnRequest()
        inValue.Body = New VoiceBoxService.MainService.UpdateVehicleByCenterSnVehicleSnRequestBody()
        inValue.Body.centerSn = centerSn
        inValue.Body.newVehicleStr = newVehicleStr
        inValue.Body.isTidLogin = isTidLogin
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginUpdateVehicleByCenterSnVehicleSn(inValue, callback, asyncState)
    End Function

    ''' <summary>
    ''' Named apart from EndUpdateVehicleByCenterSnVehicleSn for the same return-type clash; callers
    ''' reach it through the MainServiceSoap interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function MainService_MainServiceSoap_EndUpdateVehicleByCenterSnVehicleSn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateVehicleByCenterSnVehicleSnResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndUpdateVehicleByCenterSnVehicleSn
        Return MyBase.Channel.EndUpdateVehicleByCenterSnVehicleSn(result)
    End Function

    ''' <summary>
    ''' Call this once for each Begin call, with the IAsyncResult that Begin returned; the string
    ''' comes from the response Body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function EndUpdateVehicleByCenterSnVehicleSn(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.UpdateVehicleByCenterSnVehicleSnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndUpdateVehicleByCenterSnVehicleSn(result)
        Return retVal.Body.UpdateVehicleByCenterSnVehicleSnResult
    End Function

    ''' <summary>
    ''' For UpdateVehicleByCenterSnVehicleSnAsync(12, "v", True), inValues is {12, "v", True}; index
    ''' 0 unboxes to centerSn 12 and index 2 unboxes to isTidLogin True.
    ''' </summary>
    Private Function OnBeginUpdateVehicleByCenterSnVehicleSn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centerSn As Integer = CType(inValues(0),Integer)
        Dim newVehicleStr As String = CType(inValues(1),String)
        Dim isTidLogin As Boolean = CType(inValues(2),Boolean)
        Return Me.BeginUpdateVehicleByCenterSnVehicleSn(centerSn, newVehicleStr, isTidLogin, callback, asyncState)
    End Function

    ''' <summary>
    ''' An exception from EndUpdateVehicleByCenterSnVehicleSn leaves this adapter and is caught by
    ''' InvokeAsync, which reports it as Error rather than throwing it to the caller of
    ''' UpdateVehicleByCenterSnVehicleSnAsync.
    ''' </summary>
    Private Function OnEndUpdateVehicleByCenterSnVehicleSn(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndUpdateVehicleByCenterSnVehicleSn(result)
        Return New Object() {retVal}
    End Function

    Private Sub OnUpdateVehicleByCenterSnVehicleSnCompleted(ByVal state As Object)
        ' With no handler attached, the finished call's string and any error are discarded without
        ' notice.
        If (Not (Me.UpdateVehicleByCenterSnVehicleSnCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Handlers receive Me as sender, so one handler can serve several client instances.
            RaiseEvent UpdateVehicleByCenterSnVehicleSnCompleted(Me, New UpdateVehicleByCenterSnVehicleSnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Sub UpdateVehicleByCenterSnVehicleSnAsync(ByVal centerSn As Integer, ByVal newVehicleStr As String, ByVal isTidLogin As Boolean)
        Me.UpdateVehicleByCenterSnVehicleSnAsync(centerSn, newVehicleStr, isTidLogin, Nothing)
    End Sub

    ''' <summary>
    ''' The three delegate fields used here belong to the update-vehicle operation only, so its
    ''' calls do not touch the delegates of the other operations.
    ''' </summary>
    Public Sub UpdateVehicleByCenterSnVehicleSnAsync(ByVal centerSn As Integer, ByVal newVehicleStr As String, ByVal isTidLogin As Boolean, ByVal userState As Object)
        If (Me.onBeginUpdateVehicleByCenterSnVehicleSnDelegate Is Nothing) Then
            Me.onBeginUpdateVehicleByCenterSnVehicleSnDelegate = AddressOf Me.OnBeginUpdateVehicleByCenterSnVehicleSn
        End If
        If (Me.onEndUpdateVehicleByCenterSnVehicleSnDelegate Is Nothing) Then
            Me.onEndUpdateVehicleByCenterSnVehicleSnDelegate = AddressOf Me.OnEndUpdateVehicleByCenterSnVehicleSn
        End If
        If (Me.onUpdateVehicleByCenterSnVehicleSnCompletedDelegate Is Nothing) Then
            Me.onUpdateVehicleByCenterSnVehicleSnCompletedDelegate = AddressOf Me.OnUpdateVehicleByCenterSnVehicleSnCompleted
        End If
        ' userState stays inside InvokeAsync; the service receives only the three packed values.
        MyBase.InvokeAsync(Me.onBeginUpdateVehicleByCenterSnVehicleSnDelegate, New Object() {centerSn, newVehicleStr, isTidLogin}, Me.onEndUpdateVehicleByCenterSnVehicleSnDelegate, Me.onUpdateVehicleByCenterSnVehicleSnCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Forwards the prebuilt request for this four-string operation straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function AddIMEIVehicleByCenterSnForZenriRen(ByVal request As VoiceBoxService.MainService.AddIMEIVehicleByCenterSnForZenriRenRequest) As VoiceBoxService.MainService.AddIMEIVehicleByCenterSnForZenriRenResponse Implements VoiceBoxService.MainService.MainServiceSoap.AddIMEIVehicleByCenterSnForZenriRen
        Return MyBase.Channel.AddIMEIVehicleByCenterSnForZenriRen(request)
    End Function

    ''' <summary>
    ''' Unlike the other operations, this one takes four strings and no centerSn or isTidLogin. Each
    ''' string is copied into the Body field of the same name, so loginPwd travels in the request
    ''' message with the others.
    ''' </summary>
    Public Function AddIMEIVehicleByCenterSnForZenriRen(ByVal imei As String, ByVal username As String, ByVal phone As String, ByVal loginPwd As String) As String
        Dim inValue As VoiceBoxService.MainService.AddIMEIVehicleByCenterSnForZenriRenRequest = New VoiceBoxService.MainService.AddIMEIVehicleByCenterSnForZenriRenRequest()
        inValue.Body = New VoiceBoxService.MainService.AddIMEIVehicleByCenterSnForZenriRenRequestBody()
        inValue.Body.imei = imei
        inValue.Body.username = username
        inValue.Body.phone = phone
        inValue.Body.loginPwd = loginPwd
        ' Blocks for the round trip through the interface implementation; a fault surfaces here as
        ' an exception.
        Dim retVal As VoiceBoxService.MainService.AddIMEIVehicleByCenterSnForZenriRenResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).AddIMEIVehicleByCenterSnForZenriRen(inValue)
        Return retVal.Body.AddIMEIVehicleByCenterSnForZenriRenResult
    End Function

    ''' <summary>
    ''' Asynchronous send of a prebuilt request; complete it with the End method and the same
    ''' IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginAddIMEIVehicleByCenterSnForZenriRen(ByVal request As VoiceBoxService.MainService.AddIMEIVehicleByCenterSnForZenriRenRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginAddIMEIVehicleByCenterSnForZenriRen
        Return MyBase.Channel.BeginAddIMEIVehicleByCenterSnForZenriRen(request, callback, asyncState)
    End Function

    ''' <summary>
    ''' Sets the four Body fields in the same way as the synchronous overload, so both must change
    ''' together if the request gains a field.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginAddIMEIVehicleByCenterSnForZenriRen(ByVal imei As String, ByVal username As String, ByVal phone As String, ByVal loginPwd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.AddIMEIVehicleByCenterSnForZenriRenRequest = New VoiceBoxService.MainService.AddIMEIVehicleByCenterSnForZenriRenRequest()
        inValue.Body = New VoiceBoxService.MainService.AddIMEIVehicleByCenterSnForZenriRenRequestBody()
        inValue.Body.imei = imei
        inValue.Body.username = username
        inValue.Body.phone = phone
        inValue.Body.loginPwd = loginPwd
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginAddIMEIVehicleByCenterSnForZenriRen(inValue, callback, asyncState)
    End Function

    ''' <summary>
    ''' Separate name because the String-returning End below has the same parameter list; it is
    ''' reached through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function MainService_MainServiceSoap_EndAddIMEIVehicleByCenterSnForZenriRen(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.AddIMEIVehicleByCenterSnForZenriRenResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndAddIMEIVehicleByCenterSnForZenriRen
        Return MyBase.Channel.EndAddIMEIVehicleByCenterSnForZenriRen(result)
    End Function

    ''' <summary>
    ''' Completes a call started by either BeginAddIMEIVehicleByCenterSnForZenriRen overload and
    ''' returns the string from the response Body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function EndAddIMEIVehicleByCenterSnForZenriRen(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.AddIMEIVehicleByCenterSnForZenriRenResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndAddIMEIVehicleByCenterSnForZenriRen(result)
        Return retVal.Body.AddIMEIVehicleByCenterSnForZenriRenResult
    End Function

    ''' <summary>
    ''' All four values are strings, so if the array order in
    ''' AddIMEIVehicleByCenterSnForZenriRenAsync changes, these casts still succeed and the
    ''' values are silently sent as the wrong fields. Keep both orders identical.
    ''' </summary>
    Private Function OnBeginAddIMEIVehicleByCenterSnForZenriRen(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' For AddIMEIVehicleByCenterSnForZenriRenAsync("i", "u", "p", "w"), inValues is {"i", "u",
        ' "p", "w"}, so imei is "i", username is "u", phone is "p" and loginPwd is "w".
        Dim imei As String = CType(inValues(0),String)
        Dim username As String = CType(inValues(1),String)
        Dim phone As String = CType(inValues(2),String)
        Dim loginPwd As String = CType(inValues(3),String)
        Return Me.BeginAddIMEIVehicleByCenterSnForZenriRen(imei, username, phone, loginPwd, callback, asyncState)
    End Function

    ''' <summary>
    ''' Wraps the result as a one-element array, which the completed handler passes on as Results.
    ''' </summary>
    Private Function OnEndAddIMEIVehicleByCenterSnForZenriRen(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndAddIMEIVehicleByCenterSnForZenriRen(result)
        Return New Object() {retVal}
    End Function

    Private Sub OnAddIMEIVehicleByCenterSnForZenriRenCompleted(ByVal state As Object)
        ' The event is raised only when the backing field shows at least one subscriber.
        If (Not (Me.AddIMEIVehicleByCenterSnForZenriRenCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent AddIMEIVehicleByCenterSnForZenriRenCompleted(Me, New AddIMEIVehicleByCenterSnForZenriRenCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Sub AddIMEIVehicleByCenterSnForZenriRenAsync(ByVal imei As String, ByVal username As String, ByVal phone As String, ByVal loginPwd As String)
        Me.AddIMEIVehicleByCenterSnForZenriRenAsync(imei, username, phone, loginPwd, Nothing)
    End Sub

    ''' <summary>
    ''' The array order imei, username, phone, loginPwd must match the indexes read in
    ''' OnBeginAddIMEIVehicleByCenterSnForZenriRen.
    ''' </summary>
    Public Sub AddIMEIVehicleByCenterSnForZenriRenAsync(ByVal imei As String, ByVal username As String, ByVal phone As String, ByVal loginPwd As String, ByVal userState As Object)
        ' The delegates are cached per client, as in the other Async methods, and bound to this
        ' operation's three adapters.
        If (Me.onBeginAddIMEIVehicleByCenterSnForZenriRenDelegate Is Nothing) Then
            Me.onBeginAddIMEIVehicleByCenterSnForZenriRenDelegate = AddressOf Me.OnBeginAddIMEIVehicleByCenterSnForZenriRen
        End If
        If (Me.onEndAddIMEIVehicleByCenterSnForZenriRenDelegate Is Nothing) Then
            Me.onEndAddIMEIVehicleByCenterSnForZenriRenDelegate = AddressOf Me.OnEndAddIMEIVehicleByCenterSnForZenriRen
        End If
        If (Me.onAddIMEIVehicleByCenterSnForZenriRenCompletedDelegate Is Nothing) Then
            Me.onAddIMEIVehicleByCenterSnForZenriRenCompletedDelegate = AddressOf Me.OnAddIMEIVehicleByCenterSnForZenriRenCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginAddIMEIVehicleByCenterSnForZenriRenDelegate, New Object() {imei, username, phone, loginPwd}, Me.onEndAddIMEIVehicleByCenterSnForZenriRenDelegate, Me.onAddIMEIVehicleByCenterSnForZenriRenCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Sends the prebuilt add-vehicle request on the channel and blocks until the response returns.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function AddVehicleByCenterSnVehicleSn(ByVal request As VoiceBoxService.MainService.AddVehicleByCenterSnVehicleSnRequest) As VoiceBoxService.MainService.AddVehicleByCenterSnVehicleSnResponse Implements VoiceBoxService.MainService.MainServiceSoap.AddVehicleByCenterSnVehicleSn
        Return MyBase.Channel.AddVehicleByCenterSnVehicleSn(request)
    End Function

    ''' <summary>
    ''' Takes the same arguments as UpdateVehicleByCenterSnVehicleSn but builds an add-vehicle
    ''' request, so the two cannot be swapped by changing only the message type.
    ''' </summary>
    Public Function AddVehicleByCenterSnVehicleSn(ByVal centerSn As Integer, ByVal newVehicleStr As String, ByVal isTidLogin As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.AddVehicleByCenterSnVehicleSnRequest = New VoiceBoxService.MainService.AddVehicleByCenterSnVehicleSnRequest()
        inValue.Body = New VoiceBoxService.MainService.AddVehicleByCenterSnVehicleSnRequestBody()
        inValue.Body.centerSn = centerSn
        inValue.Body.newVehicleStr = newVehicleStr
        inValue.Body.isTidLogin = isTidLogin
        ' Dispatches through the interface implementation; a service fault surfaces here as an
        ' exception.
        Dim retVal As VoiceBoxService.MainService.AddVehicleByCenterSnVehicleSnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).AddVehicleByCenterSnVehicleSn(inValue)
        Return retVal.Body.AddVehicleByCenterSnVehicleSnResult
    End Function

    ''' <summary>
    ''' Starts the add-vehicle send on the channel; asyncState comes back as the IAsyncResult's
    ''' AsyncState.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginAddVehicleByCenterSnVehicleSn(ByVal request As VoiceBoxService.MainService.AddVehicleByCenterSnVehicleSnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginAddVehicleByCenterSnVehicleSn
        Return MyBase.Channel.BeginAddVehicleByCenterSnVehicleSn(request, callback, asyncState)
    End Function

    ''' <summary>
    ''' Builds a new request per call and starts it; finish it with
    ''' EndAddVehicleByCenterSnVehicleSn.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginAddVehicleByCenterSnVehicleSn(ByVal centerSn As Integer, ByVal newVehicleStr As String, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.AddVehicleByCenterSnVehicleSnRequest = New VoiceBoxService.MainService.AddVehicleByCenterSnVehicleSnRequest()
        inValue.Body = New VoiceBoxService.MainService.AddVehicleByCenterSnVehicleSnRequestBody()
        inValue.Body.centerSn = centerSn
        inValue.Body.newVehicleStr = newVehicleStr
        inValue.Body.isTidLogin = isTidLogin
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginAddVehicleByCenterSnVehicleSn(inValue, callback, asyncState)
    End Function

    ''' <summary>
    ''' Carries a distinct name because Visual Basic cannot overload
    ''' EndAddVehicleByCenterSnVehicleSn on return type alone.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function MainService_MainServiceSoap_EndAddVehicleByCenterSnVehicleSn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.AddVehicleByCenterSnVehicleSnResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndAddVehicleByCenterSnVehicleSn
        Return MyBase.Channel.EndAddVehicleByCenterSnVehicleSn(result)
    End Function

    ''' <summary>
    ''' Pass the IAsyncResult from the matching Begin call; the response Body's result string is
    ''' returned.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function EndAddVehicleByCenterSnVehicleSn(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.AddVehicleByCenterSnVehicleSnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndAddVehicleByCenterSnVehicleSn(result)
        Return retVal.Body.AddVehicleByCenterSnVehicleSnResult
    End Function

    ''' <summary>
    ''' For AddVehicleByCenterSnVehicleSnAsync(3, "x", False), inValues is {3, "x", False}, giving
    ''' centerSn 3, newVehicleStr "x" and isTidLogin False.
    ''' </summary>
    Private Function OnBeginAddVehicleByCenterSnVehicleSn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centerSn As Integer = CType(inValues(0),Integer)
        Dim newVehicleStr As String = CType(inValues(1),String)
        Dim isTidLogin As Boolean = CType(inValues(2),Boolean)
        Return Me.BeginAddVehicleByCenterSnVehicleSn(centerSn, newVehicleStr, isTidLogin, callback, asyncState)
    End Function

    ''' <summary>
    ''' An exception from the End call propagates to InvokeAsync, which delivers it as Error in the
    ''' completion arguments.
    ''' </summary>
    Private Function OnEndAddVehicleByCenterSnVehicleSn(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndAddVehicleByCenterSnVehicleSn(result)
        Return New Object() {retVal}
    End Function

    Private Sub OnAddVehicleByCenterSnVehicleSnCompleted(ByVal state As Object)
        ' When no handler is attached, the result of the finished call is dropped.
        If (Not (Me.AddVehicleByCenterSnVehicleSnCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent AddVehicleByCenterSnVehicleSnCompleted(Me, New AddVehicleByCenterSnVehicleSnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Sub AddVehicleByCenterSnVehicleSnAsync(ByVal centerSn As Integer, ByVal newVehicleStr As String, ByVal isTidLogin As Boolean)
        Me.AddVehicleByCenterSnVehicleSnAsync(centerSn, newVehicleStr, isTidLogin, Nothing)
    End Sub

    ''' <summary>
    ''' The delegates are created on first use and reused for later add-vehicle calls on this
    ''' client.
    ''' </summary>
    Public Sub AddVehicleByCenterSnVehicleSnAsync(ByVal centerSn As Integer, ByVal newVehicleStr As String, ByVal isTidLogin As Boolean, ByVal userState As Object)
        If (Me.onBeginAddVehicleByCenterSnVehicleSnDelegate Is Nothing) Then
            Me.onBeginAddVehicleByCenterSnVehicleSnDelegate = AddressOf Me.OnBeginAddVehicleByCenterSnVehicleSn
        End If
        If (Me.onEndAddVehicleByCenterSnVehicleSnDelegate Is Nothing) Then
            Me.onEndAddVehicleByCenterSnVehicleSnDelegate = AddressOf Me.OnEndAddVehicleByCenterSnVehicleSn
        End If
        If (Me.onAddVehicleByCenterSnVehicleSnCompletedDelegate Is Nothing) Then
            Me.onAddVehicleByCenterSnVehicleSnCompletedDelegate = AddressOf Me.OnAddVehicleByCenterSnVehicleSnCompleted
        End If
        ' The array order here fixes the indexes that OnBeginAddVehicleByCenterSnVehicleSn reads.
        MyBase.InvokeAsync(Me.onBeginAddVehicleByCenterSnVehicleSnDelegate, New Object() {centerSn, newVehicleStr, isTidLogin}, Me.onEndAddVehicleByCenterSnVehicleSnDelegate, Me.onAddVehicleByCenterSnVehicleSnCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Sends the prebuilt AddExists request on the channel and blocks for the reply.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function AddExistsVehicleByCenterSnVehicleSn(ByVal request As VoiceBoxService.MainService.AddExistsVehicleByCenterSnVehicleSnRequest) As VoiceBoxService.MainService.AddExistsVehicleByCenterSnVehicleSnResponse Implements VoiceBoxService.MainService.MainServiceSoap.AddExistsVehicleByCenterSnVehicleSn
        Return MyBase.Channel.AddExistsVehicleByCenterSnVehicleSn(request)
    End Function

    ''' <summary>
    ''' Takes the same three arguments as AddVehicleByCenterSnVehicleSn but sends them in an
    ''' AddExists request.
    ''' </summary>
    Public Function AddExistsVehicleByCenterSnVehicleSn(ByVal centerSn As Integer, ByVal newVehicleStr As String, ByVal isTidLogin As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.AddExistsVehicleByCenterSnVehicleSnRequest = New VoiceBoxService.MainService.AddExistsVehicleByCenterSnVehicleSnRequest()
        inValue.Body = New VoiceBoxService.MainService.AddExistsVehicleByCenterSnVehicleSnRequestBody()
        inValue.Body.centerSn = centerSn
        inValue.Body.newVehicleStr = newVehicleStr
        inValue.Body.isTidLogin = isTidLogin
        ' The interface cast reaches the request-typed implementation, which forwards to the
        ' channel; faults surface here as exceptions.
        Dim retVal As VoiceBoxService.MainService.AddExistsVehicleByCenterSnVehicleSnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).AddExistsVehicleByCenterSnVehicleSn(inValue)
        Return retVal.Body.AddExistsVehicleByCenterSnVehicleSnResult
    End Function

    ''' <summary>
    ''' Starts the AddExists send asynchronously with a prebuilt request.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginAddExistsVehicleByCenterSnVehicleSn(ByVal request As VoiceBoxService.MainService.AddExistsVehicleByCenterSnVehicleSnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginAddExistsVehicleByCenterSnVehicleSn
        ' Returns the channel's IAsyncResult at once; callback runs when the reply arrives.
        Return MyBase.Channel.BeginAddExistsVehicleByCenterSnVehicleSn(request, callback, asyncState)
    End Function

End Class

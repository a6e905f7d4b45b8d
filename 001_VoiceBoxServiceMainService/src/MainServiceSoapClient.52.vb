' Client-side proxy for a SOAP service that adds, deletes and looks up vehicles by a center serial
' number plus a vehicle string, vehicle number or terminal ID, and that looks up a vehicle by
' terminal ID and login password. Operations come in layers. Interface-implementing members hand a
' request wrapper or IAsyncResult straight to the WCF channel. Plain-argument overloads fill a
' request Body, call those members by casting Me to the interface, and unwrap the String result.
' The event-based Async methods pack their arguments into an Object array and pass cached
' delegates to ClientBase.InvokeAsync, which calls OnBegin to unpack them, then OnEnd to repack
' the result, then OnCompleted to raise a typed event. Option Strict On is why every
' Object-to-value step is written as an explicit CType.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Each operation's Begin and End delegates are created on the first event-based Async call for
    ''' that operation and then reused for the life of this client, so InvokeAsync receives the same
    ''' instances every time; this pair serves AddExistsVehicleByCenterSnVehicleSnAsync.
    ''' </summary>
    Private onBeginAddExistsVehicleByCenterSnVehicleSnDelegate As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).BeginOperationDelegate
    
    Private onEndAddExistsVehicleByCenterSnVehicleSnDelegate As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).EndOperationDelegate
    
    ''' <summary>
    ''' Cached for DeleteVehicleByCenterSnVehicleSnAsync and left Nothing until that method first
    ''' runs.
    ''' </summary>
    Private onBeginDeleteVehicleByCenterSnVehicleSnDelegate As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).BeginOperationDelegate
    
    Private onEndDeleteVehicleByCenterSnVehicleSnDelegate As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).EndOperationDelegate
    
    ''' <summary>
    ''' Cached for QueryVehicleByCenterSnVehicleNoAsync, following the same create-once rule.
    ''' </summary>
    Private onBeginQueryVehicleByCenterSnVehicleNoDelegate As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).BeginOperationDelegate
    
    Private onEndQueryVehicleByCenterSnVehicleNoDelegate As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).EndOperationDelegate
    
    ''' <summary>
    ''' Cached for QueryVehicleByCenterSnTerminalidAsync, following the same create-once rule.
    ''' </summary>
    Private onBeginQueryVehicleByCenterSnTerminalidDelegate As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).BeginOperationDelegate
    
    Private onEndQueryVehicleByCenterSnTerminalidDelegate As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).EndOperationDelegate
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginAddExistsVehicleByCenterSnVehicleSn(ByVal centerSn As Integer, ByVal newVehicleStr As String, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.AddExistsVehicleByCenterSnVehicleSnRequest = New VoiceBoxService.MainService.AddExistsVehicleByCenterSnVehicleSnRequest()
        inValue.Body = New VoiceBoxService.MainService.AddExistsVehicleByCenterSnVehicleSnRequestBody()
        inValue.Body.centerSn = centerSn
        inValue.Body.newVehicleStr = newVehicleStr
        inValue.Body.isTidLogin = isTidLogin
        ' The cast routes the call through the MainServiceSoap interface, so the Begin that takes
        ' the request wrapper runs instead of this plain-argument overload calling itself.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginAddExistsVehicleByCenterSnVehicleSn(inValue,callback,asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndAddExistsVehicleByCenterSnVehicleSn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.AddExistsVehicleByCenterSnVehicleSnResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndAddExistsVehicleByCenterSnVehicleSn
        ' MyBase.Channel is the channel ClientBase creates for this client; a fault or
        ' communication error from the call is thrown when the call is completed here.
        Return MyBase.Channel.EndAddExistsVehicleByCenterSnVehicleSn(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndAddExistsVehicleByCenterSnVehicleSn(ByVal result As System.IAsyncResult) As String
        ' Going through the interface reaches the renamed implementation above, which returns the
        ' wrapper, rather than this method itself.
        Dim retVal As VoiceBoxService.MainService.AddExistsVehicleByCenterSnVehicleSnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndAddExistsVehicleByCenterSnVehicleSn(result)
        Return retVal.Body.AddExistsVehicleByCenterSnVehicleSnResult
    End Function
    
    ''' <summary>
    ''' Begin delegate for InvokeAsync. The array is the one built in
    ''' AddExistsVehicleByCenterSnVehicleSnAsync, so positions 0, 1 and 2 must stay centerSn,
    ''' newVehicleStr and isTidLogin; a different order would make these CType conversions fail at
    ''' run time. Example: a call to Async(5, v, True) arrives here as {5, v, True}.
    ''' </summary>
    Private Function OnBeginAddExistsVehicleByCenterSnVehicleSn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centerSn As Integer = CType(inValues(0),Integer)
        Dim newVehicleStr As String = CType(inValues(1),String)
        Dim isTidLogin As Boolean = CType(inValues(2),Boolean)
        Return Me.BeginAddExistsVehicleByCenterSnVehicleSn(centerSn, newVehicleStr, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End delegate for InvokeAsync. It wraps the single String result in a one-element array,
    ''' which ClientBase hands back as Results in the completion args, so Results(0) is that String.
    ''' </summary>
    Private Function OnEndAddExistsVehicleByCenterSnVehicleSn(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndAddExistsVehicleByCenterSnVehicleSn(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback that InvokeAsync posts once the call finishes or fails. State is the
    ''' InvokeAsyncCompletedEventArgs that ClientBase builds; it carries the End delegate's array,
    ''' any exception, the cancel flag and the caller's userState.
    ''' </summary>
    Private Sub OnAddExistsVehicleByCenterSnVehicleSnCompleted(ByVal state As Object)
        ' When no handler is attached, nothing is raised and the outcome, including any error,
        ' goes unobserved.
        If (Not (Me.AddExistsVehicleByCenterSnVehicleSnCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Copies the generic results, error, cancel flag and user state into the
            ' operation-specific args, so subscribers receive a typed event.
            RaiseEvent AddExistsVehicleByCenterSnVehicleSnCompleted(Me, New VoiceBoxService.MainService.AddExistsVehicleByCenterSnVehicleSnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the call with a Nothing userState; use the four-argument overload when calls overlap
    ''' and the handlers must tell them apart.
    ''' </summary>
    Public Overloads Sub AddExistsVehicleByCenterSnVehicleSnAsync(ByVal centerSn As Integer, ByVal newVehicleStr As String, ByVal isTidLogin As Boolean)
        Me.AddExistsVehicleByCenterSnVehicleSnAsync(centerSn, newVehicleStr, isTidLogin, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns at once. The result arrives through the AddExistsVehicleByCenterSnVehicleSnCompleted
    ''' event, which OnAddExistsVehicleByCenterSnVehicleSnCompleted raises.
    ''' </summary>
    Public Overloads Sub AddExistsVehicleByCenterSnVehicleSnAsync(ByVal centerSn As Integer, ByVal newVehicleStr As String, ByVal isTidLogin As Boolean, ByVal userState As Object)
        ' Each delegate is created only while it is still Nothing, so repeated calls reuse the
        ' same instances.
        If (Me.onBeginAddExistsVehicleByCenterSnVehicleSnDelegate Is Nothing) Then
            Me.onBeginAddExistsVehicleByCenterSnVehicleSnDelegate = AddressOf Me.OnBeginAddExistsVehicleByCenterSnVehicleSn
        End If
        If (Me.onEndAddExistsVehicleByCenterSnVehicleSnDelegate Is Nothing) Then
            Me.onEndAddExistsVehicleByCenterSnVehicleSnDelegate = AddressOf Me.OnEndAddExistsVehicleByCenterSnVehicleSn
        End If
        If (Me.onAddExistsVehicleByCenterSnVehicleSnCompletedDelegate Is Nothing) Then
            Me.onAddExistsVehicleByCenterSnVehicleSnCompletedDelegate = AddressOf Me.OnAddExistsVehicleByCenterSnVehicleSnCompleted
        End If
        ' The order of the argument array here defines what
        ' OnBeginAddExistsVehicleByCenterSnVehicleSn reads by index; ClientBase then runs the
        ' begin, end and completed delegates in that order.
        MyBase.InvokeAsync(Me.onBeginAddExistsVehicleByCenterSnVehicleSnDelegate, New Object() {centerSn, newVehicleStr, isTidLogin}, Me.onEndAddExistsVehicleByCenterSnVehicleSnDelegate, Me.onAddExistsVehicleByCenterSnVehicleSnCompletedDelegate, userState)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteVehicleByCenterSnVehicleSn(ByVal request As VoiceBoxService.MainService.DeleteVehicleByCenterSnVehicleSnRequest) As VoiceBoxService.MainService.DeleteVehicleByCenterSnVehicleSnResponse Implements VoiceBoxService.MainService.MainServiceSoap.DeleteVehicleByCenterSnVehicleSn
        Return MyBase.Channel.DeleteVehicleByCenterSnVehicleSn(request)
    End Function
    
    ''' <summary>
    ''' Blocking form with plain arguments. A fresh request and body are built on every call, so
    ''' nothing carries over between calls. The string parameter has the same name, newVehicleStr,
    ''' as in the add operation and is written to the body field of that name.
    ''' </summary>
    Public Function DeleteVehicleByCenterSnVehicleSn(ByVal centerSn As Integer, ByVal newVehicleStr As String, ByVal isTidLogin As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.DeleteVehicleByCenterSnVehicleSnRequest = New VoiceBoxService.MainService.DeleteVehicleByCenterSnVehicleSnRequest()
        inValue.Body = New VoiceBoxService.MainService.DeleteVehicleByCenterSnVehicleSnRequestBody()
        inValue.Body.centerSn = centerSn
        inValue.Body.newVehicleStr = newVehicleStr
        inValue.Body.isTidLogin = isTidLogin
        ' The cast reaches the interface-bound overload, which takes the request wrapper and
        ' forwards it to the channel.
        Dim retVal As VoiceBoxService.MainService.DeleteVehicleByCenterSnVehicleSnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).DeleteVehicleByCenterSnVehicleSn(inValue)
        ' Only the String result leaves this method; a response whose Body is Nothing would raise
        ' NullReferenceException at this line.
        Return retVal.Body.DeleteVehicleByCenterSnVehicleSnResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDeleteVehicleByCenterSnVehicleSn(ByVal request As VoiceBoxService.MainService.DeleteVehicleByCenterSnVehicleSnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginDeleteVehicleByCenterSnVehicleSn
        Return MyBase.Channel.BeginDeleteVehicleByCenterSnVehicleSn(request,callback,asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDeleteVehicleByCenterSnVehicleSn(ByVal centerSn As Integer, ByVal newVehicleStr As String, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.DeleteVehicleByCenterSnVehicleSnRequest = New VoiceBoxService.MainService.DeleteVehicleByCenterSnVehicleSnRequest()
        inValue.Body = New VoiceBoxService.MainService.DeleteVehicleByCenterSnVehicleSnRequestBody()
        inValue.Body.centerSn = centerSn
        inValue.Body.newVehicleStr = newVehicleStr
        inValue.Body.isTidLogin = isTidLogin
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginDeleteVehicleByCenterSnVehicleSn(inValue,callback,asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndDeleteVehicleByCenterSnVehicleSn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DeleteVehicleByCenterSnVehicleSnResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndDeleteVehicleByCenterSnVehicleSn
        Return MyBase.Channel.EndDeleteVehicleByCenterSnVehicleSn(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndDeleteVehicleByCenterSnVehicleSn(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.DeleteVehicleByCenterSnVehicleSnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndDeleteVehicleByCenterSnVehicleSn(result)
        Return retVal.Body.DeleteVehicleByCenterSnVehicleSnResult
    End Function
    
    ''' <summary>
    ''' Reads the array built by DeleteVehicleByCenterSnVehicleSnAsync in a fixed order: index 0 is
    ''' Integer, 1 is String, 2 is Boolean.
    ''' </summary>
    Private Function OnBeginDeleteVehicleByCenterSnVehicleSn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centerSn As Integer = CType(inValues(0),Integer)
        Dim newVehicleStr As String = CType(inValues(1),String)
        Dim isTidLogin As Boolean = CType(inValues(2),Boolean)
        Return Me.BeginDeleteVehicleByCenterSnVehicleSn(centerSn, newVehicleStr, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Puts the String result into the array as Results(0) for the completion args.
    ''' </summary>
    Private Function OnEndDeleteVehicleByCenterSnVehicleSn(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndDeleteVehicleByCenterSnVehicleSn(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Runs after InvokeAsync has finished the End step, and is skipped entirely when no handler is
    ''' subscribed to DeleteVehicleByCenterSnVehicleSnCompleted.
    ''' </summary>
    Private Sub OnDeleteVehicleByCenterSnVehicleSnCompleted(ByVal state As Object)
        If (Not (Me.DeleteVehicleByCenterSnVehicleSnCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent DeleteVehicleByCenterSnVehicleSnCompleted(Me, New VoiceBoxService.MainService.DeleteVehicleByCenterSnVehicleSnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Convenience overload that forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub DeleteVehicleByCenterSnVehicleSnAsync(ByVal centerSn As Integer, ByVal newVehicleStr As String, ByVal isTidLogin As Boolean)
        Me.DeleteVehicleByCenterSnVehicleSnAsync(centerSn, newVehicleStr, isTidLogin, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based entry point. It creates the three delegates on first use, then passes them to
    ''' InvokeAsync with the packed arguments; the result comes back through the
    ''' DeleteVehicleByCenterSnVehicleSnCompleted event.
    ''' </summary>
    Public Overloads Sub DeleteVehicleByCenterSnVehicleSnAsync(ByVal centerSn As Integer, ByVal newVehicleStr As String, ByVal isTidLogin As Boolean, ByVal userState As Object)
        If (Me.onBeginDeleteVehicleByCenterSnVehicleSnDelegate Is Nothing) Then
            Me.onBeginDeleteVehicleByCenterSnVehicleSnDelegate = AddressOf Me.OnBeginDeleteVehicleByCenterSnVehicleSn
        End If
        If (Me.onEndDeleteVehicleByCenterSnVehicleSnDelegate Is Nothing) Then
            Me.onEndDeleteVehicleByCenterSnVehicleSnDelegate = AddressOf Me.OnEndDeleteVehicleByCenterSnVehicleSn
        End If
        If (Me.onDeleteVehicleByCenterSnVehicleSnCompletedDelegate Is Nothing) Then
            Me.onDeleteVehicleByCenterSnVehicleSnCompletedDelegate = AddressOf Me.OnDeleteVehicleByCenterSnVehicleSnCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginDeleteVehicleByCenterSnVehicleSnDelegate, New Object() {centerSn, newVehicleStr, isTidLogin}, Me.onEndDeleteVehicleByCenterSnVehicleSnDelegate, Me.onDeleteVehicleByCenterSnVehicleSnCompletedDelegate, userState)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QueryVehicleByCenterSnVehicleNo(ByVal request As VoiceBoxService.MainService.QueryVehicleByCenterSnVehicleNoRequest) As VoiceBoxService.MainService.QueryVehicleByCenterSnVehicleNoResponse Implements VoiceBoxService.MainService.MainServiceSoap.QueryVehicleByCenterSnVehicleNo
        Return MyBase.Channel.QueryVehicleByCenterSnVehicleNo(request)
    End Function
    
    ''' <summary>
    ''' Plain-argument lookup by vehicle number. The body uses a vehicleNo field where add and
    ''' delete use newVehicleStr; centerSn and isTidLogin are set the same way.
    ''' </summary>
    Public Function QueryVehicleByCenterSnVehicleNo(ByVal centerSn As Integer, ByVal vehicleNo As String, ByVal isTidLogin As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.QueryVehicleByCenterSnVehicleNoRequest = New VoiceBoxService.MainService.QueryVehicleByCenterSnVehicleNoRequest()
        inValue.Body = New VoiceBoxService.MainService.QueryVehicleByCenterSnVehicleNoRequestBody()
        inValue.Body.centerSn = centerSn
        inValue.Body.vehicleNo = vehicleNo
        inValue.Body.isTidLogin = isTidLogin
        Dim retVal As VoiceBoxService.MainService.QueryVehicleByCenterSnVehicleNoResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).QueryVehicleByCenterSnVehicleNo(inValue)
        ' Unwraps the lookup's String result from the response body.
        Return retVal.Body.QueryVehicleByCenterSnVehicleNoResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginQueryVehicleByCenterSnVehicleNo(ByVal request As VoiceBoxService.MainService.QueryVehicleByCenterSnVehicleNoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginQueryVehicleByCenterSnVehicleNo
        Return MyBase.Channel.BeginQueryVehicleByCenterSnVehicleNo(request,callback,asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginQueryVehicleByCenterSnVehicleNo(ByVal centerSn As Integer, ByVal vehicleNo As String, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.QueryVehicleByCenterSnVehicleNoRequest = New VoiceBoxService.MainService.QueryVehicleByCenterSnVehicleNoRequest()
        inValue.Body = New VoiceBoxService.MainService.QueryVehicleByCenterSnVehicleNoRequestBody()
        inValue.Body.centerSn = centerSn
        inValue.Body.vehicleNo = vehicleNo
        inValue.Body.isTidLogin = isTidLogin
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginQueryVehicleByCenterSnVehicleNo(inValue,callback,asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndQueryVehicleByCenterSnVehicleNo(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.QueryVehicleByCenterSnVehicleNoResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndQueryVehicleByCenterSnVehicleNo
        Return MyBase.Channel.EndQueryVehicleByCenterSnVehicleNo(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndQueryVehicleByCenterSnVehicleNo(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.QueryVehicleByCenterSnVehicleNoResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndQueryVehicleByCenterSnVehicleNo(result)
        Return retVal.Body.QueryVehicleByCenterSnVehicleNoResult
    End Function
    
    ''' <summary>
    ''' Unpacks in the same order QueryVehicleByCenterSnVehicleNoAsync packs: centerSn, vehicleNo,
    ''' isTidLogin.
    ''' </summary>
    Private Function OnBeginQueryVehicleByCenterSnVehicleNo(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centerSn As Integer = CType(inValues(0),Integer)
        Dim vehicleNo As String = CType(inValues(1),String)
        Dim isTidLogin As Boolean = CType(inValues(2),Boolean)
        Return Me.BeginQueryVehicleByCenterSnVehicleNo(centerSn, vehicleNo, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Result string goes into slot 0 of the array ClientBase exposes as Results.
    ''' </summary>
    Private Function OnEndQueryVehicleByCenterSnVehicleNo(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndQueryVehicleByCenterSnVehicleNo(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Converts the generic completion args into the typed args, but only when a subscriber exists.
    ''' </summary>
    Private Sub OnQueryVehicleByCenterSnVehicleNoCompleted(ByVal state As Object)
        If (Not (Me.QueryVehicleByCenterSnVehicleNoCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent QueryVehicleByCenterSnVehicleNoCompleted(Me, New VoiceBoxService.MainService.QueryVehicleByCenterSnVehicleNoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub QueryVehicleByCenterSnVehicleNoAsync(ByVal centerSn As Integer, ByVal vehicleNo As String, ByVal isTidLogin As Boolean)
        Me.QueryVehicleByCenterSnVehicleNoAsync(centerSn, vehicleNo, isTidLogin, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the delegates on first use and starts the lookup; the outcome is delivered through
    ''' the QueryVehicleByCenterSnVehicleNoCompleted event.
    ''' </summary>
    Public Overloads Sub QueryVehicleByCenterSnVehicleNoAsync(ByVal centerSn As Integer, ByVal vehicleNo As String, ByVal isTidLogin As Boolean, ByVal userState As Object)
        If (Me.onBeginQueryVehicleByCenterSnVehicleNoDelegate Is Nothing) Then
            Me.onBeginQueryVehicleByCenterSnVehicleNoDelegate = AddressOf Me.OnBeginQueryVehicleByCenterSnVehicleNo
        End If
        If (Me.onEndQueryVehicleByCenterSnVehicleNoDelegate Is Nothing) Then
            Me.onEndQueryVehicleByCenterSnVehicleNoDelegate = AddressOf Me.OnEndQueryVehicleByCenterSnVehicleNo
        End If
        If (Me.onQueryVehicleByCenterSnVehicleNoCompletedDelegate Is Nothing) Then
            Me.onQueryVehicleByCenterSnVehicleNoCompletedDelegate = AddressOf Me.OnQueryVehicleByCenterSnVehicleNoCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginQueryVehicleByCenterSnVehicleNoDelegate, New Object() {centerSn, vehicleNo, isTidLogin}, Me.onEndQueryVehicleByCenterSnVehicleNoDelegate, Me.onQueryVehicleByCenterSnVehicleNoCompletedDelegate, userState)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QueryVehicleByCenterSnTerminalid(ByVal request As VoiceBoxService.MainService.QueryVehicleByCenterSnTerminalidRequest) As VoiceBoxService.MainService.QueryVehicleByCenterSnTerminalidResponse Implements VoiceBoxService.MainService.MainServiceSoap.QueryVehicleByCenterSnTerminalid
        Return MyBase.Channel.QueryVehicleByCenterSnTerminalid(request)
    End Function
    
    ''' <summary>
    ''' Plain-argument lookup by terminal ID under a center. Only the terminalID field differs from
    ''' the vehicle-number lookup; a new body is built on each call.
    ''' </summary>
    Public Function QueryVehicleByCenterSnTerminalid(ByVal centerSn As Integer, ByVal terminalID As String, ByVal isTidLogin As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.QueryVehicleByCenterSnTerminalidRequest = New VoiceBoxService.MainService.QueryVehicleByCenterSnTerminalidRequest()
        inValue.Body = New VoiceBoxService.MainService.QueryVehicleByCenterSnTerminalidRequestBody()
        inValue.Body.centerSn = centerSn
        inValue.Body.terminalID = terminalID
        inValue.Body.isTidLogin = isTidLogin
        ' The cast selects the interface overload that takes the wrapper, not this three-argument
        ' one.
        Dim retVal As VoiceBoxService.MainService.QueryVehicleByCenterSnTerminalidResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).QueryVehicleByCenterSnTerminalid(inValue)
        Return retVal.Body.QueryVehicleByCenterSnTerminalidResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginQueryVehicleByCenterSnTerminalid(ByVal request As VoiceBoxService.MainService.QueryVehicleByCenterSnTerminalidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginQueryVehicleByCenterSnTerminalid
        Return MyBase.Channel.BeginQueryVehicleByCenterSnTerminalid(request,callback,asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginQueryVehicleByCenterSnTerminalid(ByVal centerSn As Integer, ByVal terminalID As String, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.QueryVehicleByCenterSnTerminalidRequest = New VoiceBoxService.MainService.QueryVehicleByCenterSnTerminalidRequest()
        inValue.Body = New VoiceBoxService.MainService.QueryVehicleByCenterSnTerminalidRequestBody()
        inValue.Body.centerSn = centerSn
        inValue.Body.terminalID = terminalID
        inValue.Body.isTidLogin = isTidLogin
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginQueryVehicleByCenterSnTerminalid(inValue,callback,asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndQueryVehicleByCenterSnTerminalid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.QueryVehicleByCenterSnTerminalidResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndQueryVehicleByCenterSnTerminalid
        Return MyBase.Channel.EndQueryVehicleByCenterSnTerminalid(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndQueryVehicleByCenterSnTerminalid(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.QueryVehicleByCenterSnTerminalidResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndQueryVehicleByCenterSnTerminalid(result)
        Return retVal.Body.QueryVehicleByCenterSnTerminalidResult
    End Function
    
    ''' <summary>
    ''' Array order must match QueryVehicleByCenterSnTerminalidAsync: index 0 is centerSn, 1 is
    ''' terminalID, 2 is isTidLogin.
    ''' </summary>
    Private Function OnBeginQueryVehicleByCenterSnTerminalid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centerSn As Integer = CType(inValues(0),Integer)
        Dim terminalID As String = CType(inValues(1),String)
        Dim isTidLogin As Boolean = CType(inValues(2),Boolean)
        Return Me.BeginQueryVehicleByCenterSnTerminalid(centerSn, terminalID, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the string so it reaches the handler as Results(0).
    ''' </summary>
    Private Function OnEndQueryVehicleByCenterSnTerminalid(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndQueryVehicleByCenterSnTerminalid(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises QueryVehicleByCenterSnTerminalidCompleted with typed args; when there are no
    ''' handlers, nothing happens.
    ''' </summary>
    Private Sub OnQueryVehicleByCenterSnTerminalidCompleted(ByVal state As Object)
        If (Not (Me.QueryVehicleByCenterSnTerminalidCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent QueryVehicleByCenterSnTerminalidCompleted(Me, New VoiceBoxService.MainService.QueryVehicleByCenterSnTerminalidCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub QueryVehicleByCenterSnTerminalidAsync(ByVal centerSn As Integer, ByVal terminalID As String, ByVal isTidLogin As Boolean)
        Me.QueryVehicleByCenterSnTerminalidAsync(centerSn, terminalID, isTidLogin, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based entry point: lazily caches the delegates, packs the three arguments, and lets
    ''' InvokeAsync drive the begin, end and completed steps.
    ''' </summary>
    Public Overloads Sub QueryVehicleByCenterSnTerminalidAsync(ByVal centerSn As Integer, ByVal terminalID As String, ByVal isTidLogin As Boolean, ByVal userState As Object)
        If (Me.onBeginQueryVehicleByCenterSnTerminalidDelegate Is Nothing) Then
            Me.onBeginQueryVehicleByCenterSnTerminalidDelegate = AddressOf Me.OnBeginQueryVehicleByCenterSnTerminalid
        End If
        If (Me.onEndQueryVehicleByCenterSnTerminalidDelegate Is Nothing) Then
            Me.onEndQueryVehicleByCenterSnTerminalidDelegate = AddressOf Me.OnEndQueryVehicleByCenterSnTerminalid
        End If
        If (Me.onQueryVehicleByCenterSnTerminalidCompletedDelegate Is Nothing) Then
            Me.onQueryVehicleByCenterSnTerminalidCompletedDelegate = AddressOf Me.OnQueryVehicleByCenterSnTerminalidCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginQueryVehicleByCenterSnTerminalidDelegate, New Object() {centerSn, terminalID, isTidLogin}, Me.onEndQueryVehicleByCenterSnTerminalidDelegate, Me.onQueryVehicleByCenterSnTerminalidCompletedDelegate, userState)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QueryVehicleByTerminalidForZenriRen(ByVal request As VoiceBoxService.MainService.QueryVehicleByTerminalidForZenriRenRequest) As VoiceBoxService.MainService.QueryVehicleByTerminalidForZenriRenResponse Implements VoiceBoxService.MainService.MainServiceSoap.QueryVehicleByTerminalidForZenriRen
        Return MyBase.Channel.QueryVehicleByTerminalidForZenriRen(request)
    End Function
    
    ''' <summary>
    ''' Blocking form: the body carries only terminalID and loginPwd, both passed as given, and only
    ''' the String result is returned.
    ''' </summary>
    Public Function QueryVehicleByTerminalidForZenriRen(ByVal terminalID As String, ByVal loginPwd As String) As String
        Dim inValue As VoiceBoxService.MainService.QueryVehicleByTerminalidForZenriRenRequest = New VoiceBoxService.MainService.QueryVehicleByTerminalidForZenriRenRequest()
        inValue.Body = New VoiceBoxService.MainService.QueryVehicleByTerminalidForZenriRenRequestBody()
        inValue.Body.terminalID = terminalID
        inValue.Body.loginPwd = loginPwd
        Dim retVal As VoiceBoxService.MainService.QueryVehicleByTerminalidForZenriRenResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).QueryVehicleByTerminalidForZenriRen(inValue)
        Return retVal.Body.QueryVehicleByTerminalidForZenriRenResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginQueryVehicleByTerminalidForZenriRen(ByVal request As VoiceBoxService.MainService.QueryVehicleByTerminalidForZenriRenRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginQueryVehicleByTerminalidForZenriRen
        Return MyBase.Channel.BeginQueryVehicleByTerminalidForZenriRen(request,callback,asyncState)
    End Function
    
    ''' <summary>
    ''' This is the two-argument begin form. It builds the same body as the blocking
    ''' QueryVehicleByTerminalidForZenriRen, and the result comes back through
    ''' EndQueryVehicleByTerminalidForZenriRen.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginQueryVehicleByTerminalidForZenriRen(ByVal terminalID As String, ByVal loginPwd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.QueryVehicleByTerminalidForZenriRenRequest = New VoiceBoxService.MainService.QueryVehicleByTerminalidForZenriRenRequest()
        inValue.Body = New VoiceBoxService.MainService.QueryVehicleByTerminalidForZenriRenRequestBody()
        inValue.Body.terminalID = terminalID
        inValue.Body.loginPwd = loginPwd
        ' The cast sends the built request to the interface Begin, which passes it to the channel.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginQueryVehicleByTerminalidForZenriRen(inValue,callback,asyncState)
    End Function
    
    ''' <summary>
    ''' This is the interface-named End for this query, kept apart from the String-returning
    ''' EndQueryVehicleByTerminalidForZenriRen.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndQueryVehicleByTerminalidForZenriRen(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.QueryVehicleByTerminalidForZenriRenResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndQueryVehicleByTerminalidForZenriRen
        ' Completes the channel call started by either Begin overload; a fault from the service is
        ' thrown here.
        Return MyBase.Channel.EndQueryVehicleByTerminalidForZenriRen(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndQueryVehicleByTerminalidForZenriRen(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.QueryVehicleByTerminalidForZenriRenResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndQueryVehicleByTerminalidForZenriRen(result)
        Return retVal.Body.QueryVehicleByTerminalidForZenriRenResult
    End Function
    
    ''' <summary>
    ''' Two-slot array: index 0 is terminalID and 1 is loginPwd, both String. If the order were
    ''' swapped, the conversions would still succeed but each value would go into the other field.
    ''' </summary>
    Private Function OnBeginQueryVehicleByTerminalidForZenriRen(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim terminalID As String = CType(inValues(0),String)
        Dim loginPwd As String = CType(inValues(1),String)
        Return Me.BeginQueryVehicleByTerminalidForZenriRen(terminalID, loginPwd, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the result string as the only element of the results array.
    ''' </summary>
    Private Function OnEndQueryVehicleByTerminalidForZenriRen(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndQueryVehicleByTerminalidForZenriRen(result)
        Return New Object() {retVal}
    End Function
    
End Class

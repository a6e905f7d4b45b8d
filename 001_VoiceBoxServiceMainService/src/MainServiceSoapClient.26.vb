' Wraps the remote service's operations so callers can use plain arguments and get plain string
' results, in four forms per operation: blocking, Begin/End pairs, and an event-based Async call.
' Each convenience overload builds a request message, puts the arguments into its Body, and sends
' it through the service interface cast of Me. The member that implements that interface passes
' the message to MyBase.Channel, and the string result is read back from the response Body. The
' Async form hands the On* helper delegates to ClientBase.InvokeAsync. Those helpers unpack the
' arguments, call the Begin/End overloads, and raise the matching Completed event.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.ServiceModel.Description


Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Blocking call: it sends csn and cdStr in a new request message and waits for the reply, so
    ''' the calling thread stays blocked until the channel returns or throws.
    ''' </summary>
    Public Function UpdateDriverVehicleLinkFromVehicleReginfo(ByVal csn As Integer, ByVal cdStr As String) As String
        Dim inValue As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleReginfoRequest = New VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleReginfoRequest()
        inValue.Body = New VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleReginfoRequestBody()
        inValue.Body.csn = csn
        inValue.Body.cdStr = cdStr
        ' Calling through the interface cast, rather than a method of this class by name, reaches
        ' whichever member implements the interface operation. That member then forwards the
        ' message to the channel.
        Dim retVal As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleReginfoResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).UpdateDriverVehicleLinkFromVehicleReginfo(inValue)
        ' The result string is returned exactly as the service sent it, with no parsing or
        ' checking here.
        Return retVal.Body.UpdateDriverVehicleLinkFromVehicleReginfoResult
    End Function
    
    ''' <summary>
    ''' Implements the interface's Begin operation by passing the ready-made message to the channel.
    ''' The callback and asyncState go through unchanged, so the callback can read asyncState from
    ''' IAsyncResult.AsyncState.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUpdateDriverVehicleLinkFromVehicleReginfo(ByVal request As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleReginfoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginUpdateDriverVehicleLinkFromVehicleReginfo
        Return MyBase.Channel.BeginUpdateDriverVehicleLinkFromVehicleReginfo(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the same message as the blocking overload but starts the call without waiting. The
    ''' returned IAsyncResult is meant for EndUpdateDriverVehicleLinkFromVehicleReginfo to collect
    ''' the string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUpdateDriverVehicleLinkFromVehicleReginfo(ByVal csn As Integer, ByVal cdStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleReginfoRequest = New VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleReginfoRequest()
        inValue.Body = New VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleReginfoRequestBody()
        inValue.Body.csn = csn
        inValue.Body.cdStr = cdStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginUpdateDriverVehicleLinkFromVehicleReginfo(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Has a separate name because Visual Basic cannot overload two methods that differ only in
    ''' return type. The String-returning End overload below takes the same single IAsyncResult
    ''' parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndUpdateDriverVehicleLinkFromVehicleReginfo(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleReginfoResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndUpdateDriverVehicleLinkFromVehicleReginfo
        Return MyBase.Channel.EndUpdateDriverVehicleLinkFromVehicleReginfo(result)
    End Function
    
    ''' <summary>
    ''' Waits for the call started by a Begin overload if it has not finished yet. It then unwraps
    ''' the response Body, and any fault from the remote call surfaces here as an exception.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndUpdateDriverVehicleLinkFromVehicleReginfo(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleReginfoResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndUpdateDriverVehicleLinkFromVehicleReginfo(result)
        Return retVal.Body.UpdateDriverVehicleLinkFromVehicleReginfoResult
    End Function
    
    ''' <summary>
    ''' Adapts the Object array given by InvokeAsync to the typed Begin overload. The indexes must
    ''' match the array built in UpdateDriverVehicleLinkFromVehicleReginfoAsync: for a call with (5,
    ''' "abc"), inValues(0) is the boxed 5 for csn and inValues(1) is "abc" for cdStr.
    ''' </summary>
    Private Function OnBeginUpdateDriverVehicleLinkFromVehicleReginfo(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CInt(inValues(0))
        Dim cdStr As String = CStr(inValues(1))
        Return Me.BeginUpdateDriverVehicleLinkFromVehicleReginfo(csn, cdStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packs the single string result into a one-element array. ClientBase hands that array to the
    ''' completed callback as InvokeAsyncCompletedEventArgs.Results.
    ''' </summary>
    Private Function OnEndUpdateDriverVehicleLinkFromVehicleReginfo(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndUpdateDriverVehicleLinkFromVehicleReginfo(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' ClientBase runs this once the operation ends, passing an InvokeAsyncCompletedEventArgs as
    ''' state.
    ''' </summary>
    Private Sub OnUpdateDriverVehicleLinkFromVehicleReginfoCompleted(ByVal state As Object)
        ' The Event-suffixed field is the backing delegate Visual Basic creates for the event.
        ' When it is Nothing, no handler is attached and the event args are not built at all.
        If (Not (Me.UpdateDriverVehicleLinkFromVehicleReginfoCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Copies the results array, any error, the cancel flag and the caller's user state
            ' into the operation's own event-args type before raising the event.
            RaiseEvent UpdateDriverVehicleLinkFromVehicleReginfoCompleted(Me, New VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleReginfoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Without a userState argument, Nothing is passed along, so handlers receive Nothing as
    ''' UserState.
    ''' </summary>
    Public Sub UpdateDriverVehicleLinkFromVehicleReginfoAsync(ByVal csn As Integer, ByVal cdStr As String)
        Me.UpdateDriverVehicleLinkFromVehicleReginfoAsync(csn, cdStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns at once; the string result, or the error, reaches the caller only through the
    ''' UpdateDriverVehicleLinkFromVehicleReginfoCompleted event.
    ''' </summary>
    Public Sub UpdateDriverVehicleLinkFromVehicleReginfoAsync(ByVal csn As Integer, ByVal cdStr As String, ByVal userState As Object)
        ' The three delegates are created on first use and kept in fields, so later calls reuse
        ' them instead of allocating new ones.
        If (Me.onBeginUpdateDriverVehicleLinkFromVehicleReginfoDelegate Is Nothing) Then
            Me.onBeginUpdateDriverVehicleLinkFromVehicleReginfoDelegate = AddressOf Me.OnBeginUpdateDriverVehicleLinkFromVehicleReginfo
        End If
        If (Me.onEndUpdateDriverVehicleLinkFromVehicleReginfoDelegate Is Nothing) Then
            Me.onEndUpdateDriverVehicleLinkFromVehicleReginfoDelegate = AddressOf Me.OnEndUpdateDriverVehicleLinkFromVehicleReginfo
        End If
        If (Me.onUpdateDriverVehicleLinkFromVehicleReginfoCompletedDelegate Is Nothing) Then
            Me.onUpdateDriverVehicleLinkFromVehicleReginfoCompletedDelegate = AddressOf Me.OnUpdateDriverVehicleLinkFromVehicleReginfoCompleted
        End If
        ' InvokeAsync calls the begin delegate with the argument array, then the end delegate once
        ' the channel finishes. It then posts the completed delegate through the synchronization
        ' context current at this call, so in a UI application handlers run on the thread that
        ' started the call.
        MyBase.InvokeAsync(Me.onBeginUpdateDriverVehicleLinkFromVehicleReginfoDelegate, New Object() {csn, cdStr}, Me.onEndUpdateDriverVehicleLinkFromVehicleReginfoDelegate, Me.onUpdateDriverVehicleLinkFromVehicleReginfoCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Implements the interface operation under the same name as the string overload below. The two
    ''' differ in parameter list, so they can coexist as overloads.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetVehicleInfoByCsnVnoLike(ByVal request As VoiceBoxService.MainService.GetVehicleInfoByCsnVnoLikeRequest) As VoiceBoxService.MainService.GetVehicleInfoByCsnVnoLikeResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetVehicleInfoByCsnVnoLike
        Return MyBase.Channel.GetVehicleInfoByCsnVnoLike(request)
    End Function
    
    ''' <summary>
    ''' Blocking lookup that sends centersn and vno and returns the service's string reply
    ''' unchanged.
    ''' </summary>
    Public Function GetVehicleInfoByCsnVnoLike(ByVal centersn As Integer, ByVal vno As String) As String
        Dim inValue As VoiceBoxService.MainService.GetVehicleInfoByCsnVnoLikeRequest = New VoiceBoxService.MainService.GetVehicleInfoByCsnVnoLikeRequest()
        inValue.Body = New VoiceBoxService.MainService.GetVehicleInfoByCsnVnoLikeRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.vno = vno
        ' Going through the interface picks the request-message overload rather than this
        ' (Integer, String) one.
        Dim retVal As VoiceBoxService.MainService.GetVehicleInfoByCsnVnoLikeResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetVehicleInfoByCsnVnoLike(inValue)
        Return retVal.Body.GetVehicleInfoByCsnVnoLikeResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetVehicleInfoByCsnVnoLike(ByVal request As VoiceBoxService.MainService.GetVehicleInfoByCsnVnoLikeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetVehicleInfoByCsnVnoLike
        Return MyBase.Channel.BeginGetVehicleInfoByCsnVnoLike(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts the lookup without waiting; the matching EndGetVehicleInfoByCsnVnoLike(IAsyncResult)
    ''' overload returns the string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetVehicleInfoByCsnVnoLike(ByVal centersn As Integer, ByVal vno As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetVehicleInfoByCsnVnoLikeRequest = New VoiceBoxService.MainService.GetVehicleInfoByCsnVnoLikeRequest()
        inValue.Body = New VoiceBoxService.MainService.GetVehicleInfoByCsnVnoLikeRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.vno = vno
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetVehicleInfoByCsnVnoLike(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Separately named for the same reason as the other End members: a String-returning End
    ''' overload with an identical parameter list exists below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetVehicleInfoByCsnVnoLike(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetVehicleInfoByCsnVnoLikeResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetVehicleInfoByCsnVnoLike
        Return MyBase.Channel.EndGetVehicleInfoByCsnVnoLike(result)
    End Function
    
    ''' <summary>
    ''' Blocks until the lookup started by BeginGetVehicleInfoByCsnVnoLike finishes, then reads the
    ''' result from the response Body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetVehicleInfoByCsnVnoLike(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetVehicleInfoByCsnVnoLikeResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetVehicleInfoByCsnVnoLike(result)
        Return retVal.Body.GetVehicleInfoByCsnVnoLikeResult
    End Function
    
    ''' <summary>
    ''' Index 0 holds centersn and index 1 holds vno, in the order GetVehicleInfoByCsnVnoLikeAsync
    ''' builds the array. Swapping them would make CInt receive the vno string.
    ''' </summary>
    Private Function OnBeginGetVehicleInfoByCsnVnoLike(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CInt(inValues(0))
        Dim vno As String = CStr(inValues(1))
        Return Me.BeginGetVehicleInfoByCsnVnoLike(centersn, vno, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The one-element array becomes e.Results in the completed callback.
    ''' </summary>
    Private Function OnEndGetVehicleInfoByCsnVnoLike(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetVehicleInfoByCsnVnoLike(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetVehicleInfoByCsnVnoLikeCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnGetVehicleInfoByCsnVnoLikeCompleted(ByVal state As Object)
        If (Not (Me.GetVehicleInfoByCsnVnoLikeCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetVehicleInfoByCsnVnoLikeCompleted(Me, New VoiceBoxService.MainService.GetVehicleInfoByCsnVnoLikeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shorthand overload that passes Nothing as the user state.
    ''' </summary>
    Public Sub GetVehicleInfoByCsnVnoLikeAsync(ByVal centersn As Integer, ByVal vno As String)
        Me.GetVehicleInfoByCsnVnoLikeAsync(centersn, vno, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based lookup: the method returns immediately and the reply arrives through
    ''' GetVehicleInfoByCsnVnoLikeCompleted.
    ''' </summary>
    Public Sub GetVehicleInfoByCsnVnoLikeAsync(ByVal centersn As Integer, ByVal vno As String, ByVal userState As Object)
        If (Me.onBeginGetVehicleInfoByCsnVnoLikeDelegate Is Nothing) Then
            Me.onBeginGetVehicleInfoByCsnVnoLikeDelegate = AddressOf Me.OnBeginGetVehicleInfoByCsnVnoLike
        End If
        If (Me.onEndGetVehicleInfoByCsnVnoLikeDelegate Is Nothing) Then
            Me.onEndGetVehicleInfoByCsnVnoLikeDelegate = AddressOf Me.OnEndGetVehicleInfoByCsnVnoLike
        End If
        If (Me.onGetVehicleInfoByCsnVnoLikeCompletedDelegate Is Nothing) Then
            Me.onGetVehicleInfoByCsnVnoLikeCompletedDelegate = AddressOf Me.OnGetVehicleInfoByCsnVnoLikeCompleted
        End If
        ' The argument array {centersn, vno} is what OnBeginGetVehicleInfoByCsnVnoLike unpacks by
        ' position.
        MyBase.InvokeAsync(Me.onBeginGetVehicleInfoByCsnVnoLikeDelegate, New Object() {centersn, vno}, Me.onEndGetVehicleInfoByCsnVnoLikeDelegate, Me.onGetVehicleInfoByCsnVnoLikeCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Implements the interface's blocking operation under a prefixed name. The string overload
    ''' GetVehicleInfoByVnoLike therefore reaches it only through the interface cast.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_GetVehicleInfoByVnoLike(ByVal request As VoiceBoxService.MainService.GetVehicleInfoByVnoLikeRequest) As VoiceBoxService.MainService.GetVehicleInfoByVnoLikeResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetVehicleInfoByVnoLike
        Return MyBase.Channel.GetVehicleInfoByVnoLike(request)
    End Function
    
    ''' <summary>
    ''' Blocking lookup by vno alone; unlike GetVehicleInfoByCsnVnoLike, no center number is sent.
    ''' </summary>
    Public Function GetVehicleInfoByVnoLike(ByVal vno As String) As String
        Dim inValue As VoiceBoxService.MainService.GetVehicleInfoByVnoLikeRequest = New VoiceBoxService.MainService.GetVehicleInfoByVnoLikeRequest()
        inValue.Body = New VoiceBoxService.MainService.GetVehicleInfoByVnoLikeRequestBody()
        inValue.Body.vno = vno
        ' The interface cast sends the message to
        ' MainService_MainServiceSoap_GetVehicleInfoByVnoLike, which forwards it to the channel.
        Dim retVal As VoiceBoxService.MainService.GetVehicleInfoByVnoLikeResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetVehicleInfoByVnoLike(inValue)
        Return retVal.Body.GetVehicleInfoByVnoLikeResult
    End Function
    
    ''' <summary>
    ''' Hands the prepared request message to the channel's Begin operation, leaving callback and
    ''' state untouched.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_BeginGetVehicleInfoByVnoLike(ByVal request As VoiceBoxService.MainService.GetVehicleInfoByVnoLikeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetVehicleInfoByVnoLike
        Return MyBase.Channel.BeginGetVehicleInfoByVnoLike(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts the vno lookup without blocking; pass the returned IAsyncResult to
    ''' EndGetVehicleInfoByVnoLike.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetVehicleInfoByVnoLike(ByVal vno As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetVehicleInfoByVnoLikeRequest = New VoiceBoxService.MainService.GetVehicleInfoByVnoLikeRequest()
        inValue.Body = New VoiceBoxService.MainService.GetVehicleInfoByVnoLikeRequestBody()
        inValue.Body.vno = vno
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetVehicleInfoByVnoLike(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the whole response message; EndGetVehicleInfoByVnoLike below reduces it to the
    ''' result string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetVehicleInfoByVnoLike(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetVehicleInfoByVnoLikeResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetVehicleInfoByVnoLike
        Return MyBase.Channel.EndGetVehicleInfoByVnoLike(result)
    End Function
    
    ''' <summary>
    ''' Waits for completion if needed, and rethrows any failure of the remote call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetVehicleInfoByVnoLike(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetVehicleInfoByVnoLikeResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetVehicleInfoByVnoLike(result)
        Return retVal.Body.GetVehicleInfoByVnoLikeResult
    End Function
    
    ''' <summary>
    ''' The vno lookup takes a single argument, so only inValues(0) is read.
    ''' </summary>
    Private Function OnBeginGetVehicleInfoByVnoLike(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim vno As String = CStr(inValues(0))
        Return Me.BeginGetVehicleInfoByVnoLike(vno, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the result for InvokeAsync, which carries it to the completed callback as Results.
    ''' </summary>
    Private Function OnEndGetVehicleInfoByVnoLike(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetVehicleInfoByVnoLike(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Converts ClientBase's generic completion args into GetVehicleInfoByVnoLikeCompletedEventArgs
    ''' when a handler exists.
    ''' </summary>
    Private Sub OnGetVehicleInfoByVnoLikeCompleted(ByVal state As Object)
        If (Not (Me.GetVehicleInfoByVnoLikeCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetVehicleInfoByVnoLikeCompleted(Me, New VoiceBoxService.MainService.GetVehicleInfoByVnoLikeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as user state, so handlers cannot tell overlapping calls apart by UserState.
    ''' </summary>
    Public Sub GetVehicleInfoByVnoLikeAsync(ByVal vno As String)
        Me.GetVehicleInfoByVnoLikeAsync(vno, Nothing)
    End Sub
    
    ''' <summary>
    ''' Passing a distinct userState per call lets a handler match each completed event to the call
    ''' that started it.
    ''' </summary>
    Public Sub GetVehicleInfoByVnoLikeAsync(ByVal vno As String, ByVal userState As Object)
        If (Me.onBeginGetVehicleInfoByVnoLikeDelegate Is Nothing) Then
            Me.onBeginGetVehicleInfoByVnoLikeDelegate = AddressOf Me.OnBeginGetVehicleInfoByVnoLike
        End If
        If (Me.onEndGetVehicleInfoByVnoLikeDelegate Is Nothing) Then
            Me.onEndGetVehicleInfoByVnoLikeDelegate = AddressOf Me.OnEndGetVehicleInfoByVnoLike
        End If
        If (Me.onGetVehicleInfoByVnoLikeCompletedDelegate Is Nothing) Then
            Me.onGetVehicleInfoByVnoLikeCompletedDelegate = AddressOf Me.OnGetVehicleInfoByVnoLikeCompleted
        End If
        ' The array {vno} must stay in step with OnBeginGetVehicleInfoByVnoLike, which reads it by
        ' index.
        MyBase.InvokeAsync(Me.onBeginGetVehicleInfoByVnoLikeDelegate, New Object() {vno}, Me.onEndGetVehicleInfoByVnoLikeDelegate, Me.onGetVehicleInfoByVnoLikeCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface implementation that sends an already-built InfopointAdd message straight to the
    ''' channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_InfopointAdd(ByVal request As VoiceBoxService.MainService.InfopointAddRequest) As VoiceBoxService.MainService.InfopointAddResponse Implements VoiceBoxService.MainService.MainServiceSoap.InfopointAdd
        Return MyBase.Channel.InfopointAdd(request)
    End Function
    
    ''' <summary>
    ''' Sends infoPointJson as a string field of the request body and returns the service's string
    ''' reply.
    ''' </summary>
    Public Function InfopointAdd(ByVal infoPointJson As String) As String
        Dim inValue As VoiceBoxService.MainService.InfopointAddRequest = New VoiceBoxService.MainService.InfopointAddRequest()
        inValue.Body = New VoiceBoxService.MainService.InfopointAddRequestBody()
        ' The string is placed in the body unchanged; any JSON content is neither validated nor
        ' built here.
        inValue.Body.infoPointJson = infoPointJson
        Dim retVal As VoiceBoxService.MainService.InfopointAddResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).InfopointAdd(inValue)
        Return retVal.Body.InfopointAddResult
    End Function
    
    ''' <summary>
    ''' Starts the add operation on the channel with the caller's callback and state.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_BeginInfopointAdd(ByVal request As VoiceBoxService.MainService.InfopointAddRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginInfopointAdd
        Return MyBase.Channel.BeginInfopointAdd(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Non-blocking form of InfopointAdd; pair it with EndInfopointAdd.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginInfopointAdd(ByVal infoPointJson As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.InfopointAddRequest = New VoiceBoxService.MainService.InfopointAddRequest()
        inValue.Body = New VoiceBoxService.MainService.InfopointAddRequestBody()
        inValue.Body.infoPointJson = infoPointJson
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginInfopointAdd(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Named apart from EndInfopointAdd because both take one IAsyncResult and differ only in
    ''' return type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndInfopointAdd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.InfopointAddResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndInfopointAdd
        Return MyBase.Channel.EndInfopointAdd(result)
    End Function
    
    ''' <summary>
    ''' Collects the string result of a call started by BeginInfopointAdd, blocking until it is
    ''' available.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndInfopointAdd(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.InfopointAddResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndInfopointAdd(result)
        Return retVal.Body.InfopointAddResult
    End Function
    
    ''' <summary>
    ''' Reads the JSON string from position 0 of the array built by InfopointAddAsync.
    ''' </summary>
    Private Function OnBeginInfopointAdd(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim infoPointJson As String = CStr(inValues(0))
        Return Me.BeginInfopointAdd(infoPointJson, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' One-element result array that becomes e.Results.
    ''' </summary>
    Private Function OnEndInfopointAdd(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndInfopointAdd(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Skips building the event args when nothing is subscribed to InfopointAddCompleted.
    ''' </summary>
    Private Sub OnInfopointAddCompleted(ByVal state As Object)
        If (Not (Me.InfopointAddCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent InfopointAddCompleted(Me, New VoiceBoxService.MainService.InfopointAddCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards with a Nothing user state.
    ''' </summary>
    Public Sub InfopointAddAsync(ByVal infoPointJson As String)
        Me.InfopointAddAsync(infoPointJson, Nothing)
    End Sub
    
    ''' <summary>
    ''' Queues the add operation and returns; the outcome is delivered by InfopointAddCompleted.
    ''' </summary>
    Public Sub InfopointAddAsync(ByVal infoPointJson As String, ByVal userState As Object)
        If (Me.onBeginInfopointAddDelegate Is Nothing) Then
            Me.onBeginInfopointAddDelegate = AddressOf Me.OnBeginInfopointAdd
        End If
        If (Me.onEndInfopointAddDelegate Is Nothing) Then
            Me.onEndInfopointAddDelegate = AddressOf Me.OnEndInfopointAdd
        End If
        If (Me.onInfopointAddCompletedDelegate Is Nothing) Then
            Me.onInfopointAddCompletedDelegate = AddressOf Me.OnInfopointAddCompleted
        End If
        ' The argument array {infoPointJson} pairs with OnBeginInfopointAdd's read of index 0.
        MyBase.InvokeAsync(Me.onBeginInfopointAddDelegate, New Object() {infoPointJson}, Me.onEndInfopointAddDelegate, Me.onInfopointAddCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface implementation for the modify operation; passes the message to the channel without
    ''' change.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_InfopointModify(ByVal request As VoiceBoxService.MainService.InfopointModifyRequest) As VoiceBoxService.MainService.InfopointModifyResponse Implements VoiceBoxService.MainService.MainServiceSoap.InfopointModify
        Return MyBase.Channel.InfopointModify(request)
    End Function
    
    ''' <summary>
    ''' Same request shape as InfopointAdd, a single infoPointJson string, but invokes the modify
    ''' operation.
    ''' </summary>
    Public Function InfopointModify(ByVal infoPointJson As String) As String
        Dim inValue As VoiceBoxService.MainService.InfopointModifyRequest = New VoiceBoxService.MainService.InfopointModifyRequest()
        inValue.Body = New VoiceBoxService.MainService.InfopointModifyRequestBody()
        inValue.Body.infoPointJson = infoPointJson
        Dim retVal As VoiceBoxService.MainService.InfopointModifyResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).InfopointModify(inValue)
        Return retVal.Body.InfopointModifyResult
    End Function
    
    ''' <summary>
    ''' Hands the modify request to the channel's Begin operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_BeginInfopointModify(ByVal request As VoiceBoxService.MainService.InfopointModifyRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginInfopointModify
        Return MyBase.Channel.BeginInfopointModify(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts the modify call without blocking; finish it with EndInfopointModify.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginInfopointModify(ByVal infoPointJson As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.InfopointModifyRequest = New VoiceBoxService.MainService.InfopointModifyRequest()
        inValue.Body = New VoiceBoxService.MainService.InfopointModifyRequestBody()
        inValue.Body.infoPointJson = infoPointJson
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginInfopointModify(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the raw response; the String overload EndInfopointModify extracts the result from
    ''' its Body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndInfopointModify(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.InfopointModifyResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndInfopointModify
        Return MyBase.Channel.EndInfopointModify(result)
    End Function
    
    ''' <summary>
    ''' Blocks until the modify call completes and returns its string result, or rethrows its fault.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndInfopointModify(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.InfopointModifyResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndInfopointModify(result)
        Return retVal.Body.InfopointModifyResult
    End Function
    
    ''' <summary>
    ''' The single argument sits at index 0 of the array from InfopointModifyAsync.
    ''' </summary>
    Private Function OnBeginInfopointModify(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim infoPointJson As String = CStr(inValues(0))
        Return Me.BeginInfopointModify(infoPointJson, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the modify result so InvokeAsync can pass it on as Results.
    ''' </summary>
    Private Function OnEndInfopointModify(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndInfopointModify(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises InfopointModifyCompleted with the copied results, error, cancel flag and user state.
    ''' </summary>
    Private Sub OnInfopointModifyCompleted(ByVal state As Object)
        If (Not (Me.InfopointModifyCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent InfopointModifyCompleted(Me, New VoiceBoxService.MainService.InfopointModifyCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload that supplies Nothing for the user state.
    ''' </summary>
    Public Sub InfopointModifyAsync(ByVal infoPointJson As String)
        Me.InfopointModifyAsync(infoPointJson, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based modify; lazily creates and caches its three delegates before starting the call.
    ''' </summary>
    Public Sub InfopointModifyAsync(ByVal infoPointJson As String, ByVal userState As Object)
        If (Me.onBeginInfopointModifyDelegate Is Nothing) Then
            Me.onBeginInfopointModifyDelegate = AddressOf Me.OnBeginInfopointModify
        End If
        If (Me.onEndInfopointModifyDelegate Is Nothing) Then
            Me.onEndInfopointModifyDelegate = AddressOf Me.OnEndInfopointModify
        End If
        If (Me.onInfopointModifyCompletedDelegate Is Nothing) Then
            Me.onInfopointModifyCompletedDelegate = AddressOf Me.OnInfopointModifyCompleted
        End If
        ' InvokeAsync runs begin, then end, then posts the completed delegate in that order for
        ' this call.
        MyBase.InvokeAsync(Me.onBeginInfopointModifyDelegate, New Object() {infoPointJson}, Me.onEndInfopointModifyDelegate, Me.onInfopointModifyCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface implementation for the delete operation, forwarding the message to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_InfopointDelete(ByVal request As VoiceBoxService.MainService.InfopointDeleteRequest) As VoiceBoxService.MainService.InfopointDeleteResponse Implements VoiceBoxService.MainService.MainServiceSoap.InfopointDelete
        Return MyBase.Channel.InfopointDelete(request)
    End Function
    
    ''' <summary>
    ''' Blocking delete that sends infoPointJson in the request body, as add and modify do, and
    ''' returns the string reply.
    ''' </summary>
    Public Function InfopointDelete(ByVal infoPointJson As String) As String
        Dim inValue As VoiceBoxService.MainService.InfopointDeleteRequest = New VoiceBoxService.MainService.InfopointDeleteRequest()
        inValue.Body = New VoiceBoxService.MainService.InfopointDeleteRequestBody()
        inValue.Body.infoPointJson = infoPointJson
        ' The interface cast routes the message to MainService_MainServiceSoap_InfopointDelete.
        Dim retVal As VoiceBoxService.MainService.InfopointDeleteResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).InfopointDelete(inValue)
        Return retVal.Body.InfopointDeleteResult
    End Function
    
End Class

' Exposes the service's driver and driver-vehicle operations through a WCF ClientBase proxy, in up
' to three calling styles per operation. A synchronous call packs its arguments into a request
' message whose Body holds the fields. It sends the message through the interface implementation
' to MyBase.Channel and unwraps the string result from the response Body. The Begin/End pair does
' the same work split across an IAsyncResult. The Async method hands a boxed argument array to
' ClientBase.InvokeAsync, which runs the OnBegin, OnEnd and completion helpers in that order and
' finally raises the matching Completed event; all calls on one client share its channel and
' cached delegate fields.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' This is the last step of the UpdateDriverAsync chain. InvokeAsync posts it after the End
    ''' step has returned or thrown, through the synchronization context captured when
    ''' UpdateDriverAsync was called, so in a UI application the event handlers run on that thread.
    ''' </summary>
    Private Sub OnUpdateDriverCompleted(ByVal state As Object)
        ' The generated backing field of the UpdateDriverCompleted event is Nothing while no
        ' handler is attached, and the check then skips building event args that nobody would
        ' receive.
        If (Not (Me.UpdateDriverCompletedEvent) Is Nothing) Then
            ' ClientBase passes its InvokeAsyncCompletedEventArgs as the state object, so this
            ' cast recovers the results, error, cancel flag and user state of the finished call.
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' e.Results is the Object array returned by the End helper, or Nothing when the End
            ' step threw. In that case e.Error carries the exception, and the event is still
            ' raised so the handler learns of the failure.
            RaiseEvent UpdateDriverCompleted(Me, New VoiceBoxService.MainService.UpdateDriverCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Passing Nothing as userState means handlers see e.UserState as Nothing and cannot tell
    ''' overlapping UpdateDriver calls apart; use the three-argument overload to tag each call.
    ''' </summary>
    Public Overloads Sub UpdateDriverAsync(ByVal csn As Integer, ByVal cdStr As String)
        Me.UpdateDriverAsync(csn, cdStr, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based entry point that returns at once; the reply arrives later through the
    ''' UpdateDriverCompleted event, not as a return value.
    ''' </summary>
    Public Overloads Sub UpdateDriverAsync(ByVal csn As Integer, ByVal cdStr As String, ByVal userState As Object)
        ' The three delegates are created on the first call and kept in fields, so later calls on
        ' this client reuse the same delegate instances.
        If (Me.onBeginUpdateDriverDelegate Is Nothing) Then
            Me.onBeginUpdateDriverDelegate = AddressOf Me.OnBeginUpdateDriver
        End If
        If (Me.onEndUpdateDriverDelegate Is Nothing) Then
            Me.onEndUpdateDriverDelegate = AddressOf Me.OnEndUpdateDriver
        End If
        If (Me.onUpdateDriverCompletedDelegate Is Nothing) Then
            Me.onUpdateDriverCompletedDelegate = AddressOf Me.OnUpdateDriverCompleted
        End If
        ' Example: UpdateDriverAsync(12, "a", tag) boxes 12 into slot 0 and "a" into slot 1.
        ' InvokeAsync hands that array to the begin delegate, calls the end delegate when the
        ' reply is ready, then posts the completed delegate with e.UserState equal to tag. The
        ' slot order here must match the indices the begin helper reads back.
        MyBase.InvokeAsync(Me.onBeginUpdateDriverDelegate, New Object() {csn, cdStr}, Me.onEndUpdateDriverDelegate, Me.onUpdateDriverCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' This interface implementation is the one member that reaches the service for
    ''' DeleteDriverVehicle. It forwards the full request message unchanged to the channel
    ''' ClientBase provides, and faults or communication exceptions surface here to the caller.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteDriverVehicle(ByVal request As VoiceBoxService.MainService.DeleteDriverVehicleRequest) As VoiceBoxService.MainService.DeleteDriverVehicleResponse Implements VoiceBoxService.MainService.MainServiceSoap.DeleteDriverVehicle
        Return MyBase.Channel.DeleteDriverVehicle(request)
    End Function
    
    ''' <summary>
    ''' Synchronous convenience overload that blocks until the service replies. It copies csn and
    ''' cdStr into a fresh request Body and returns only the string carried in the response Body.
    ''' </summary>
    Public Function DeleteDriverVehicle(ByVal csn As Integer, ByVal cdStr As String) As String
        Dim inValue As VoiceBoxService.MainService.DeleteDriverVehicleRequest = New VoiceBoxService.MainService.DeleteDriverVehicleRequest()
        inValue.Body = New VoiceBoxService.MainService.DeleteDriverVehicleRequestBody()
        inValue.Body.csn = csn
        inValue.Body.cdStr = cdStr
        ' The cast routes the call through the interface member above, which is the path that
        ' reaches the channel.
        Dim retVal As VoiceBoxService.MainService.DeleteDriverVehicleResponse =CType(Me,VoiceBoxService.MainService.MainServiceSoap).DeleteDriverVehicle(inValue)
        ' A response without a Body would make this line throw a NullReferenceException instead of
        ' returning Nothing.
        Return retVal.Body.DeleteDriverVehicleResult
    End Function
    
    ''' <summary>
    ''' Raw Begin half of the asynchronous pattern. The IAsyncResult it returns must later be passed
    ''' to an End method for this same operation to collect the reply.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDeleteDriverVehicle(ByVal request As VoiceBoxService.MainService.DeleteDriverVehicleRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginDeleteDriverVehicle
        Return MyBase.Channel.BeginDeleteDriverVehicle(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the same request as the synchronous overload and starts the call without blocking.
    ''' The callback runs when the reply is ready, and asyncState comes back as the AsyncState of
    ''' the IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDeleteDriverVehicle(ByVal csn As Integer, ByVal cdStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.DeleteDriverVehicleRequest = New VoiceBoxService.MainService.DeleteDriverVehicleRequest()
        inValue.Body = New VoiceBoxService.MainService.DeleteDriverVehicleRequestBody()
        inValue.Body.csn = csn
        inValue.Body.cdStr = cdStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginDeleteDriverVehicle(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Visual Basic cannot have two public EndDeleteDriverVehicle methods with the same parameter
    ''' list that differ only in return type. The interface member is therefore implemented under
    ''' this longer name and returns the whole response message, which leaves the plain name for the
    ''' String-returning version.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndDeleteDriverVehicle(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DeleteDriverVehicleResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndDeleteDriverVehicle
        Return MyBase.Channel.EndDeleteDriverVehicle(result)
    End Function
    
    ''' <summary>
    ''' Completes a call started by either BeginDeleteDriverVehicle overload. It blocks if the reply
    ''' has not arrived yet and rethrows any exception from the call before unwrapping
    ''' DeleteDriverVehicleResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndDeleteDriverVehicle(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.DeleteDriverVehicleResponse =CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndDeleteDriverVehicle(result)
        Return retVal.Body.DeleteDriverVehicleResult
    End Function
    
    ''' <summary>
    ''' Begin helper for the event-based path. InvokeAsync passes it the array built in
    ''' DeleteDriverVehicleAsync, so slot 0 holds the boxed csn and slot 1 holds cdStr.
    ''' </summary>
    Private Function OnBeginDeleteDriverVehicle(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' CType unboxes the Integer stored by DeleteDriverVehicleAsync; a reordered array would
        ' feed cdStr into this conversion instead.
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim cdStr As String = CType(inValues(1),String)
        Return Me.BeginDeleteDriverVehicle(csn, cdStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' InvokeAsync stores this one-element array as e.Results, so the reply string sits at index 0
    ''' when the completion helper builds its event args.
    ''' </summary>
    Private Function OnEndDeleteDriverVehicle(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndDeleteDriverVehicle(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Posted by InvokeAsync once OnEndDeleteDriverVehicle has returned or thrown. It turns the
    ''' generic completion args into DeleteDriverVehicleCompletedEventArgs and raises the event only
    ''' when a handler is attached.
    ''' </summary>
    Private Sub OnDeleteDriverVehicleCompleted(ByVal state As Object)
        If (Not (Me.DeleteDriverVehicleCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent DeleteDriverVehicleCompleted(Me, New VoiceBoxService.MainService.DeleteDriverVehicleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shorthand for the overload below with no userState, so e.UserState is Nothing in the
    ''' completed handler.
    ''' </summary>
    Public Overloads Sub DeleteDriverVehicleAsync(ByVal csn As Integer, ByVal cdStr As String)
        Me.DeleteDriverVehicleAsync(csn, cdStr, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Starts DeleteDriverVehicle on the event-based path and returns immediately. Each delegate is
    ''' created only while its field is still Nothing.
    ''' </summary>
    Public Overloads Sub DeleteDriverVehicleAsync(ByVal csn As Integer, ByVal cdStr As String, ByVal userState As Object)
        If (Me.onBeginDeleteDriverVehicleDelegate Is Nothing) Then
            Me.onBeginDeleteDriverVehicleDelegate = AddressOf Me.OnBeginDeleteDriverVehicle
        End If
        If (Me.onEndDeleteDriverVehicleDelegate Is Nothing) Then
            Me.onEndDeleteDriverVehicleDelegate = AddressOf Me.OnEndDeleteDriverVehicle
        End If
        If (Me.onDeleteDriverVehicleCompletedDelegate Is Nothing) Then
            Me.onDeleteDriverVehicleCompletedDelegate = AddressOf Me.OnDeleteDriverVehicleCompleted
        End If
        ' Example: DeleteDriverVehicleAsync(3, "x", tag) sends the array {3, "x"}.
        ' OnBeginDeleteDriverVehicle reads back 3 and "x", OnEndDeleteDriverVehicle wraps the
        ' returned string as a one-element array, and DeleteDriverVehicleCompleted fires with
        ' e.UserState equal to tag.
        MyBase.InvokeAsync(Me.onBeginDeleteDriverVehicleDelegate, New Object() {csn, cdStr}, Me.onEndDeleteDriverVehicleDelegate, Me.onDeleteDriverVehicleCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the DeleteDriver request message straight to the channel; the typed overloads below
    ''' reach the service through this member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteDriver(ByVal request As VoiceBoxService.MainService.DeleteDriverRequest) As VoiceBoxService.MainService.DeleteDriverResponse Implements VoiceBoxService.MainService.MainServiceSoap.DeleteDriver
        Return MyBase.Channel.DeleteDriver(request)
    End Function
    
    ''' <summary>
    ''' Same packing as DeleteDriverVehicle, but into a DeleteDriverRequestBody. The method blocks
    ''' until the reply comes, and the reply string is read from DeleteDriverResult.
    ''' </summary>
    Public Function DeleteDriver(ByVal csn As Integer, ByVal cdStr As String) As String
        Dim inValue As VoiceBoxService.MainService.DeleteDriverRequest = New VoiceBoxService.MainService.DeleteDriverRequest()
        inValue.Body = New VoiceBoxService.MainService.DeleteDriverRequestBody()
        inValue.Body.csn = csn
        inValue.Body.cdStr = cdStr
        ' Going through the interface keeps the synchronous, Begin and End paths on the same
        ' channel member.
        Dim retVal As VoiceBoxService.MainService.DeleteDriverResponse =CType(Me,VoiceBoxService.MainService.MainServiceSoap).DeleteDriver(inValue)
        Return retVal.Body.DeleteDriverResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDeleteDriver(ByVal request As VoiceBoxService.MainService.DeleteDriverRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginDeleteDriver
        Return MyBase.Channel.BeginDeleteDriver(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The caller owns the returned IAsyncResult and must pass it to EndDeleteDriver to receive the
    ''' reply string or the call's exception.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDeleteDriver(ByVal csn As Integer, ByVal cdStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.DeleteDriverRequest = New VoiceBoxService.MainService.DeleteDriverRequest()
        inValue.Body = New VoiceBoxService.MainService.DeleteDriverRequestBody()
        inValue.Body.csn = csn
        inValue.Body.cdStr = cdStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginDeleteDriver(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Implements the interface End member under a longer name, because of the same return-type
    ''' clash as the other End pairs; it returns the whole response message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndDeleteDriver(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DeleteDriverResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndDeleteDriver
        Return MyBase.Channel.EndDeleteDriver(result)
    End Function
    
    ''' <summary>
    ''' Unwraps DeleteDriverResult from the response returned by the renamed interface member,
    ''' blocking if the call has not finished.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndDeleteDriver(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.DeleteDriverResponse =CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndDeleteDriver(result)
        Return retVal.Body.DeleteDriverResult
    End Function
    
    ''' <summary>
    ''' Reads the array built in DeleteDriverAsync. Index 0 must be the Integer csn and index 1 the
    ''' String cdStr.
    ''' </summary>
    Private Function OnBeginDeleteDriver(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim cdStr As String = CType(inValues(1),String)
        Return Me.BeginDeleteDriver(csn, cdStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The string is wrapped in an array because InvokeAsync expects the End step to return its
    ''' results as Object().
    ''' </summary>
    Private Function OnEndDeleteDriver(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndDeleteDriver(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises DeleteDriverCompleted only when a handler is attached, passing e.Error, e.Cancelled
    ''' and e.UserState through unchanged.
    ''' </summary>
    Private Sub OnDeleteDriverCompleted(ByVal state As Object)
        If (Not (Me.DeleteDriverCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent DeleteDriverCompleted(Me, New VoiceBoxService.MainService.DeleteDriverCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub DeleteDriverAsync(ByVal csn As Integer, ByVal cdStr As String)
        Me.DeleteDriverAsync(csn, cdStr, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Each call builds its own argument array, so overlapping DeleteDriverAsync calls on one
    ''' client do not share arguments; only the cached delegates are shared.
    ''' </summary>
    Public Overloads Sub DeleteDriverAsync(ByVal csn As Integer, ByVal cdStr As String, ByVal userState As Object)
        If (Me.onBeginDeleteDriverDelegate Is Nothing) Then
            Me.onBeginDeleteDriverDelegate = AddressOf Me.OnBeginDeleteDriver
        End If
        If (Me.onEndDeleteDriverDelegate Is Nothing) Then
            Me.onEndDeleteDriverDelegate = AddressOf Me.OnEndDeleteDriver
        End If
        If (Me.onDeleteDriverCompletedDelegate Is Nothing) Then
            Me.onDeleteDriverCompletedDelegate = AddressOf Me.OnDeleteDriverCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginDeleteDriverDelegate, New Object() {csn, cdStr}, Me.onEndDeleteDriverDelegate, Me.onDeleteDriverCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface implementation for AddDriver that hands the request message to the channel
    ''' unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function AddDriver(ByVal request As VoiceBoxService.MainService.AddDriverRequest) As VoiceBoxService.MainService.AddDriverResponse Implements VoiceBoxService.MainService.MainServiceSoap.AddDriver
        Return MyBase.Channel.AddDriver(request)
    End Function
    
    ''' <summary>
    ''' Example: AddDriver(7, "abc") sets Body.csn to 7 and Body.cdStr to "abc", blocks the calling
    ''' thread for the reply, and returns its AddDriverResult string.
    ''' </summary>
    Public Function AddDriver(ByVal csn As Integer, ByVal cdStr As String) As String
        Dim inValue As VoiceBoxService.MainService.AddDriverRequest = New VoiceBoxService.MainService.AddDriverRequest()
        inValue.Body = New VoiceBoxService.MainService.AddDriverRequestBody()
        inValue.Body.csn = csn
        inValue.Body.cdStr = cdStr
        Dim retVal As VoiceBoxService.MainService.AddDriverResponse =CType(Me,VoiceBoxService.MainService.MainServiceSoap).AddDriver(inValue)
        Return retVal.Body.AddDriverResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginAddDriver(ByVal request As VoiceBoxService.MainService.AddDriverRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginAddDriver
        Return MyBase.Channel.BeginAddDriver(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packs the same two fields as the synchronous AddDriver and returns at once. Finish the call
    ''' with EndAddDriver, passing this IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginAddDriver(ByVal csn As Integer, ByVal cdStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.AddDriverRequest = New VoiceBoxService.MainService.AddDriverRequest()
        inValue.Body = New VoiceBoxService.MainService.AddDriverRequestBody()
        inValue.Body.csn = csn
        inValue.Body.cdStr = cdStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginAddDriver(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the whole AddDriverResponse. The String-returning EndAddDriver below calls this
    ''' member and unwraps the Body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndAddDriver(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.AddDriverResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndAddDriver
        Return MyBase.Channel.EndAddDriver(result)
    End Function
    
    ''' <summary>
    ''' Rethrows any exception from the call, so a failed AddDriver surfaces here rather than at the
    ''' Begin call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndAddDriver(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.AddDriverResponse =CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndAddDriver(result)
        Return retVal.Body.AddDriverResult
    End Function
    
    ''' <summary>
    ''' Slot order follows AddDriverAsync, with the Integer csn first and the String cdStr second.
    ''' </summary>
    Private Function OnBeginAddDriver(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim cdStr As String = CType(inValues(1),String)
        Return Me.BeginAddDriver(csn, cdStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the reply as the single element of e.Results for AddDriverCompletedEventArgs.
    ''' </summary>
    Private Function OnEndAddDriver(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndAddDriver(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Runs on the context captured by AddDriverAsync and forwards the result or error of the
    ''' finished call to AddDriverCompleted handlers.
    ''' </summary>
    Private Sub OnAddDriverCompleted(ByVal state As Object)
        If (Not (Me.AddDriverCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent AddDriverCompleted(Me, New VoiceBoxService.MainService.AddDriverCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub AddDriverAsync(ByVal csn As Integer, ByVal cdStr As String)
        Me.AddDriverAsync(csn, cdStr, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Example: AddDriverAsync(7, "abc", tag) creates the three delegates on the first use only,
    ''' sends {7, "abc"} through InvokeAsync, and later raises AddDriverCompleted with e.UserState
    ''' equal to tag.
    ''' </summary>
    Public Overloads Sub AddDriverAsync(ByVal csn As Integer, ByVal cdStr As String, ByVal userState As Object)
        If (Me.onBeginAddDriverDelegate Is Nothing) Then
            Me.onBeginAddDriverDelegate = AddressOf Me.OnBeginAddDriver
        End If
        If (Me.onEndAddDriverDelegate Is Nothing) Then
            Me.onEndAddDriverDelegate = AddressOf Me.OnEndAddDriver
        End If
        If (Me.onAddDriverCompletedDelegate Is Nothing) Then
            Me.onAddDriverCompletedDelegate = AddressOf Me.OnAddDriverCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginAddDriverDelegate, New Object() {csn, cdStr}, Me.onEndAddDriverDelegate, Me.onAddDriverCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Unlike the csn-based operations, this request carries three strings and no Integer; this
    ''' member forwards it to the channel as it is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function AddDriverWithVehicleForZenriRen(ByVal request As VoiceBoxService.MainService.AddDriverWithVehicleForZenriRenRequest) As VoiceBoxService.MainService.AddDriverWithVehicleForZenriRenResponse Implements VoiceBoxService.MainService.MainServiceSoap.AddDriverWithVehicleForZenriRen
        Return MyBase.Channel.AddDriverWithVehicleForZenriRen(request)
    End Function
    
    ''' <summary>
    ''' Copies cdStr, imei and loginPwd into the request Body and blocks until the service returns
    ''' the AddDriverWithVehicleForZenriRenResult string.
    ''' </summary>
    Public Function AddDriverWithVehicleForZenriRen(ByVal cdStr As String, ByVal imei As String, ByVal loginPwd As String) As String
        Dim inValue As VoiceBoxService.MainService.AddDriverWithVehicleForZenriRenRequest = New VoiceBoxService.MainService.AddDriverWithVehicleForZenriRenRequest()
        inValue.Body = New VoiceBoxService.MainService.AddDriverWithVehicleForZenriRenRequestBody()
        inValue.Body.cdStr = cdStr
        inValue.Body.imei = imei
        inValue.Body.loginPwd = loginPwd
        Dim retVal As VoiceBoxService.MainService.AddDriverWithVehicleForZenriRenResponse =CType(Me,VoiceBoxService.MainService.MainServiceSoap).AddDriverWithVehicleForZenriRen(inValue)
        Return retVal.Body.AddDriverWithVehicleForZenriRenResult
    End Function
    
    ''' <summary>
    ''' Raw Begin member that starts the call with a caller-built request message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginAddDriverWithVehicleForZenriRen(ByVal request As VoiceBoxService.MainService.AddDriverWithVehicleForZenriRenRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginAddDriverWithVehicleForZenriRen
        Return MyBase.Channel.BeginAddDriverWithVehicleForZenriRen(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Parameter order here is cdStr, imei, loginPwd, the same order the Async path packs. End
    ''' the call with EndAddDriverWithVehicleForZenriRen.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginAddDriverWithVehicleForZenriRen(ByVal cdStr As String, ByVal imei As String, ByVal loginPwd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.AddDriverWithVehicleForZenriRenRequest = New VoiceBoxService.MainService.AddDriverWithVehicleForZenriRenRequest()
        inValue.Body = New VoiceBoxService.MainService.AddDriverWithVehicleForZenriRenRequestBody()
        inValue.Body.cdStr = cdStr
        inValue.Body.imei = imei
        inValue.Body.loginPwd = loginPwd
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginAddDriverWithVehicleForZenriRen(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the whole response message. The String overload below keeps the plain End name
    ''' because the two differ only in return type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndAddDriverWithVehicleForZenriRen(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.AddDriverWithVehicleForZenriRenResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndAddDriverWithVehicleForZenriRen
        Return MyBase.Channel.EndAddDriverWithVehicleForZenriRen(result)
    End Function
    
    ''' <summary>
    ''' Takes the IAsyncResult from either BeginAddDriverWithVehicleForZenriRen overload, rethrows
    ''' any exception from the call, and unwraps the reply string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndAddDriverWithVehicleForZenriRen(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.AddDriverWithVehicleForZenriRenResponse =CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndAddDriverWithVehicleForZenriRen(result)
        Return retVal.Body.AddDriverWithVehicleForZenriRenResult
    End Function
    
    Private Function OnBeginAddDriverWithVehicleForZenriRen(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Indices 0, 1 and 2 must follow the array order built in
        ' AddDriverWithVehicleForZenriRenAsync. Every slot is a String, so a wrong index still
        ' converts.
        Dim cdStr As String = CType(inValues(0),String)
        Dim imei As String = CType(inValues(1),String)
        Dim loginPwd As String = CType(inValues(2),String)
        Return Me.BeginAddDriverWithVehicleForZenriRen(cdStr, imei, loginPwd, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Places the reply string at index 0 of e.Results for the completed event args.
    ''' </summary>
    Private Function OnEndAddDriverWithVehicleForZenriRen(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndAddDriverWithVehicleForZenriRen(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' This is the completion callback for AddDriverWithVehicleForZenriRenAsync. Handlers must
    ''' check e.Error before reading the result.
    ''' </summary>
    Private Sub OnAddDriverWithVehicleForZenriRenCompleted(ByVal state As Object)
        If (Not (Me.AddDriverWithVehicleForZenriRenCompletedEvent) Is Nothing) Then
            ' The cast and wrap follow the other completion helpers: e.Results is Nothing when the
            ' End step threw, and e.Error carries the exception.
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent AddDriverWithVehicleForZenriRenCompleted(Me, New VoiceBoxService.MainService.AddDriverWithVehicleForZenriRenCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' With no userState, overlapping calls cannot be told apart in the completed handler.
    ''' </summary>
    Public Overloads Sub AddDriverWithVehicleForZenriRenAsync(ByVal cdStr As String, ByVal imei As String, ByVal loginPwd As String)
        Me.AddDriverWithVehicleForZenriRenAsync(cdStr, imei, loginPwd, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' The delegates are cached on first use. The three-string array order is the contract with
    ''' OnBeginAddDriverWithVehicleForZenriRen.
    ''' </summary>
    Public Overloads Sub AddDriverWithVehicleForZenriRenAsync(ByVal cdStr As String, ByVal imei As String, ByVal loginPwd As String, ByVal userState As Object)
        If (Me.onBeginAddDriverWithVehicleForZenriRenDelegate Is Nothing) Then
            Me.onBeginAddDriverWithVehicleForZenriRenDelegate = AddressOf Me.OnBeginAddDriverWithVehicleForZenriRen
        End If
        If (Me.onEndAddDriverWithVehicleForZenriRenDelegate Is Nothing) Then
            Me.onEndAddDriverWithVehicleForZenriRenDelegate = AddressOf Me.OnEndAddDriverWithVehicleForZenriRen
        End If
        If (Me.onAddDriverWithVehicleForZenriRenCompletedDelegate Is Nothing) Then
            Me.onAddDriverWithVehicleForZenriRenCompletedDelegate = AddressOf Me.OnAddDriverWithVehicleForZenriRenCompleted
        End If
        ' All three values are strings, so a mismatch with the indices in
        ' OnBeginAddDriverWithVehicleForZenriRen raises no cast error. It silently sends, for
        ' example, loginPwd in the imei field.
        MyBase.InvokeAsync(Me.onBeginAddDriverWithVehicleForZenriRenDelegate, New Object() {cdStr, imei, loginPwd}, Me.onEndAddDriverWithVehicleForZenriRenDelegate, Me.onAddDriverWithVehicleForZenriRenCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface implementation for UpdateDriverVehicleLinkFromVehicle, sending the request message
    ''' through the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateDriverVehicleLinkFromVehicle(ByVal request As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleRequest) As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleResponse Implements VoiceBoxService.MainService.MainServiceSoap.UpdateDriverVehicleLinkFromVehicle
        Return MyBase.Channel.UpdateDriverVehicleLinkFromVehicle(request)
    End Function
    
    ''' <summary>
    ''' Blocks for the reply after copying csn and cdStr into a fresh request Body. It returns
    ''' UpdateDriverVehicleLinkFromVehicleResult, and a response without a Body throws here.
    ''' </summary>
    Public Function UpdateDriverVehicleLinkFromVehicle(ByVal csn As Integer, ByVal cdStr As String) As String
        Dim inValue As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleRequest = New VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleRequest()
        inValue.Body = New VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleRequestBody()
        inValue.Body.csn = csn
        inValue.Body.cdStr = cdStr
        Dim retVal As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleResponse =CType(Me,VoiceBoxService.MainService.MainServiceSoap).UpdateDriverVehicleLinkFromVehicle(inValue)
        Return retVal.Body.UpdateDriverVehicleLinkFromVehicleResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUpdateDriverVehicleLinkFromVehicle(ByVal request As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginUpdateDriverVehicleLinkFromVehicle
        Return MyBase.Channel.BeginUpdateDriverVehicleLinkFromVehicle(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Non-blocking counterpart of the typed overload. Pass the returned IAsyncResult to
    ''' EndUpdateDriverVehicleLinkFromVehicle.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUpdateDriverVehicleLinkFromVehicle(ByVal csn As Integer, ByVal cdStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleRequest = New VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleRequest()
        inValue.Body = New VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleRequestBody()
        inValue.Body.csn = csn
        inValue.Body.cdStr = cdStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginUpdateDriverVehicleLinkFromVehicle(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Longer name for the interface End member, needed because the String-returning End below has
    ''' the same parameter list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndUpdateDriverVehicleLinkFromVehicle(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndUpdateDriverVehicleLinkFromVehicle
        Return MyBase.Channel.EndUpdateDriverVehicleLinkFromVehicle(result)
    End Function
    
    ''' <summary>
    ''' Completes a call from either Begin overload and unwraps only the result string from the
    ''' response Body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndUpdateDriverVehicleLinkFromVehicle(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleResponse =CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndUpdateDriverVehicleLinkFromVehicle(result)
        Return retVal.Body.UpdateDriverVehicleLinkFromVehicleResult
    End Function
    
    ''' <summary>
    ''' Reads back the array built in UpdateDriverVehicleLinkFromVehicleAsync: the boxed csn at
    ''' index 0 and cdStr at index 1.
    ''' </summary>
    Private Function OnBeginUpdateDriverVehicleLinkFromVehicle(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim cdStr As String = CType(inValues(1),String)
        Return Me.BeginUpdateDriverVehicleLinkFromVehicle(csn, cdStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The one-element array becomes e.Results for
    ''' UpdateDriverVehicleLinkFromVehicleCompletedEventArgs.
    ''' </summary>
    Private Function OnEndUpdateDriverVehicleLinkFromVehicle(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndUpdateDriverVehicleLinkFromVehicle(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Builds the typed args and raises UpdateDriverVehicleLinkFromVehicleCompleted only when a
    ''' handler is attached.
    ''' </summary>
    Private Sub OnUpdateDriverVehicleLinkFromVehicleCompleted(ByVal state As Object)
        If (Not (Me.UpdateDriverVehicleLinkFromVehicleCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent UpdateDriverVehicleLinkFromVehicleCompleted(Me, New VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as userState to the overload below.
    ''' </summary>
    Public Overloads Sub UpdateDriverVehicleLinkFromVehicleAsync(ByVal csn As Integer, ByVal cdStr As String)
        Me.UpdateDriverVehicleLinkFromVehicleAsync(csn, cdStr, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Lazily creates the three delegates, then starts the call and returns before the service
    ''' replies.
    ''' </summary>
    Public Overloads Sub UpdateDriverVehicleLinkFromVehicleAsync(ByVal csn As Integer, ByVal cdStr As String, ByVal userState As Object)
        If (Me.onBeginUpdateDriverVehicleLinkFromVehicleDelegate Is Nothing) Then
            Me.onBeginUpdateDriverVehicleLinkFromVehicleDelegate = AddressOf Me.OnBeginUpdateDriverVehicleLinkFromVehicle
        End If
        If (Me.onEndUpdateDriverVehicleLinkFromVehicleDelegate Is Nothing) Then
            Me.onEndUpdateDriverVehicleLinkFromVehicleDelegate = AddressOf Me.OnEndUpdateDriverVehicleLinkFromVehicle
        End If
        If (Me.onUpdateDriverVehicleLinkFromVehicleCompletedDelegate Is Nothing) Then
            Me.onUpdateDriverVehicleLinkFromVehicleCompletedDelegate = AddressOf Me.OnUpdateDriverVehicleLinkFromVehicleCompleted
        End If
        ' The {csn, cdStr} order here is the contract with
        ' OnBeginUpdateDriverVehicleLinkFromVehicle.
        MyBase.InvokeAsync(Me.onBeginUpdateDriverVehicleLinkFromVehicleDelegate, New Object() {csn, cdStr}, Me.onEndUpdateDriverVehicleLinkFromVehicleDelegate, Me.onUpdateDriverVehicleLinkFromVehicleCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface implementation for UpdateDriverVehicleLinkFromVehicleReginfo that passes the
    ''' request message to the channel and returns the channel's response unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateDriverVehicleLinkFromVehicleReginfo(ByVal request As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleReginfoRequest) As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleReginfoResponse Implements VoiceBoxService.MainService.MainServiceSoap.UpdateDriverVehicleLinkFromVehicleReginfo
        Return MyBase.Channel.UpdateDriverVehicleLinkFromVehicleReginfo(request)
    End Function
    
End Class

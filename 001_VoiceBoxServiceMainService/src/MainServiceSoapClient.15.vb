
' Exposes a SOAP service client over the channel held by ClientBase for five operations, each
' taking an Integer csn plus string or ULong arguments and returning a string taken from the
' response body. Operations come in three forms: a blocking call, a Begin/End pair built on
' IAsyncResult, and an event-based Async call. The loose-argument overloads build a
' message-contract request, cast Me to MainServiceSoap and call the interface member, whose
' implementations such as UpdateTaxiCallRecordBySn forward to MyBase.Channel. End methods reverse
' this by unwrapping the response. The Async path runs through ClientBase.InvokeAsync, which calls
' the private OnBegin, OnEnd and OnCompleted helpers in that order, passing arguments in an Object
' array whose slot order each helper pair must share.
Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Blocking call: packs csn and ctcrStr into a new request body, sends it through the
    ''' MainServiceSoap interface and returns only the string result, so callers never handle the
    ''' message-contract types. It waits for the reply, and channel or SOAP faults surface from it
    ''' as exceptions.
    ''' </summary>
    Public Function DeleteTaxiCallRecordBySn(ByVal csn As Integer, ByVal ctcrStr As String) As String
        Dim inValue As VoiceBoxService.MainService.DeleteTaxiCallRecordBySnRequest = New VoiceBoxService.MainService.DeleteTaxiCallRecordBySnRequest()
        ' The fields below are written through inValue.Body, so this assignment has to come before
        ' them.
        inValue.Body = New VoiceBoxService.MainService.DeleteTaxiCallRecordBySnRequestBody()
        inValue.Body.csn = csn
        inValue.Body.ctcrStr = ctcrStr
        ' Casting Me to MainServiceSoap routes the call through this class's implementation of the
        ' interface member that takes the request object rather than loose arguments.
        Dim retVal As VoiceBoxService.MainService.DeleteTaxiCallRecordBySnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).DeleteTaxiCallRecordBySn(inValue)
        ' A response whose Body is Nothing makes this line throw NullReferenceException; a Nothing
        ' result string is passed back unchanged.
        Return retVal.Body.DeleteTaxiCallRecordBySnResult
    End Function
    
    ''' <summary>
    ''' Interface implementation for the Begin half of the request-object form; it only forwards to
    ''' the channel, which starts the send and invokes callback when the reply arrives. The
    ''' EditorBrowsable Advanced attribute keeps it out of ordinary IntelliSense listings.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDeleteTaxiCallRecordBySn(ByVal request As VoiceBoxService.MainService.DeleteTaxiCallRecordBySnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements MainServiceSoap.BeginDeleteTaxiCallRecordBySn
        Return MyBase.Channel.BeginDeleteTaxiCallRecordBySn(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Loose-argument Begin: builds the same request as the blocking call and starts it without
    ''' waiting. The returned IAsyncResult must later go to EndDeleteTaxiCallRecordBySn on this same
    ''' client to obtain the string or the fault.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDeleteTaxiCallRecordBySn(ByVal csn As Integer, ByVal ctcrStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.DeleteTaxiCallRecordBySnRequest = New VoiceBoxService.MainService.DeleteTaxiCallRecordBySnRequest()
        inValue.Body = New VoiceBoxService.MainService.DeleteTaxiCallRecordBySnRequestBody()
        inValue.Body.csn = csn
        inValue.Body.ctcrStr = ctcrStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginDeleteTaxiCallRecordBySn(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Implements the interface End member under a prefixed name, so the public
    ''' EndDeleteTaxiCallRecordBySn can keep a signature returning String while the interface still
    ''' gets the response-typed version.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndDeleteTaxiCallRecordBySn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DeleteTaxiCallRecordBySnResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndDeleteTaxiCallRecordBySn
        Return MyBase.Channel.EndDeleteTaxiCallRecordBySn(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndDeleteTaxiCallRecordBySn(ByVal result As System.IAsyncResult) As String
        ' Calls the interface End member implemented just above, then unwraps the result below.
        Dim retVal As VoiceBoxService.MainService.DeleteTaxiCallRecordBySnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndDeleteTaxiCallRecordBySn(result)
        Return retVal.Body.DeleteTaxiCallRecordBySnResult
    End Function
    
    ''' <summary>
    ''' Begin step handed to ClientBase.InvokeAsync: unpacks the Object array built by
    ''' DeleteTaxiCallRecordBySnAsync, where slot 0 holds csn and slot 1 holds ctcrStr, and starts
    ''' the call through the loose-argument Begin overload.
    ''' </summary>
    Private Function OnBeginDeleteTaxiCallRecordBySn(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' CType on an Object goes through the runtime conversion helpers, so a boxed Integer in
        ' slot 0 comes back as the same value; a non-numeric string in that slot would fail with
        ' InvalidCastException.
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim ctcrStr As String = CType(inValues(1),String)
        Return Me.BeginDeleteTaxiCallRecordBySn(csn, ctcrStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End step for InvokeAsync: completes the call and wraps the single string in a one-element
    ''' array, which InvokeAsync passes on as Results to the completion step.
    ''' </summary>
    Private Function OnEndDeleteTaxiCallRecordBySn(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndDeleteTaxiCallRecordBySn(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion step: InvokeAsync supplies an InvokeAsyncCompletedEventArgs as state, which is
    ''' re-wrapped in the operation-specific event args carrying Results, Error, Cancelled and
    ''' UserState.
    ''' </summary>
    Private Sub OnDeleteTaxiCallRecordBySnCompleted(ByVal state As Object)
        ' DeleteTaxiCallRecordBySnCompletedEvent is the backing field Visual Basic creates for the
        ' event; with no handler attached it is Nothing, and the outcome is dropped without
        ' building event args.
        If (Not (Me.DeleteTaxiCallRecordBySnCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent DeleteTaxiCallRecordBySnCompleted(Me, New DeleteTaxiCallRecordBySnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the call with no user state, so handlers see UserState as Nothing and cannot tell
    ''' overlapping calls apart by it.
    ''' </summary>
    Public Overloads Sub DeleteTaxiCallRecordBySnAsync(ByVal csn As Integer, ByVal ctcrStr As String)
        Me.DeleteTaxiCallRecordBySnAsync(csn, ctcrStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based call: returns at once, and the outcome arrives later through the
    ''' DeleteTaxiCallRecordBySnCompleted event, with any fault reported in the event's Error rather
    ''' than thrown here.
    ''' </summary>
    Public Overloads Sub DeleteTaxiCallRecordBySnAsync(ByVal csn As Integer, ByVal ctcrStr As String, ByVal userState As Object)
        ' Each of the three delegates is created on the first Async call and kept on the instance,
        ' so later calls reuse the same delegate objects.
        If (Me.onBeginDeleteTaxiCallRecordBySnDelegate Is Nothing) Then
            Me.onBeginDeleteTaxiCallRecordBySnDelegate = AddressOf Me.OnBeginDeleteTaxiCallRecordBySn
        End If
        If (Me.onEndDeleteTaxiCallRecordBySnDelegate Is Nothing) Then
            Me.onEndDeleteTaxiCallRecordBySnDelegate = AddressOf Me.OnEndDeleteTaxiCallRecordBySn
        End If
        If (Me.onDeleteTaxiCallRecordBySnCompletedDelegate Is Nothing) Then
            Me.onDeleteTaxiCallRecordBySnCompletedDelegate = AddressOf Me.OnDeleteTaxiCallRecordBySnCompleted
        End If
        ' InvokeAsync calls the Begin delegate with the argument array, the End delegate once the
        ' reply is in, and posts the completion delegate through an AsyncOperation made for this
        ' call, so handlers run on the caller's synchronization context where one exists. Example:
        ' DeleteTaxiCallRecordBySnAsync(7, "a") packs {7, "a"}, OnBegin reads 7 and "a" back,
        ' OnEnd returns {result}, and the event args receive that one-element array.
        MyBase.InvokeAsync(Me.onBeginDeleteTaxiCallRecordBySnDelegate, New Object() {csn, ctcrStr}, Me.onEndDeleteTaxiCallRecordBySnDelegate, Me.onDeleteTaxiCallRecordBySnCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface implementation for the request-object form of the update call; it forwards
    ''' straight to the channel and returns the whole response, leaving unwrapping to the caller.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateTaxiCallRecordBySn(ByVal request As VoiceBoxService.MainService.UpdateTaxiCallRecordBySnRequest) As VoiceBoxService.MainService.UpdateTaxiCallRecordBySnResponse Implements VoiceBoxService.MainService.MainServiceSoap.UpdateTaxiCallRecordBySn
        Return MyBase.Channel.UpdateTaxiCallRecordBySn(request)
    End Function
    
    ''' <summary>
    ''' Same shape as the delete call: csn and ctcrStr go into a new
    ''' UpdateTaxiCallRecordBySnRequestBody and only UpdateTaxiCallRecordBySnResult is returned.
    ''' </summary>
    Public Function UpdateTaxiCallRecordBySn(ByVal csn As Integer, ByVal ctcrStr As String) As String
        Dim inValue As VoiceBoxService.MainService.UpdateTaxiCallRecordBySnRequest = New VoiceBoxService.MainService.UpdateTaxiCallRecordBySnRequest()
        inValue.Body = New VoiceBoxService.MainService.UpdateTaxiCallRecordBySnRequestBody()
        inValue.Body.csn = csn
        inValue.Body.ctcrStr = ctcrStr
        ' The interface cast reaches the request-object overload above, which shares this method's
        ' public name but is the member that implements the interface.
        Dim retVal As VoiceBoxService.MainService.UpdateTaxiCallRecordBySnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).UpdateTaxiCallRecordBySn(inValue)
        Return retVal.Body.UpdateTaxiCallRecordBySnResult
    End Function
    
    ''' <summary>
    ''' Interface-level Begin for update: forwards to the channel; callback runs when the reply
    ''' arrives and asyncState travels inside the returned IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUpdateTaxiCallRecordBySn(ByVal request As VoiceBoxService.MainService.UpdateTaxiCallRecordBySnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements MainServiceSoap.BeginUpdateTaxiCallRecordBySn
        Return MyBase.Channel.BeginUpdateTaxiCallRecordBySn(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Loose-argument Begin for update; pair the returned IAsyncResult with
    ''' EndUpdateTaxiCallRecordBySn on the same client.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUpdateTaxiCallRecordBySn(ByVal csn As Integer, ByVal ctcrStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.UpdateTaxiCallRecordBySnRequest = New VoiceBoxService.MainService.UpdateTaxiCallRecordBySnRequest()
        inValue.Body = New VoiceBoxService.MainService.UpdateTaxiCallRecordBySnRequestBody()
        inValue.Body.csn = csn
        inValue.Body.ctcrStr = ctcrStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginUpdateTaxiCallRecordBySn(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Interface End for update under a prefixed name, leaving EndUpdateTaxiCallRecordBySn free to
    ''' return String instead of the response type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndUpdateTaxiCallRecordBySn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateTaxiCallRecordBySnResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndUpdateTaxiCallRecordBySn
        Return MyBase.Channel.EndUpdateTaxiCallRecordBySn(result)
    End Function
    
    ''' <summary>
    ''' Finishes a call started by either BeginUpdateTaxiCallRecordBySn overload, since both reach
    ''' the same channel Begin; faults from the service are raised here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndUpdateTaxiCallRecordBySn(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.UpdateTaxiCallRecordBySnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndUpdateTaxiCallRecordBySn(result)
        Return retVal.Body.UpdateTaxiCallRecordBySnResult
    End Function
    
    ''' <summary>
    ''' Unpacks the two-slot array built by UpdateTaxiCallRecordBySnAsync in the same order, csn
    ''' then ctcrStr.
    ''' </summary>
    Private Function OnBeginUpdateTaxiCallRecordBySn(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim ctcrStr As String = CType(inValues(1),String)
        Return Me.BeginUpdateTaxiCallRecordBySn(csn, ctcrStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Turns the string result into the one-element Results array that the completion step hands to
    ''' the event args.
    ''' </summary>
    Private Function OnEndUpdateTaxiCallRecordBySn(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndUpdateTaxiCallRecordBySn(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises UpdateTaxiCallRecordBySnCompleted only when a handler is attached; a failed call
    ''' still reaches this step, with Error set.
    ''' </summary>
    Private Sub OnUpdateTaxiCallRecordBySnCompleted(ByVal state As Object)
        If (Not (Me.UpdateTaxiCallRecordBySnCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent UpdateTaxiCallRecordBySnCompleted(Me, New UpdateTaxiCallRecordBySnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the update with Nothing as user state.
    ''' </summary>
    Public Overloads Sub UpdateTaxiCallRecordBySnAsync(ByVal csn As Integer, ByVal ctcrStr As String)
        Me.UpdateTaxiCallRecordBySnAsync(csn, ctcrStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based update: delegates are cached on first use, then InvokeAsync drives Begin, End
    ''' and completion in that order.
    ''' </summary>
    Public Overloads Sub UpdateTaxiCallRecordBySnAsync(ByVal csn As Integer, ByVal ctcrStr As String, ByVal userState As Object)
        If (Me.onBeginUpdateTaxiCallRecordBySnDelegate Is Nothing) Then
            Me.onBeginUpdateTaxiCallRecordBySnDelegate = AddressOf Me.OnBeginUpdateTaxiCallRecordBySn
        End If
        If (Me.onEndUpdateTaxiCallRecordBySnDelegate Is Nothing) Then
            Me.onEndUpdateTaxiCallRecordBySnDelegate = AddressOf Me.OnEndUpdateTaxiCallRecordBySn
        End If
        If (Me.onUpdateTaxiCallRecordBySnCompletedDelegate Is Nothing) Then
            Me.onUpdateTaxiCallRecordBySnCompletedDelegate = AddressOf Me.OnUpdateTaxiCallRecordBySnCompleted
        End If
        ' The array {csn, ctcrStr} is the only path by which the arguments reach
        ' OnBeginUpdateTaxiCallRecordBySn, so its order must match the indices read there.
        MyBase.InvokeAsync(Me.onBeginUpdateTaxiCallRecordBySnDelegate, New Object() {csn, ctcrStr}, Me.onEndUpdateTaxiCallRecordBySnDelegate, Me.onUpdateTaxiCallRecordBySnCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface implementation for the add call, returning the full AddTaxiCallRecordResponse from
    ''' the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function AddTaxiCallRecord(ByVal request As VoiceBoxService.MainService.AddTaxiCallRecordRequest) As VoiceBoxService.MainService.AddTaxiCallRecordResponse Implements VoiceBoxService.MainService.MainServiceSoap.AddTaxiCallRecord
        Return MyBase.Channel.AddTaxiCallRecord(request)
    End Function
    
    ''' <summary>
    ''' Blocking add: the same argument pair as delete and update, packed into
    ''' AddTaxiCallRecordRequestBody; the string comes from AddTaxiCallRecordResult.
    ''' </summary>
    Public Function AddTaxiCallRecord(ByVal csn As Integer, ByVal ctcrStr As String) As String
        Dim inValue As VoiceBoxService.MainService.AddTaxiCallRecordRequest = New VoiceBoxService.MainService.AddTaxiCallRecordRequest()
        inValue.Body = New VoiceBoxService.MainService.AddTaxiCallRecordRequestBody()
        inValue.Body.csn = csn
        inValue.Body.ctcrStr = ctcrStr
        Dim retVal As VoiceBoxService.MainService.AddTaxiCallRecordResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).AddTaxiCallRecord(inValue)
        Return retVal.Body.AddTaxiCallRecordResult
    End Function
    
    ''' <summary>
    ''' Interface-level Begin for add; forwards the prepared request object to the channel
    ''' unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginAddTaxiCallRecord(ByVal request As VoiceBoxService.MainService.AddTaxiCallRecordRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements MainServiceSoap.BeginAddTaxiCallRecord
        Return MyBase.Channel.BeginAddTaxiCallRecord(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Loose-argument Begin for add; the result must be completed with EndAddTaxiCallRecord on this
    ''' client.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginAddTaxiCallRecord(ByVal csn As Integer, ByVal ctcrStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.AddTaxiCallRecordRequest = New VoiceBoxService.MainService.AddTaxiCallRecordRequest()
        inValue.Body = New VoiceBoxService.MainService.AddTaxiCallRecordRequestBody()
        inValue.Body.csn = csn
        inValue.Body.ctcrStr = ctcrStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginAddTaxiCallRecord(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Interface End for add, named with the prefix so the public EndAddTaxiCallRecord can return
    ''' String.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndAddTaxiCallRecord(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.AddTaxiCallRecordResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndAddTaxiCallRecord
        Return MyBase.Channel.EndAddTaxiCallRecord(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndAddTaxiCallRecord(ByVal result As System.IAsyncResult) As String
        ' Completes the add through the interface End and unwraps AddTaxiCallRecordResult from the
        ' response body.
        Dim retVal As VoiceBoxService.MainService.AddTaxiCallRecordResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndAddTaxiCallRecord(result)
        Return retVal.Body.AddTaxiCallRecordResult
    End Function
    
    ''' <summary>
    ''' Reads slot 0 as csn and slot 1 as ctcrStr from the array built by AddTaxiCallRecordAsync.
    ''' </summary>
    Private Function OnBeginAddTaxiCallRecord(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim ctcrStr As String = CType(inValues(1),String)
        Return Me.BeginAddTaxiCallRecord(csn, ctcrStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the add result in a one-element array, the shape AddTaxiCallRecordCompletedEventArgs
    ''' receives as Results.
    ''' </summary>
    Private Function OnEndAddTaxiCallRecord(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndAddTaxiCallRecord(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Converts the InvokeAsync completion state into AddTaxiCallRecordCompletedEventArgs and
    ''' raises the event if any handler is attached.
    ''' </summary>
    Private Sub OnAddTaxiCallRecordCompleted(ByVal state As Object)
        If (Not (Me.AddTaxiCallRecordCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent AddTaxiCallRecordCompleted(Me, New AddTaxiCallRecordCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the add with Nothing as user state.
    ''' </summary>
    Public Overloads Sub AddTaxiCallRecordAsync(ByVal csn As Integer, ByVal ctcrStr As String)
        Me.AddTaxiCallRecordAsync(csn, ctcrStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based add: returns immediately; the string or the error arrives through
    ''' AddTaxiCallRecordCompleted.
    ''' </summary>
    Public Overloads Sub AddTaxiCallRecordAsync(ByVal csn As Integer, ByVal ctcrStr As String, ByVal userState As Object)
        If (Me.onBeginAddTaxiCallRecordDelegate Is Nothing) Then
            Me.onBeginAddTaxiCallRecordDelegate = AddressOf Me.OnBeginAddTaxiCallRecord
        End If
        If (Me.onEndAddTaxiCallRecordDelegate Is Nothing) Then
            Me.onEndAddTaxiCallRecordDelegate = AddressOf Me.OnEndAddTaxiCallRecord
        End If
        If (Me.onAddTaxiCallRecordCompletedDelegate Is Nothing) Then
            Me.onAddTaxiCallRecordCompletedDelegate = AddressOf Me.OnAddTaxiCallRecordCompleted
        End If
        ' Hands InvokeAsync the cached delegates and the {csn, ctcrStr} array; userState is passed
        ' through to the event args untouched.
        MyBase.InvokeAsync(Me.onBeginAddTaxiCallRecordDelegate, New Object() {csn, ctcrStr}, Me.onEndAddTaxiCallRecordDelegate, Me.onAddTaxiCallRecordCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface implementation for the query by time range and vnoList; forwards the request
    ''' object to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetTaxiVoiceCallRecordByDateVno(ByVal request As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateVnoRequest) As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateVnoResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetTaxiVoiceCallRecordByDateVno
        Return MyBase.Channel.GetTaxiVoiceCallRecordByDateVno(request)
    End Function
    
    ''' <summary>
    ''' Blocking query taking csn, a startTime and endTime pair and vnoList; all four go into the
    ''' request body and the whole answer comes back as one string.
    ''' </summary>
    Public Function GetTaxiVoiceCallRecordByDateVno(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vnoList As String) As String
        Dim inValue As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateVnoRequest = New VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateVnoRequest()
        inValue.Body = New VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateVnoRequestBody()
        inValue.Body.csn = csn
        ' startTime and endTime are ULong, so negative values cannot be passed, and no ordering
        ' between them is checked here; both are copied into the body as given.
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.vnoList = vnoList
        ' Sent through the interface member, which forwards the filled request to the channel.
        Dim retVal As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateVnoResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetTaxiVoiceCallRecordByDateVno(inValue)
        Return retVal.Body.GetTaxiVoiceCallRecordByDateVnoResult
    End Function
    
    ''' <summary>
    ''' Interface-level Begin for the vnoList query; forwards to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetTaxiVoiceCallRecordByDateVno(ByVal request As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateVnoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements MainServiceSoap.BeginGetTaxiVoiceCallRecordByDateVno
        Return MyBase.Channel.BeginGetTaxiVoiceCallRecordByDateVno(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Loose-argument Begin for the vnoList query; fills the same four body fields as the blocking
    ''' call before starting it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetTaxiVoiceCallRecordByDateVno(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vnoList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateVnoRequest = New VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateVnoRequest()
        inValue.Body = New VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateVnoRequestBody()
        inValue.Body.csn = csn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.vnoList = vnoList
        ' The request is fully built before the Begin call, so later changes to the caller's
        ' variables do not affect what is sent.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetTaxiVoiceCallRecordByDateVno(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Interface End for the vnoList query under a prefixed name, so the public End can return
    ''' String.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetTaxiVoiceCallRecordByDateVno(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateVnoResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetTaxiVoiceCallRecordByDateVno
        Return MyBase.Channel.EndGetTaxiVoiceCallRecordByDateVno(result)
    End Function
    
    ''' <summary>
    ''' Completes the vnoList query and returns GetTaxiVoiceCallRecordByDateVnoResult from the
    ''' response body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetTaxiVoiceCallRecordByDateVno(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateVnoResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetTaxiVoiceCallRecordByDateVno(result)
        Return retVal.Body.GetTaxiVoiceCallRecordByDateVnoResult
    End Function
    
    ''' <summary>
    ''' Unpacks the four-slot array from GetTaxiVoiceCallRecordByDateVnoAsync: slot 0 csn, 1
    ''' startTime, 2 endTime, 3 vnoList.
    ''' </summary>
    Private Function OnBeginGetTaxiVoiceCallRecordByDateVno(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        ' Example: an Async call with (1, 100UL, 200UL, "v") packs {1, 100UL, 200UL, "v"}; this
        ' reads slot 1 as 100 and slot 2 as 200. Swapping those two slots would silently reverse
        ' the range, since both casts still succeed.
        Dim startTime As ULong = CType(inValues(1),ULong)
        Dim endTime As ULong = CType(inValues(2),ULong)
        Dim vnoList As String = CType(inValues(3),String)
        Return Me.BeginGetTaxiVoiceCallRecordByDateVno(csn, startTime, endTime, vnoList, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the query string in a one-element Results array for the completion step.
    ''' </summary>
    Private Function OnEndGetTaxiVoiceCallRecordByDateVno(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetTaxiVoiceCallRecordByDateVno(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetTaxiVoiceCallRecordByDateVnoCompleted only when a handler is attached, forwarding
    ''' Results, Error, Cancelled and UserState.
    ''' </summary>
    Private Sub OnGetTaxiVoiceCallRecordByDateVnoCompleted(ByVal state As Object)
        If (Not (Me.GetTaxiVoiceCallRecordByDateVnoCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetTaxiVoiceCallRecordByDateVnoCompleted(Me, New GetTaxiVoiceCallRecordByDateVnoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the vnoList query with Nothing as user state.
    ''' </summary>
    Public Overloads Sub GetTaxiVoiceCallRecordByDateVnoAsync(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vnoList As String)
        Me.GetTaxiVoiceCallRecordByDateVnoAsync(csn, startTime, endTime, vnoList, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based vnoList query: delegates are created once per instance, then InvokeAsync runs
    ''' the call.
    ''' </summary>
    Public Overloads Sub GetTaxiVoiceCallRecordByDateVnoAsync(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vnoList As String, ByVal userState As Object)
        If (Me.onBeginGetTaxiVoiceCallRecordByDateVnoDelegate Is Nothing) Then
            Me.onBeginGetTaxiVoiceCallRecordByDateVnoDelegate = AddressOf Me.OnBeginGetTaxiVoiceCallRecordByDateVno
        End If
        If (Me.onEndGetTaxiVoiceCallRecordByDateVnoDelegate Is Nothing) Then
            Me.onEndGetTaxiVoiceCallRecordByDateVnoDelegate = AddressOf Me.OnEndGetTaxiVoiceCallRecordByDateVno
        End If
        If (Me.onGetTaxiVoiceCallRecordByDateVnoCompletedDelegate Is Nothing) Then
            Me.onGetTaxiVoiceCallRecordByDateVnoCompletedDelegate = AddressOf Me.OnGetTaxiVoiceCallRecordByDateVnoCompleted
        End If
        ' The four arguments are packed in the order OnBeginGetTaxiVoiceCallRecordByDateVno reads
        ' them; adding a parameter means changing both places together.
        MyBase.InvokeAsync(Me.onBeginGetTaxiVoiceCallRecordByDateVnoDelegate, New Object() {csn, startTime, endTime, vnoList}, Me.onEndGetTaxiVoiceCallRecordByDateVnoDelegate, Me.onGetTaxiVoiceCallRecordByDateVnoCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface implementation for the query by time range and tid; forwards the request object to
    ''' the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetTaxiVoiceCallRecordByDateTid(ByVal request As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateTidRequest) As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateTidResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetTaxiVoiceCallRecordByDateTid
        Return MyBase.Channel.GetTaxiVoiceCallRecordByDateTid(request)
    End Function
    
    ''' <summary>
    ''' Blocking query that matches the vnoList query except that its last argument fills the tid
    ''' field of the body.
    ''' </summary>
    Public Function GetTaxiVoiceCallRecordByDateTid(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal tid As String) As String
        Dim inValue As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateTidRequest = New VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateTidRequest()
        inValue.Body = New VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateTidRequestBody()
        inValue.Body.csn = csn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        ' tid is copied as given, including Nothing.
        inValue.Body.tid = tid
        Dim retVal As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateTidResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetTaxiVoiceCallRecordByDateTid(inValue)
        ' Only GetTaxiVoiceCallRecordByDateTidResult is returned; the rest of the response is
        ' discarded.
        Return retVal.Body.GetTaxiVoiceCallRecordByDateTidResult
    End Function
    
    ''' <summary>
    ''' Interface-level Begin for the tid query; forwards to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetTaxiVoiceCallRecordByDateTid(ByVal request As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateTidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements MainServiceSoap.BeginGetTaxiVoiceCallRecordByDateTid
        Return MyBase.Channel.BeginGetTaxiVoiceCallRecordByDateTid(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Loose-argument Begin for the tid query; complete it with EndGetTaxiVoiceCallRecordByDateTid
    ''' on the same client.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetTaxiVoiceCallRecordByDateTid(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateTidRequest = New VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateTidRequest()
        inValue.Body = New VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateTidRequestBody()
        inValue.Body.csn = csn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.tid = tid
        ' Starts the send through the interface Begin with the fully built request.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetTaxiVoiceCallRecordByDateTid(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Interface End for the tid query under a prefixed name, so the public End can return String.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetTaxiVoiceCallRecordByDateTid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateTidResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetTaxiVoiceCallRecordByDateTid
        Return MyBase.Channel.EndGetTaxiVoiceCallRecordByDateTid(result)
    End Function
    
    ''' <summary>
    ''' Completes the tid query and unwraps the string result; faults from the service are raised
    ''' here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetTaxiVoiceCallRecordByDateTid(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateTidResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetTaxiVoiceCallRecordByDateTid(result)
        Return retVal.Body.GetTaxiVoiceCallRecordByDateTidResult
    End Function
    
    ''' <summary>
    ''' Unpacks slot 0 csn, 1 startTime, 2 endTime and 3 tid, in the order the Async call packs
    ''' them.
    ''' </summary>
    Private Function OnBeginGetTaxiVoiceCallRecordByDateTid(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim startTime As ULong = CType(inValues(1),ULong)
        Dim endTime As ULong = CType(inValues(2),ULong)
        ' Slot 3 holds a string, so a Nothing tid stays Nothing after the cast.
        Dim tid As String = CType(inValues(3),String)
        Return Me.BeginGetTaxiVoiceCallRecordByDateTid(csn, startTime, endTime, tid, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the tid query result in a one-element Results array.
    ''' </summary>
    Private Function OnEndGetTaxiVoiceCallRecordByDateTid(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetTaxiVoiceCallRecordByDateTid(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Converts the completion state into GetTaxiVoiceCallRecordByDateTidCompletedEventArgs and
    ''' raises the event only when a handler exists.
    ''' </summary>
    Private Sub OnGetTaxiVoiceCallRecordByDateTidCompleted(ByVal state As Object)
        If (Not (Me.GetTaxiVoiceCallRecordByDateTidCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetTaxiVoiceCallRecordByDateTidCompleted(Me, New GetTaxiVoiceCallRecordByDateTidCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the tid query with Nothing as user state, through the overload that also takes
    ''' userState.
    ''' </summary>
    Public Overloads Sub GetTaxiVoiceCallRecordByDateTidAsync(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal tid As String)
        Me.GetTaxiVoiceCallRecordByDateTidAsync(csn, startTime, endTime, tid, Nothing)
    End Sub
    
End Class

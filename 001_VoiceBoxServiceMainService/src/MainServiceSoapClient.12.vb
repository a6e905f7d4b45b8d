' Lets callers use the operations of a SOAP service contract with plain arguments instead of
' request message objects, and returns each operation's result as a single string. Most operations
' have three layers. A method that implements the contract forwards a request message to
' MyBase.Channel. An overload packs scalar arguments into a Request and RequestBody and calls the
' first layer through a cast to the contract. A Begin/End pair has an End that unwraps the result
' from the response Body. For the event-based pattern, XxxAsync gives an object array to
' ClientBase.InvokeAsync, which calls OnBeginXxx to unpack it by position, OnEndXxx to box the
' result, and OnXxxCompleted to raise the typed Completed event. Each operation's three delegates
' are built on first use and then reused, and the array order in XxxAsync must match the indexes
' read in OnBeginXxx.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Builds the request message from fourteen scalar arguments and starts the call without
    ''' blocking. The returned IAsyncResult must later go to EndTaxiCallMsgAdd on this same client.
    ''' The Advanced browsable state hides it from default member lists.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function BeginTaxiCallMsgAdd(ByVal callPhone As String, ByVal callType As Integer, ByVal callDateStr As String, ByVal callContent As String, ByVal callLat As Double, ByVal callLng As Double, ByVal depAddr As String, ByVal depLat As Double, ByVal depLng As Double, ByVal xiaoFei As Double, ByVal callSrc As Integer, ByVal destAddr As String, ByVal destLng As Double, ByVal destLat As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' A new request and body are created on every call, so Begin calls that overlap never
        ' share a message object.
        Dim inValue As VoiceBoxService.MainService.TaxiCallMsgAddRequest = New VoiceBoxService.MainService.TaxiCallMsgAddRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiCallMsgAddRequestBody()
        inValue.Body.callPhone = callPhone
        inValue.Body.callType = callType
        inValue.Body.callDateStr = callDateStr
        inValue.Body.callContent = callContent
        inValue.Body.callLat = callLat
        inValue.Body.callLng = callLng
        inValue.Body.depAddr = depAddr
        inValue.Body.depLat = depLat
        inValue.Body.depLng = depLng
        inValue.Body.xiaoFei = xiaoFei
        inValue.Body.callSrc = callSrc
        inValue.Body.destAddr = destAddr
        ' The caller and departure coordinates arrive as lat then lng, but the destination arrives
        ' as lng then lat. All are Double, so swapped arguments still compile and are sent as
        ' given.
        inValue.Body.destLng = destLng
        inValue.Body.destLat = destLat
        ' Casting Me to the contract dispatches to the message-based Begin implementation, which
        ' passes the request to the channel.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTaxiCallMsgAdd(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the asynchronous call on the underlying channel and returns the whole response
    ''' message. A fault or communication error from the call surfaces here as an exception.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndTaxiCallMsgAdd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiCallMsgAddResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTaxiCallMsgAdd
        Return MyBase.Channel.EndTaxiCallMsgAdd(result)
    End Function
    
    ''' <summary>
    ''' Ends the call through the contract and returns only the result string from the response
    ''' Body. OnEndTaxiCallMsgAdd needs exactly this for the event-based path.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function EndTaxiCallMsgAdd(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TaxiCallMsgAddResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTaxiCallMsgAdd(result)
        Return retVal.Body.TaxiCallMsgAddResult
    End Function
    
    ''' <summary>
    ''' Runs when InvokeAsync starts the operation. It reads the argument array by fixed position,
    ''' index 0 to 13, in the order TaxiCallMsgAddAsync packs it, then calls the scalar Begin
    ''' overload. Each CType converts from Object using VB conversion rules, so an element that
    ''' cannot convert throws InvalidCastException here.
    ''' </summary>
    Private Function OnBeginTaxiCallMsgAdd(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim callPhone As String = CType(inValues(0),String)
        Dim callType As Integer = CType(inValues(1),Integer)
        Dim callDateStr As String = CType(inValues(2),String)
        Dim callContent As String = CType(inValues(3),String)
        Dim callLat As Double = CType(inValues(4),Double)
        Dim callLng As Double = CType(inValues(5),Double)
        Dim depAddr As String = CType(inValues(6),String)
        Dim depLat As Double = CType(inValues(7),Double)
        Dim depLng As Double = CType(inValues(8),Double)
        Dim xiaoFei As Double = CType(inValues(9),Double)
        Dim callSrc As Integer = CType(inValues(10),Integer)
        Dim destAddr As String = CType(inValues(11),String)
        ' Index 12 is destLng and index 13 is destLat, mirroring the parameter order. For example,
        ' an array ending {..., 10.5, 20.25} sends destLng 10.5 and destLat 20.25.
        Dim destLng As Double = CType(inValues(12),Double)
        Dim destLat As Double = CType(inValues(13),Double)
        Return Me.BeginTaxiCallMsgAdd(callPhone, callType, callDateStr, callContent, callLat, callLng, depAddr, depLat, depLng, xiaoFei, callSrc, destAddr, destLng, destLat, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Runs after the call completes. It ends the operation and returns the result string as a
    ''' one-element array, which ClientBase passes on as Results in the completion arguments.
    ''' </summary>
    Private Function OnEndTaxiCallMsgAdd(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTaxiCallMsgAdd(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Receives the completion arguments built by InvokeAsync as an untyped state and re-raises
    ''' them as the typed TaxiCallMsgAddCompleted event, passing on results, error, cancellation
    ''' flag and user state.
    ''' </summary>
    Private Sub OnTaxiCallMsgAddCompleted(ByVal state As Object)
        ' In VB an event named X has a backing field named XEvent. Testing it for Nothing skips
        ' the cast and the event-args allocation when no handler is attached.
        If (Not (Me.TaxiCallMsgAddCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' A failure in EndTaxiCallMsgAdd is not thrown to the caller of TaxiCallMsgAddAsync.
            ' InvokeAsync captures it and it arrives here in e.Error, so handlers should check
            ' Error before reading results.
            RaiseEvent TaxiCallMsgAddCompleted(Me, New TaxiCallMsgAddCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the event-based call with no user state, so e.UserState is Nothing in the Completed
    ''' handler.
    ''' </summary>
    Public Overloads Sub TaxiCallMsgAddAsync(ByVal callPhone As String, ByVal callType As Integer, ByVal callDateStr As String, ByVal callContent As String, ByVal callLat As Double, ByVal callLng As Double, ByVal depAddr As String, ByVal depLat As Double, ByVal depLng As Double, ByVal xiaoFei As Double, ByVal callSrc As Integer, ByVal destAddr As String, ByVal destLng As Double, ByVal destLat As Double)
        Me.TaxiCallMsgAddAsync(callPhone, callType, callDateStr, callContent, callLat, callLng, depAddr, depLat, depLng, xiaoFei, callSrc, destAddr, destLng, destLat, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the event-based call and returns at once. userState comes back unchanged in the
    ''' Completed event args, which lets a caller tell several outstanding calls apart.
    ''' </summary>
    Public Overloads Sub TaxiCallMsgAddAsync(ByVal callPhone As String, ByVal callType As Integer, ByVal callDateStr As String, ByVal callContent As String, ByVal callLat As Double, ByVal callLng As Double, ByVal depAddr As String, ByVal depLat As Double, ByVal depLng As Double, ByVal xiaoFei As Double, ByVal callSrc As Integer, ByVal destAddr As String, ByVal destLng As Double, ByVal destLat As Double, ByVal userState As Object)
        ' Each delegate is created only while its field is still Nothing. The first call on this
        ' client builds them and later calls reuse the same instances.
        If (Me.onBeginTaxiCallMsgAddDelegate Is Nothing) Then
            Me.onBeginTaxiCallMsgAddDelegate = AddressOf Me.OnBeginTaxiCallMsgAdd
        End If
        If (Me.onEndTaxiCallMsgAddDelegate Is Nothing) Then
            Me.onEndTaxiCallMsgAddDelegate = AddressOf Me.OnEndTaxiCallMsgAdd
        End If
        If (Me.onTaxiCallMsgAddCompletedDelegate Is Nothing) Then
            Me.onTaxiCallMsgAddCompletedDelegate = AddressOf Me.OnTaxiCallMsgAddCompleted
        End If
        ' This object array is the only way arguments reach OnBeginTaxiCallMsgAdd. Its 14 elements
        ' must stay in this order, and adding a parameter means changing both this array and the
        ' indexes read there. Value-type arguments are boxed into the array.
        MyBase.InvokeAsync(Me.onBeginTaxiCallMsgAddDelegate, New Object() {callPhone, callType, callDateStr, callContent, callLat, callLng, depAddr, depLat, depLng, xiaoFei, callSrc, destAddr, destLng, destLat}, Me.onEndTaxiCallMsgAddDelegate, Me.onTaxiCallMsgAddCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Implements the synchronous contract operation by sending the request message over the
    ''' channel and waiting for the response. It shares the name TaxiQueryNearby with the two-Double
    ''' overload below, and the parameter types keep the two apart.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function TaxiQueryNearby(ByVal request As VoiceBoxService.MainService.TaxiQueryNearbyRequest) As VoiceBoxService.MainService.TaxiQueryNearbyResponse Implements VoiceBoxService.MainService.MainServiceSoap.TaxiQueryNearby
        Return MyBase.Channel.TaxiQueryNearby(request)
    End Function
    
    ''' <summary>
    ''' Synchronous form that wraps a longitude and latitude in a request body, calls through the
    ''' contract cast, and returns only the result string. Longitude comes first:
    ''' TaxiQueryNearby(10.5, 20.25) sends lng 10.5 and lat 20.25.
    ''' </summary>
    Public Function TaxiQueryNearby(ByVal lng As Double, ByVal lat As Double) As String
        Dim inValue As VoiceBoxService.MainService.TaxiQueryNearbyRequest = New VoiceBoxService.MainService.TaxiQueryNearbyRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiQueryNearbyRequestBody()
        inValue.Body.lng = lng
        inValue.Body.lat = lat
        ' Blocks the calling thread until the service replies or the binding's timeout raises an
        ' exception.
        Dim retVal As VoiceBoxService.MainService.TaxiQueryNearbyResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TaxiQueryNearby(inValue)
        Return retVal.Body.TaxiQueryNearbyResult
    End Function
    
    ''' <summary>
    ''' Starts the nearby query on the channel with a prepared request message. Pair it with
    ''' EndTaxiQueryNearby.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginTaxiQueryNearby(ByVal request As VoiceBoxService.MainService.TaxiQueryNearbyRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTaxiQueryNearby
        Return MyBase.Channel.BeginTaxiQueryNearby(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Scalar Begin overload used by OnBeginTaxiQueryNearby. It builds a new request for each call
    ''' and dispatches through the contract cast to the message-based Begin above.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginTaxiQueryNearby(ByVal lng As Double, ByVal lat As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TaxiQueryNearbyRequest = New VoiceBoxService.MainService.TaxiQueryNearbyRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiQueryNearbyRequestBody()
        inValue.Body.lng = lng
        inValue.Body.lat = lat
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTaxiQueryNearby(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Ends the channel operation and returns the full response. The IAsyncResult must come from a
    ''' BeginTaxiQueryNearby on this client.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndTaxiQueryNearby(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiQueryNearbyResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTaxiQueryNearby
        Return MyBase.Channel.EndTaxiQueryNearby(result)
    End Function
    
    ''' <summary>
    ''' Unwraps the result string from the response body, so both the event-based path and direct
    ''' Begin/End callers get a plain String.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndTaxiQueryNearby(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TaxiQueryNearbyResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTaxiQueryNearby(result)
        Return retVal.Body.TaxiQueryNearbyResult
    End Function
    
    ''' <summary>
    ''' Reads longitude from index 0 and latitude from index 1, matching the {lng, lat} array built
    ''' in TaxiQueryNearbyAsync.
    ''' </summary>
    Private Function OnBeginTaxiQueryNearby(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim lng As Double = CType(inValues(0),Double)
        Dim lat As Double = CType(inValues(1),Double)
        Return Me.BeginTaxiQueryNearby(lng, lat, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Boxes the string result into a one-element array for the completion arguments.
    ''' </summary>
    Private Function OnEndTaxiQueryNearby(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTaxiQueryNearby(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises TaxiQueryNearbyCompleted only when a handler is attached to the event's backing
    ''' field. Results, error, cancellation and user state are passed into the typed args.
    ''' </summary>
    Private Sub OnTaxiQueryNearbyCompleted(ByVal state As Object)
        If (Not (Me.TaxiQueryNearbyCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TaxiQueryNearbyCompleted(Me, New TaxiQueryNearbyCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without user state, so the Completed handler sees Nothing in e.UserState.
    ''' </summary>
    Public Overloads Sub TaxiQueryNearbyAsync(ByVal lng As Double, ByVal lat As Double)
        Me.TaxiQueryNearbyAsync(lng, lat, Nothing)
    End Sub
    
    ''' <summary>
    ''' Builds or reuses the three delegates, then gives InvokeAsync the two coordinates in lng, lat
    ''' order. The call returns at once, and the outcome arrives only through
    ''' TaxiQueryNearbyCompleted.
    ''' </summary>
    Public Overloads Sub TaxiQueryNearbyAsync(ByVal lng As Double, ByVal lat As Double, ByVal userState As Object)
        If (Me.onBeginTaxiQueryNearbyDelegate Is Nothing) Then
            Me.onBeginTaxiQueryNearbyDelegate = AddressOf Me.OnBeginTaxiQueryNearby
        End If
        If (Me.onEndTaxiQueryNearbyDelegate Is Nothing) Then
            Me.onEndTaxiQueryNearbyDelegate = AddressOf Me.OnEndTaxiQueryNearby
        End If
        If (Me.onTaxiQueryNearbyCompletedDelegate Is Nothing) Then
            Me.onTaxiQueryNearbyCompletedDelegate = AddressOf Me.OnTaxiQueryNearbyCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginTaxiQueryNearbyDelegate, New Object() {lng, lat}, Me.onEndTaxiQueryNearbyDelegate, Me.onTaxiQueryNearbyCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level implementation of the query by phone. Its prefixed name leaves
    ''' TaxiCallRecordQueryByPhone free for the String overload, and both are reached through the
    ''' contract type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_TaxiCallRecordQueryByPhone(ByVal request As VoiceBoxService.MainService.TaxiCallRecordQueryByPhoneRequest) As VoiceBoxService.MainService.TaxiCallRecordQueryByPhoneResponse Implements VoiceBoxService.MainService.MainServiceSoap.TaxiCallRecordQueryByPhone
        Return MyBase.Channel.TaxiCallRecordQueryByPhone(request)
    End Function
    
    ''' <summary>
    ''' Synchronous lookup that wraps the phone string in a request body, blocks on the channel
    ''' call, and returns the result string. The phone value is passed as given, with no trimming or
    ''' checks here.
    ''' </summary>
    Public Function TaxiCallRecordQueryByPhone(ByVal phone As String) As String
        Dim inValue As VoiceBoxService.MainService.TaxiCallRecordQueryByPhoneRequest = New VoiceBoxService.MainService.TaxiCallRecordQueryByPhoneRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiCallRecordQueryByPhoneRequestBody()
        inValue.Body.phone = phone
        Dim retVal As VoiceBoxService.MainService.TaxiCallRecordQueryByPhoneResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TaxiCallRecordQueryByPhone(inValue)
        Return retVal.Body.TaxiCallRecordQueryByPhoneResult
    End Function
    
    ''' <summary>
    ''' Forwards the prepared request to the channel's Begin operation unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_BeginTaxiCallRecordQueryByPhone(ByVal request As VoiceBoxService.MainService.TaxiCallRecordQueryByPhoneRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTaxiCallRecordQueryByPhone
        Return MyBase.Channel.BeginTaxiCallRecordQueryByPhone(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Scalar Begin overload that wraps the phone in a new request and dispatches through the
    ''' contract cast. OnBeginTaxiCallRecordQueryByPhone calls it for the event-based path.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginTaxiCallRecordQueryByPhone(ByVal phone As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TaxiCallRecordQueryByPhoneRequest = New VoiceBoxService.MainService.TaxiCallRecordQueryByPhoneRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiCallRecordQueryByPhoneRequestBody()
        inValue.Body.phone = phone
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTaxiCallRecordQueryByPhone(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Ends the channel call and returns the complete response message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndTaxiCallRecordQueryByPhone(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiCallRecordQueryByPhoneResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTaxiCallRecordQueryByPhone
        Return MyBase.Channel.EndTaxiCallRecordQueryByPhone(result)
    End Function
    
    ''' <summary>
    ''' Extracts the result string from the response body. Exceptions raised by the channel's End
    ''' propagate to the caller.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndTaxiCallRecordQueryByPhone(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TaxiCallRecordQueryByPhoneResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTaxiCallRecordQueryByPhone(result)
        Return retVal.Body.TaxiCallRecordQueryByPhoneResult
    End Function
    
    ''' <summary>
    ''' Takes the phone from index 0 of the one-element array built by
    ''' TaxiCallRecordQueryByPhoneAsync.
    ''' </summary>
    Private Function OnBeginTaxiCallRecordQueryByPhone(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim phone As String = CType(inValues(0),String)
        Return Me.BeginTaxiCallRecordQueryByPhone(phone, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the result string as the single element that becomes Results in the completion
    ''' arguments.
    ''' </summary>
    Private Function OnEndTaxiCallRecordQueryByPhone(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTaxiCallRecordQueryByPhone(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Converts the untyped state into InvokeAsyncCompletedEventArgs and raises the typed Completed
    ''' event, but only when a handler is attached.
    ''' </summary>
    Private Sub OnTaxiCallRecordQueryByPhoneCompleted(ByVal state As Object)
        If (Not (Me.TaxiCallRecordQueryByPhoneCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TaxiCallRecordQueryByPhoneCompleted(Me, New TaxiCallRecordQueryByPhoneCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' No-user-state overload that forwards Nothing as the state.
    ''' </summary>
    Public Overloads Sub TaxiCallRecordQueryByPhoneAsync(ByVal phone As String)
        Me.TaxiCallRecordQueryByPhoneAsync(phone, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the begin, end and completed delegates on first use, then starts the call with a
    ''' one-element array holding the phone.
    ''' </summary>
    Public Overloads Sub TaxiCallRecordQueryByPhoneAsync(ByVal phone As String, ByVal userState As Object)
        If (Me.onBeginTaxiCallRecordQueryByPhoneDelegate Is Nothing) Then
            Me.onBeginTaxiCallRecordQueryByPhoneDelegate = AddressOf Me.OnBeginTaxiCallRecordQueryByPhone
        End If
        If (Me.onEndTaxiCallRecordQueryByPhoneDelegate Is Nothing) Then
            Me.onEndTaxiCallRecordQueryByPhoneDelegate = AddressOf Me.OnEndTaxiCallRecordQueryByPhone
        End If
        If (Me.onTaxiCallRecordQueryByPhoneCompletedDelegate Is Nothing) Then
            Me.onTaxiCallRecordQueryByPhoneCompletedDelegate = AddressOf Me.OnTaxiCallRecordQueryByPhoneCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginTaxiCallRecordQueryByPhoneDelegate, New Object() {phone}, Me.onEndTaxiCallRecordQueryByPhoneDelegate, Me.onTaxiCallRecordQueryByPhoneCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level implementation of the query keyed by vno. It forwards the request to the
    ''' channel and returns its response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_TaxiDriverAckRecordQueryByVno(ByVal request As VoiceBoxService.MainService.TaxiDriverAckRecordQueryByVnoRequest) As VoiceBoxService.MainService.TaxiDriverAckRecordQueryByVnoResponse Implements VoiceBoxService.MainService.MainServiceSoap.TaxiDriverAckRecordQueryByVno
        Return MyBase.Channel.TaxiDriverAckRecordQueryByVno(request)
    End Function
    
    ''' <summary>
    ''' Synchronous query that wraps vno in a request body, waits for the channel call, and returns
    ''' the result string from the response body.
    ''' </summary>
    Public Function TaxiDriverAckRecordQueryByVno(ByVal vno As String) As String
        Dim inValue As VoiceBoxService.MainService.TaxiDriverAckRecordQueryByVnoRequest = New VoiceBoxService.MainService.TaxiDriverAckRecordQueryByVnoRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiDriverAckRecordQueryByVnoRequestBody()
        inValue.Body.vno = vno
        Dim retVal As VoiceBoxService.MainService.TaxiDriverAckRecordQueryByVnoResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TaxiDriverAckRecordQueryByVno(inValue)
        Return retVal.Body.TaxiDriverAckRecordQueryByVnoResult
    End Function
    
    ''' <summary>
    ''' Starts the channel's asynchronous operation with a ready request message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_BeginTaxiDriverAckRecordQueryByVno(ByVal request As VoiceBoxService.MainService.TaxiDriverAckRecordQueryByVnoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTaxiDriverAckRecordQueryByVno
        Return MyBase.Channel.BeginTaxiDriverAckRecordQueryByVno(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds a new request around vno and starts it through the contract cast.
    ''' OnBeginTaxiDriverAckRecordQueryByVno calls this for the event-based path.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginTaxiDriverAckRecordQueryByVno(ByVal vno As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TaxiDriverAckRecordQueryByVnoRequest = New VoiceBoxService.MainService.TaxiDriverAckRecordQueryByVnoRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiDriverAckRecordQueryByVnoRequestBody()
        inValue.Body.vno = vno
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTaxiDriverAckRecordQueryByVno(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the channel operation and returns the full response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndTaxiDriverAckRecordQueryByVno(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiDriverAckRecordQueryByVnoResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTaxiDriverAckRecordQueryByVno
        Return MyBase.Channel.EndTaxiDriverAckRecordQueryByVno(result)
    End Function
    
    ''' <summary>
    ''' Returns only the result string. Direct Begin/End callers use it, and so does
    ''' OnEndTaxiDriverAckRecordQueryByVno.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndTaxiDriverAckRecordQueryByVno(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TaxiDriverAckRecordQueryByVnoResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTaxiDriverAckRecordQueryByVno(result)
        Return retVal.Body.TaxiDriverAckRecordQueryByVnoResult
    End Function
    
    ''' <summary>
    ''' Unpacks vno from index 0 of the InvokeAsync argument array.
    ''' </summary>
    Private Function OnBeginTaxiDriverAckRecordQueryByVno(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim vno As String = CType(inValues(0),String)
        Return Me.BeginTaxiDriverAckRecordQueryByVno(vno, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packages the result string as a one-element array for the completion arguments.
    ''' </summary>
    Private Function OnEndTaxiDriverAckRecordQueryByVno(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTaxiDriverAckRecordQueryByVno(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises TaxiDriverAckRecordQueryByVnoCompleted with the results, error, cancellation flag and
    ''' user state, but only if a handler is attached.
    ''' </summary>
    Private Sub OnTaxiDriverAckRecordQueryByVnoCompleted(ByVal state As Object)
        If (Not (Me.TaxiDriverAckRecordQueryByVnoCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TaxiDriverAckRecordQueryByVnoCompleted(Me, New TaxiDriverAckRecordQueryByVnoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards to the full overload with Nothing as user state.
    ''' </summary>
    Public Overloads Sub TaxiDriverAckRecordQueryByVnoAsync(ByVal vno As String)
        Me.TaxiDriverAckRecordQueryByVnoAsync(vno, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the delegates the same way as the other Async methods, then starts the call with vno
    ''' as the only array element.
    ''' </summary>
    Public Overloads Sub TaxiDriverAckRecordQueryByVnoAsync(ByVal vno As String, ByVal userState As Object)
        If (Me.onBeginTaxiDriverAckRecordQueryByVnoDelegate Is Nothing) Then
            Me.onBeginTaxiDriverAckRecordQueryByVnoDelegate = AddressOf Me.OnBeginTaxiDriverAckRecordQueryByVno
        End If
        If (Me.onEndTaxiDriverAckRecordQueryByVnoDelegate Is Nothing) Then
            Me.onEndTaxiDriverAckRecordQueryByVnoDelegate = AddressOf Me.OnEndTaxiDriverAckRecordQueryByVno
        End If
        If (Me.onTaxiDriverAckRecordQueryByVnoCompletedDelegate Is Nothing) Then
            Me.onTaxiDriverAckRecordQueryByVnoCompletedDelegate = AddressOf Me.OnTaxiDriverAckRecordQueryByVnoCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginTaxiDriverAckRecordQueryByVnoDelegate, New Object() {vno}, Me.onEndTaxiDriverAckRecordQueryByVnoDelegate, Me.onTaxiDriverAckRecordQueryByVnoCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Synchronous message-level implementation for adding a TTS record. It shares its name with
    ''' the six-argument overload, and the parameter types tell them apart.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function TaxiCallTTSRecordAdd(ByVal request As VoiceBoxService.MainService.TaxiCallTTSRecordAddRequest) As VoiceBoxService.MainService.TaxiCallTTSRecordAddResponse Implements VoiceBoxService.MainService.MainServiceSoap.TaxiCallTTSRecordAdd
        Return MyBase.Channel.TaxiCallTTSRecordAdd(request)
    End Function
    
    ''' <summary>
    ''' Packs six arguments into a request body and returns the result string. boxCallIndex is a
    ''' Short, so under Option Strict an Integer must first be converted with CShort, and
    ''' CShort(40000) throws OverflowException before any request is built.
    ''' </summary>
    Public Function TaxiCallTTSRecordAdd(ByVal callPhone As String, ByVal callDateMs As Long, ByVal companyId As String, ByVal ttsTxt As String, ByVal recordFile As String, ByVal boxCallIndex As Short) As String
        Dim inValue As VoiceBoxService.MainService.TaxiCallTTSRecordAddRequest = New VoiceBoxService.MainService.TaxiCallTTSRecordAddRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiCallTTSRecordAddRequestBody()
        inValue.Body.callPhone = callPhone
        inValue.Body.callDateMs = callDateMs
        inValue.Body.companyId = companyId
        inValue.Body.ttsTxt = ttsTxt
        inValue.Body.recordFile = recordFile
        inValue.Body.boxCallIndex = boxCallIndex
        Dim retVal As VoiceBoxService.MainService.TaxiCallTTSRecordAddResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TaxiCallTTSRecordAdd(inValue)
        Return retVal.Body.TaxiCallTTSRecordAddResult
    End Function
    
    ''' <summary>
    ''' Starts the channel's asynchronous TTS record add with a prepared request.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginTaxiCallTTSRecordAdd(ByVal request As VoiceBoxService.MainService.TaxiCallTTSRecordAddRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTaxiCallTTSRecordAdd
        Return MyBase.Channel.BeginTaxiCallTTSRecordAdd(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Eight-argument Begin overload. It puts the six values into a new request body in the same
    ''' order as the synchronous form, then starts the call through the contract cast.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginTaxiCallTTSRecordAdd(ByVal callPhone As String, ByVal callDateMs As Long, ByVal companyId As String, ByVal ttsTxt As String, ByVal recordFile As String, ByVal boxCallIndex As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TaxiCallTTSRecordAddRequest = New VoiceBoxService.MainService.TaxiCallTTSRecordAddRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiCallTTSRecordAddRequestBody()
        inValue.Body.callPhone = callPhone
        inValue.Body.callDateMs = callDateMs
        inValue.Body.companyId = companyId
        inValue.Body.ttsTxt = ttsTxt
        inValue.Body.recordFile = recordFile
        inValue.Body.boxCallIndex = boxCallIndex
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTaxiCallTTSRecordAdd(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the channel call and returns the whole response message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndTaxiCallTTSRecordAdd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiCallTTSRecordAddResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTaxiCallTTSRecordAdd
        Return MyBase.Channel.EndTaxiCallTTSRecordAdd(result)
    End Function
    
    ''' <summary>
    ''' Returns only the result string from the response body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndTaxiCallTTSRecordAdd(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TaxiCallTTSRecordAddResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTaxiCallTTSRecordAdd(result)
        Return retVal.Body.TaxiCallTTSRecordAddResult
    End Function
    
    ''' <summary>
    ''' Unpacks six arguments by position, 0 to 5, in the order callPhone, callDateMs, companyId,
    ''' ttsTxt, recordFile, boxCallIndex. Any array passed to InvokeAsync for this operation must
    ''' use that order. The Long and Short conversions throw if an element cannot convert, such as a
    ''' string that is not a number.
    ''' </summary>
    Private Function OnBeginTaxiCallTTSRecordAdd(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim callPhone As String = CType(inValues(0),String)
        Dim callDateMs As Long = CType(inValues(1),Long)
        Dim companyId As String = CType(inValues(2),String)
        Dim ttsTxt As String = CType(inValues(3),String)
        Dim recordFile As String = CType(inValues(4),String)
        Dim boxCallIndex As Short = CType(inValues(5),Short)
        Return Me.BeginTaxiCallTTSRecordAdd(callPhone, callDateMs, companyId, ttsTxt, recordFile, boxCallIndex, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the result string in a one-element array, the shape InvokeAsync expects from an end
    ''' delegate.
    ''' </summary>
    Private Function OnEndTaxiCallTTSRecordAdd(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTaxiCallTTSRecordAdd(result)
        Return New Object() {retVal}
    End Function
    
End Class

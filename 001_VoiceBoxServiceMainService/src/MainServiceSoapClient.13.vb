' Wraps the remote SOAP contract so callers can pass plain arguments instead of request messages.
' Each operation comes as a blocking call, a Begin/End pair and an event-based Async call. A
' blocking or Begin call packs its arguments into a new request's Body and calls the
' interface-bound member through a cast of Me; that member forwards to the ClientBase channel, and
' the blocking or End call returns the single result field of the response Body. An Async call
' stores three handler delegates in per-operation fields on first use and hands them to
' InvokeAsync along with the arguments boxed in an Object array. The begin handler reads that
' array back by position, the end handler wraps the reply in a one-element array, and the
' completion handler raises the operation's Completed event, so each array's order must match the
' indices its begin handler reads.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Completion step of the TaxiCallTTSRecordAdd Async call, run after the end handler; state
    ''' carries the result array, any error, the cancelled flag and the caller's userState.
    ''' </summary>
    Private Sub OnTaxiCallTTSRecordAddCompleted(ByVal state As Object)
        ' Tests the event's hidden delegate field, which is Nothing while no handler is attached,
        ' so a call with no subscriber finishes without building event args.
        If (Not (Me.TaxiCallTTSRecordAddCompletedEvent) Is Nothing) Then
            ' InvokeAsync passes its own completed-args type as state, so this cast holds for
            ' calls started through TaxiCallTTSRecordAddAsync; any other object would raise
            ' InvalidCastException.
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' If the end handler threw, Error holds that exception and Results is Nothing, so
            ' handlers need to check Error before reading the result.
            RaiseEvent TaxiCallTTSRecordAddCompleted(Me, New TaxiCallTTSRecordAddCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub TaxiCallTTSRecordAddAsync(ByVal callPhone As String, ByVal callDateMs As Long, ByVal companyId As String, ByVal ttsTxt As String, ByVal recordFile As String, ByVal boxCallIndex As Short)
        ' CType(Nothing, Object) selects the overload that takes userState, so the Completed event
        ' reports a UserState of Nothing.
        Me.TaxiCallTTSRecordAddAsync(callPhone, callDateMs, companyId, ttsTxt, recordFile, boxCallIndex, CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub TaxiCallTTSRecordAddAsync(ByVal callPhone As String, ByVal callDateMs As Long, ByVal companyId As String, ByVal ttsTxt As String, ByVal recordFile As String, ByVal boxCallIndex As Short, ByVal userState As Object)
        ' The handler delegates are created on the first Async call and kept in fields, so later
        ' calls reuse the same instances instead of binding new ones.
        If (Me.onBeginTaxiCallTTSRecordAddDelegate Is Nothing) Then
            Me.onBeginTaxiCallTTSRecordAddDelegate = AddressOf Me.OnBeginTaxiCallTTSRecordAdd
        End If
        If (Me.onEndTaxiCallTTSRecordAddDelegate Is Nothing) Then
            Me.onEndTaxiCallTTSRecordAddDelegate = AddressOf Me.OnEndTaxiCallTTSRecordAdd
        End If
        If (Me.onTaxiCallTTSRecordAddCompletedDelegate Is Nothing) Then
            Me.onTaxiCallTTSRecordAddCompletedDelegate = AddressOf Me.OnTaxiCallTTSRecordAddCompleted
        End If
        ' Long callDateMs and Short boxCallIndex are boxed into the array, and the begin handler
        ' must read the six values back in this same order, index 0 to 5.
        Me.InvokeAsync(Me.onBeginTaxiCallTTSRecordAddDelegate, New Object() {callPhone, callDateMs, companyId, ttsTxt, recordFile, boxCallIndex}, Me.onEndTaxiCallTTSRecordAddDelegate, Me.onTaxiCallTTSRecordAddCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface-bound lookup: forwards the request message unchanged to the channel, and the
    ''' phone-based overloads below reach it by casting Me to the contract.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_TaxiCallUserinfoQueryByPhone(ByVal request As VoiceBoxService.MainService.TaxiCallUserinfoQueryByPhoneRequest) As VoiceBoxService.MainService.TaxiCallUserinfoQueryByPhoneResponse Implements VoiceBoxService.MainService.MainServiceSoap.TaxiCallUserinfoQueryByPhone
        Return MyBase.Channel.TaxiCallUserinfoQueryByPhone(request)
    End Function
    
    '''<remarks/>
    Public Function TaxiCallUserinfoQueryByPhone(ByVal phone As String) As String
        ' A fresh request and Body are built for each call, so concurrent lookups on this client
        ' do not share a message object.
        Dim inValue As VoiceBoxService.MainService.TaxiCallUserinfoQueryByPhoneRequest = New VoiceBoxService.MainService.TaxiCallUserinfoQueryByPhoneRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiCallUserinfoQueryByPhoneRequestBody()
        inValue.Body.phone = phone
        ' Casting Me to the contract routes the call through the interface-bound member above,
        ' which blocks on the channel until the reply arrives or the channel throws.
        Dim retVal As VoiceBoxService.MainService.TaxiCallUserinfoQueryByPhoneResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TaxiCallUserinfoQueryByPhone(inValue)
        ' Only the result field of the response body is returned; a reply whose Body is Nothing
        ' would raise NullReferenceException here.
        Return retVal.Body.TaxiCallUserinfoQueryByPhoneResult
    End Function
    
    ''' <summary>
    ''' Starts the lookup on the channel without blocking; callback and asyncState pass through
    ''' unchanged and come back on the IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_BeginTaxiCallUserinfoQueryByPhone(ByVal request As VoiceBoxService.MainService.TaxiCallUserinfoQueryByPhoneRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTaxiCallUserinfoQueryByPhone
        Return MyBase.Channel.BeginTaxiCallUserinfoQueryByPhone(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Public Begin form: it builds the same request as the blocking lookup, and its IAsyncResult
    ''' must be finished with EndTaxiCallUserinfoQueryByPhone on this client.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginTaxiCallUserinfoQueryByPhone(ByVal phone As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TaxiCallUserinfoQueryByPhoneRequest = New VoiceBoxService.MainService.TaxiCallUserinfoQueryByPhoneRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiCallUserinfoQueryByPhoneRequestBody()
        inValue.Body.phone = phone
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTaxiCallUserinfoQueryByPhone(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndTaxiCallUserinfoQueryByPhone(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiCallUserinfoQueryByPhoneResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTaxiCallUserinfoQueryByPhone
        Return MyBase.Channel.EndTaxiCallUserinfoQueryByPhone(result)
    End Function
    
    ''' <summary>
    ''' Finishes a lookup started by BeginTaxiCallUserinfoQueryByPhone, waiting if the reply has not
    ''' arrived; a failure of the call surfaces here as an exception.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndTaxiCallUserinfoQueryByPhone(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TaxiCallUserinfoQueryByPhoneResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTaxiCallUserinfoQueryByPhone(result)
        Return retVal.Body.TaxiCallUserinfoQueryByPhoneResult
    End Function
    
    ''' <summary>
    ''' Begin handler for InvokeAsync: inValues is the one-element array built in
    ''' TaxiCallUserinfoQueryByPhoneAsync, so index 0 holds phone.
    ''' </summary>
    Private Function OnBeginTaxiCallUserinfoQueryByPhone(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim phone As String = CType(inValues(0),String)
        Return Me.BeginTaxiCallUserinfoQueryByPhone(phone, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End handler: wraps the single String reply so that it reaches the completed event args as
    ''' Results(0).
    ''' </summary>
    Private Function OnEndTaxiCallUserinfoQueryByPhone(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTaxiCallUserinfoQueryByPhone(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises TaxiCallUserinfoQueryByPhoneCompleted only when a handler is attached, passing on the
    ''' results, error, cancelled flag and userState unchanged.
    ''' </summary>
    Private Sub OnTaxiCallUserinfoQueryByPhoneCompleted(ByVal state As Object)
        If (Not (Me.TaxiCallUserinfoQueryByPhoneCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TaxiCallUserinfoQueryByPhoneCompleted(Me, New TaxiCallUserinfoQueryByPhoneCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub TaxiCallUserinfoQueryByPhoneAsync(ByVal phone As String)
        ' Overload without userState; the Completed event will report UserState as Nothing.
        Me.TaxiCallUserinfoQueryByPhoneAsync(phone, CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub TaxiCallUserinfoQueryByPhoneAsync(ByVal phone As String, ByVal userState As Object)
        ' Same lazy caching of the three handlers as TaxiCallTTSRecordAddAsync; each field is set
        ' once per client and then reused.
        If (Me.onBeginTaxiCallUserinfoQueryByPhoneDelegate Is Nothing) Then
            Me.onBeginTaxiCallUserinfoQueryByPhoneDelegate = AddressOf Me.OnBeginTaxiCallUserinfoQueryByPhone
        End If
        If (Me.onEndTaxiCallUserinfoQueryByPhoneDelegate Is Nothing) Then
            Me.onEndTaxiCallUserinfoQueryByPhoneDelegate = AddressOf Me.OnEndTaxiCallUserinfoQueryByPhone
        End If
        If (Me.onTaxiCallUserinfoQueryByPhoneCompletedDelegate Is Nothing) Then
            Me.onTaxiCallUserinfoQueryByPhoneCompletedDelegate = AddressOf Me.OnTaxiCallUserinfoQueryByPhoneCompleted
        End If
        ' InvokeAsync runs the begin handler, then the end handler when the reply arrives,
        ' recording any exception it throws as Error, then posts the completed handler to the
        ' caller's synchronization context where one exists.
        Me.InvokeAsync(Me.onBeginTaxiCallUserinfoQueryByPhoneDelegate, New Object() {phone}, Me.onEndTaxiCallUserinfoQueryByPhoneDelegate, Me.onTaxiCallUserinfoQueryByPhoneCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface-bound register: it shares its name with the public overload below but takes the
    ''' whole request message, so the two differ by parameter list alone.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function TaxiCallUserinfoRegister(ByVal request As VoiceBoxService.MainService.TaxiCallUserinfoRegisterRequest) As VoiceBoxService.MainService.TaxiCallUserinfoRegisterResponse Implements VoiceBoxService.MainService.MainServiceSoap.TaxiCallUserinfoRegister
        Return MyBase.Channel.TaxiCallUserinfoRegister(request)
    End Function
    
    '''<remarks/>
    Public Function TaxiCallUserinfoRegister(ByVal phone As String, ByVal openid As String, ByVal regAddr As String, ByVal regLng As Double, ByVal regLat As Double, ByVal regSrc As Byte, ByVal userType As Integer, ByVal vno As String) As String
        ' Each argument is copied into its same-named Body field, then the blocking call waits for
        ' the service's String reply.
        Dim inValue As VoiceBoxService.MainService.TaxiCallUserinfoRegisterRequest = New VoiceBoxService.MainService.TaxiCallUserinfoRegisterRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiCallUserinfoRegisterRequestBody()
        inValue.Body.phone = phone
        inValue.Body.openid = openid
        inValue.Body.regAddr = regAddr
        ' regLng and regLat are both Double, so swapping the two arguments compiles and sends
        ' transposed coordinates.
        inValue.Body.regLng = regLng
        inValue.Body.regLat = regLat
        ' regSrc is a Byte, so only values 0 to 255 can be passed.
        inValue.Body.regSrc = regSrc
        inValue.Body.userType = userType
        inValue.Body.vno = vno
        Dim retVal As VoiceBoxService.MainService.TaxiCallUserinfoRegisterResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TaxiCallUserinfoRegister(inValue)
        Return retVal.Body.TaxiCallUserinfoRegisterResult
    End Function
    
    ''' <summary>
    ''' Interface-bound Begin for register, named like the public overload and told apart from it by
    ''' taking the request message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginTaxiCallUserinfoRegister(ByVal request As VoiceBoxService.MainService.TaxiCallUserinfoRegisterRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTaxiCallUserinfoRegister
        Return MyBase.Channel.BeginTaxiCallUserinfoRegister(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Public Begin form for register: it fills the request exactly like the blocking call, then
    ''' starts it on the channel through the contract cast.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginTaxiCallUserinfoRegister(ByVal phone As String, ByVal openid As String, ByVal regAddr As String, ByVal regLng As Double, ByVal regLat As Double, ByVal regSrc As Byte, ByVal userType As Integer, ByVal vno As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TaxiCallUserinfoRegisterRequest = New VoiceBoxService.MainService.TaxiCallUserinfoRegisterRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiCallUserinfoRegisterRequestBody()
        inValue.Body.phone = phone
        inValue.Body.openid = openid
        inValue.Body.regAddr = regAddr
        inValue.Body.regLng = regLng
        inValue.Body.regLat = regLat
        inValue.Body.regSrc = regSrc
        inValue.Body.userType = userType
        inValue.Body.vno = vno
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTaxiCallUserinfoRegister(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Finishes the channel call and returns the whole response message; the String-returning End
    ''' below unwraps it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndTaxiCallUserinfoRegister(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiCallUserinfoRegisterResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTaxiCallUserinfoRegister
        Return MyBase.Channel.EndTaxiCallUserinfoRegister(result)
    End Function
    
    ''' <summary>
    ''' Returns the register reply's String result; result must come from a
    ''' BeginTaxiCallUserinfoRegister call on this client.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndTaxiCallUserinfoRegister(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TaxiCallUserinfoRegisterResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTaxiCallUserinfoRegister(result)
        Return retVal.Body.TaxiCallUserinfoRegisterResult
    End Function
    
    ''' <summary>
    ''' Unpacks the eight-element array from TaxiCallUserinfoRegisterAsync by position; for example
    ''' index 3 is regLng and 4 is regLat, both Double, so a reordered array would swap coordinates
    ''' without any cast error.
    ''' </summary>
    Private Function OnBeginTaxiCallUserinfoRegister(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim phone As String = CType(inValues(0),String)
        Dim openid As String = CType(inValues(1),String)
        Dim regAddr As String = CType(inValues(2),String)
        Dim regLng As Double = CType(inValues(3),Double)
        Dim regLat As Double = CType(inValues(4),Double)
        ' CType from Object converts at run time: the boxed Byte from the Async call converts
        ' directly, while another numeric type outside 0 to 255 would raise OverflowException.
        Dim regSrc As Byte = CType(inValues(5),Byte)
        Dim userType As Integer = CType(inValues(6),Integer)
        Dim vno As String = CType(inValues(7),String)
        Return Me.BeginTaxiCallUserinfoRegister(phone, openid, regAddr, regLng, regLat, regSrc, userType, vno, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the String reply as Results(0) for TaxiCallUserinfoRegisterCompletedEventArgs.
    ''' </summary>
    Private Function OnEndTaxiCallUserinfoRegister(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTaxiCallUserinfoRegister(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises TaxiCallUserinfoRegisterCompleted when subscribed; a failed call still arrives here,
    ''' with Error set.
    ''' </summary>
    Private Sub OnTaxiCallUserinfoRegisterCompleted(ByVal state As Object)
        If (Not (Me.TaxiCallUserinfoRegisterCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TaxiCallUserinfoRegisterCompleted(Me, New TaxiCallUserinfoRegisterCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub TaxiCallUserinfoRegisterAsync(ByVal phone As String, ByVal openid As String, ByVal regAddr As String, ByVal regLng As Double, ByVal regLat As Double, ByVal regSrc As Byte, ByVal userType As Integer, ByVal vno As String)
        ' Forwards with a userState of Nothing.
        Me.TaxiCallUserinfoRegisterAsync(phone, openid, regAddr, regLng, regLat, regSrc, userType, vno, CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub TaxiCallUserinfoRegisterAsync(ByVal phone As String, ByVal openid As String, ByVal regAddr As String, ByVal regLng As Double, ByVal regLat As Double, ByVal regSrc As Byte, ByVal userType As Integer, ByVal vno As String, ByVal userState As Object)
        ' Handlers are bound once per client and reused by later register calls.
        If (Me.onBeginTaxiCallUserinfoRegisterDelegate Is Nothing) Then
            Me.onBeginTaxiCallUserinfoRegisterDelegate = AddressOf Me.OnBeginTaxiCallUserinfoRegister
        End If
        If (Me.onEndTaxiCallUserinfoRegisterDelegate Is Nothing) Then
            Me.onEndTaxiCallUserinfoRegisterDelegate = AddressOf Me.OnEndTaxiCallUserinfoRegister
        End If
        If (Me.onTaxiCallUserinfoRegisterCompletedDelegate Is Nothing) Then
            Me.onTaxiCallUserinfoRegisterCompletedDelegate = AddressOf Me.OnTaxiCallUserinfoRegisterCompleted
        End If
        ' Array order here fixes the indices read by OnBeginTaxiCallUserinfoRegister: phone 0,
        ' openid 1, regAddr 2, regLng 3, regLat 4, regSrc 5, userType 6, vno 7.
        Me.InvokeAsync(Me.onBeginTaxiCallUserinfoRegisterDelegate, New Object() {phone, openid, regAddr, regLng, regLat, regSrc, userType, vno}, Me.onEndTaxiCallUserinfoRegisterDelegate, Me.onTaxiCallUserinfoRegisterCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface-bound update that forwards the request message straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_TaxiCallUserinfoUpdate(ByVal request As VoiceBoxService.MainService.TaxiCallUserinfoUpdateRequest) As VoiceBoxService.MainService.TaxiCallUserinfoUpdateResponse Implements VoiceBoxService.MainService.MainServiceSoap.TaxiCallUserinfoUpdate
        Return MyBase.Channel.TaxiCallUserinfoUpdate(request)
    End Function
    
    '''<remarks/>
    Public Function TaxiCallUserinfoUpdate(ByVal jsonStr As String) As String
        ' The update takes a single jsonStr argument and passes it along as-is; its content is not
        ' checked on the client side.
        Dim inValue As VoiceBoxService.MainService.TaxiCallUserinfoUpdateRequest = New VoiceBoxService.MainService.TaxiCallUserinfoUpdateRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiCallUserinfoUpdateRequestBody()
        inValue.Body.jsonStr = jsonStr
        ' Blocks until the service replies, then the String result is read from the response body.
        Dim retVal As VoiceBoxService.MainService.TaxiCallUserinfoUpdateResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TaxiCallUserinfoUpdate(inValue)
        Return retVal.Body.TaxiCallUserinfoUpdateResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_BeginTaxiCallUserinfoUpdate(ByVal request As VoiceBoxService.MainService.TaxiCallUserinfoUpdateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTaxiCallUserinfoUpdate
        Return MyBase.Channel.BeginTaxiCallUserinfoUpdate(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Public Begin form of the update; pair it with EndTaxiCallUserinfoUpdate on this client to
    ''' get the String result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginTaxiCallUserinfoUpdate(ByVal jsonStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TaxiCallUserinfoUpdateRequest = New VoiceBoxService.MainService.TaxiCallUserinfoUpdateRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiCallUserinfoUpdateRequestBody()
        inValue.Body.jsonStr = jsonStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTaxiCallUserinfoUpdate(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndTaxiCallUserinfoUpdate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiCallUserinfoUpdateResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTaxiCallUserinfoUpdate
        Return MyBase.Channel.EndTaxiCallUserinfoUpdate(result)
    End Function
    
    ''' <summary>
    ''' Unwraps the String result from the response returned by the interface-bound End above.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndTaxiCallUserinfoUpdate(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TaxiCallUserinfoUpdateResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTaxiCallUserinfoUpdate(result)
        Return retVal.Body.TaxiCallUserinfoUpdateResult
    End Function
    
    ''' <summary>
    ''' Index 0 holds jsonStr, the only value TaxiCallUserinfoUpdateAsync puts in the array.
    ''' </summary>
    Private Function OnBeginTaxiCallUserinfoUpdate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim jsonStr As String = CType(inValues(0),String)
        Return Me.BeginTaxiCallUserinfoUpdate(jsonStr, callback, asyncState)
    End Function
    
    Private Function OnEndTaxiCallUserinfoUpdate(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTaxiCallUserinfoUpdate(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises TaxiCallUserinfoUpdateCompleted with Results(0) from OnEndTaxiCallUserinfoUpdate, or
    ''' with Error set if the end handler threw.
    ''' </summary>
    Private Sub OnTaxiCallUserinfoUpdateCompleted(ByVal state As Object)
        If (Not (Me.TaxiCallUserinfoUpdateCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TaxiCallUserinfoUpdateCompleted(Me, New TaxiCallUserinfoUpdateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub TaxiCallUserinfoUpdateAsync(ByVal jsonStr As String)
        ' Forwards with a userState of Nothing.
        Me.TaxiCallUserinfoUpdateAsync(jsonStr, CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub TaxiCallUserinfoUpdateAsync(ByVal jsonStr As String, ByVal userState As Object)
        If (Me.onBeginTaxiCallUserinfoUpdateDelegate Is Nothing) Then
            Me.onBeginTaxiCallUserinfoUpdateDelegate = AddressOf Me.OnBeginTaxiCallUserinfoUpdate
        End If
        If (Me.onEndTaxiCallUserinfoUpdateDelegate Is Nothing) Then
            Me.onEndTaxiCallUserinfoUpdateDelegate = AddressOf Me.OnEndTaxiCallUserinfoUpdate
        End If
        If (Me.onTaxiCallUserinfoUpdateCompletedDelegate Is Nothing) Then
            Me.onTaxiCallUserinfoUpdateCompletedDelegate = AddressOf Me.OnTaxiCallUserinfoUpdateCompleted
        End If
        ' One-element array; InvokeAsync hands it to OnBeginTaxiCallUserinfoUpdate, which reads
        ' index 0.
        Me.InvokeAsync(Me.onBeginTaxiCallUserinfoUpdateDelegate, New Object() {jsonStr}, Me.onEndTaxiCallUserinfoUpdateDelegate, Me.onTaxiCallUserinfoUpdateCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface-bound vehicle search, named like the public overload and told apart by taking the
    ''' request message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function SearchVehicleListByRoadRect(ByVal request As VoiceBoxService.MainService.SearchVehicleListByRoadRectRequest) As VoiceBoxService.MainService.SearchVehicleListByRoadRectResponse Implements VoiceBoxService.MainService.MainServiceSoap.SearchVehicleListByRoadRect
        Return MyBase.Channel.SearchVehicleListByRoadRect(request)
    End Function
    
    '''<remarks/>
    Public Function SearchVehicleListByRoadRect(ByVal centersn As Integer, ByVal lngLatStr As String, ByVal uStartTime As ULong, ByVal uEndTime As ULong, ByVal isTidLogin As Boolean) As Object
        ' Unlike the other operations here, the result is typed Object, so callers must cast it to
        ' whatever the response body holds.
        Dim inValue As VoiceBoxService.MainService.SearchVehicleListByRoadRectRequest = New VoiceBoxService.MainService.SearchVehicleListByRoadRectRequest()
        inValue.Body = New VoiceBoxService.MainService.SearchVehicleListByRoadRectRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.lngLatStr = lngLatStr
        ' uStartTime and uEndTime are ULong, so negative times cannot be passed; nothing here
        ' checks that start precedes end.
        inValue.Body.uStartTime = uStartTime
        inValue.Body.uEndTime = uEndTime
        inValue.Body.isTidLogin = isTidLogin
        Dim retVal As VoiceBoxService.MainService.SearchVehicleListByRoadRectResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).SearchVehicleListByRoadRect(inValue)
        Return retVal.Body.SearchVehicleListByRoadRectResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginSearchVehicleListByRoadRect(ByVal request As VoiceBoxService.MainService.SearchVehicleListByRoadRectRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginSearchVehicleListByRoadRect
        Return MyBase.Channel.BeginSearchVehicleListByRoadRect(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Public Begin form of the vehicle search, with callback and asyncState added after the five
    ''' search arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginSearchVehicleListByRoadRect(ByVal centersn As Integer, ByVal lngLatStr As String, ByVal uStartTime As ULong, ByVal uEndTime As ULong, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.SearchVehicleListByRoadRectRequest = New VoiceBoxService.MainService.SearchVehicleListByRoadRectRequest()
        inValue.Body = New VoiceBoxService.MainService.SearchVehicleListByRoadRectRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.lngLatStr = lngLatStr
        inValue.Body.uStartTime = uStartTime
        inValue.Body.uEndTime = uEndTime
        inValue.Body.isTidLogin = isTidLogin
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginSearchVehicleListByRoadRect(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndSearchVehicleListByRoadRect(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.SearchVehicleListByRoadRectResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndSearchVehicleListByRoadRect
        Return MyBase.Channel.EndSearchVehicleListByRoadRect(result)
    End Function
    
    ''' <summary>
    ''' Returns the reply as Object, the same untyped value as the blocking search.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndSearchVehicleListByRoadRect(ByVal result As System.IAsyncResult) As Object
        Dim retVal As VoiceBoxService.MainService.SearchVehicleListByRoadRectResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndSearchVehicleListByRoadRect(result)
        Return retVal.Body.SearchVehicleListByRoadRectResult
    End Function
    
    ''' <summary>
    ''' Unpacks the five-element array from SearchVehicleListByRoadRectAsync by position: 0
    ''' centersn, 1 lngLatStr, 2 uStartTime, 3 uEndTime, 4 isTidLogin.
    ''' </summary>
    Private Function OnBeginSearchVehicleListByRoadRect(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim lngLatStr As String = CType(inValues(1),String)
        ' Boxed ULong values convert directly; a negative value of another numeric type would
        ' raise OverflowException here.
        Dim uStartTime As ULong = CType(inValues(2),ULong)
        Dim uEndTime As ULong = CType(inValues(3),ULong)
        Dim isTidLogin As Boolean = CType(inValues(4),Boolean)
        Return Me.BeginSearchVehicleListByRoadRect(centersn, lngLatStr, uStartTime, uEndTime, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Even a Nothing reply is wrapped, so Results has length 1 whenever the end handler succeeds.
    ''' </summary>
    Private Function OnEndSearchVehicleListByRoadRect(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As Object = Me.EndSearchVehicleListByRoadRect(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises SearchVehicleListByRoadRectCompleted when subscribed; its Results(0) is the untyped
    ''' reply from the end handler.
    ''' </summary>
    Private Sub OnSearchVehicleListByRoadRectCompleted(ByVal state As Object)
        If (Not (Me.SearchVehicleListByRoadRectCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent SearchVehicleListByRoadRectCompleted(Me, New SearchVehicleListByRoadRectCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SearchVehicleListByRoadRectAsync(ByVal centersn As Integer, ByVal lngLatStr As String, ByVal uStartTime As ULong, ByVal uEndTime As ULong, ByVal isTidLogin As Boolean)
        ' Forwards with a userState of Nothing.
        Me.SearchVehicleListByRoadRectAsync(centersn, lngLatStr, uStartTime, uEndTime, isTidLogin, CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SearchVehicleListByRoadRectAsync(ByVal centersn As Integer, ByVal lngLatStr As String, ByVal uStartTime As ULong, ByVal uEndTime As ULong, ByVal isTidLogin As Boolean, ByVal userState As Object)
        If (Me.onBeginSearchVehicleListByRoadRectDelegate Is Nothing) Then
            Me.onBeginSearchVehicleListByRoadRectDelegate = AddressOf Me.OnBeginSearchVehicleListByRoadRect
        End If
        If (Me.onEndSearchVehicleListByRoadRectDelegate Is Nothing) Then
            Me.onEndSearchVehicleListByRoadRectDelegate = AddressOf Me.OnEndSearchVehicleListByRoadRect
        End If
        If (Me.onSearchVehicleListByRoadRectCompletedDelegate Is Nothing) Then
            Me.onSearchVehicleListByRoadRectCompletedDelegate = AddressOf Me.OnSearchVehicleListByRoadRectCompleted
        End If
        ' The array order must stay in step with the indices read in
        ' OnBeginSearchVehicleListByRoadRect.
        Me.InvokeAsync(Me.onBeginSearchVehicleListByRoadRectDelegate, New Object() {centersn, lngLatStr, uStartTime, uEndTime, isTidLogin}, Me.onEndSearchVehicleListByRoadRectDelegate, Me.onSearchVehicleListByRoadRectCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface-bound batch import that forwards the request message to the channel unchanged;
    ''' like register and search, it carries the contract member's plain name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BatchZenriRenDailyReportSampleImport(ByVal request As VoiceBoxService.MainService.BatchZenriRenDailyReportSampleImportRequest) As VoiceBoxService.MainService.BatchZenriRenDailyReportSampleImportResponse Implements VoiceBoxService.MainService.MainServiceSoap.BatchZenriRenDailyReportSampleImport
        Return MyBase.Channel.BatchZenriRenDailyReportSampleImport(request)
    End Function
    
End Class

' Exposes service operations over a WCF channel in three call styles. An interface member that
' takes the wrapped request message forwards it straight to MyBase.Channel. A parameter-based
' overload builds that request and its Body, calls the interface member through a cast of Me, and
' returns the single string result. Begin/End pairs follow the same route for the IAsyncResult
' pattern. The Async methods drive the event pattern through ClientBase.InvokeAsync with three
' lazily cached delegates per operation, relying on an Object array whose order the Async method
' fixes and the OnBegin method reads back by index.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Begin step handed to InvokeAsync. It receives the Object array packed by
    ''' TaxiSendSmsLcqxtAsync and restores each element's type by position before starting the call.
    ''' Index 0 must hold the key and indices 1 to 3 the date string, phone number and content, in
    ''' that order.
    ''' </summary>
    Private Function OnBeginTaxiSendSmsLcqxt(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Option Strict On forbids implicit narrowing from Object, so each element goes through
        ' CType using the Visual Basic runtime conversion rules. A value placed in the wrong slot
        ' is either converted silently (a number read as String becomes its text) or throws
        ' InvalidCastException here. Either way, the compiler never catches it.
        Dim a As Long = CType(inValues(0),Long)
        Dim b As String = CType(inValues(1),String)
        Dim c As String = CType(inValues(2),String)
        Dim d As String = CType(inValues(3),String)
        ' Calls the public Begin overload, which builds the request message. The callback and
        ' asyncState come from InvokeAsync and are passed through untouched so that ClientBase's
        ' own completion handling runs.
        Return Me.BeginTaxiSendSmsLcqxt(a, b, c, d, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End step for InvokeAsync. It finishes the call and wraps the single string result as element
    ''' 0 of an Object array, which ClientBase later hands to the completion method as e.Results.
    ''' </summary>
    Private Function OnEndTaxiSendSmsLcqxt(ByVal result As System.IAsyncResult) As Object()
        Dim a As String = Me.EndTaxiSendSmsLcqxt(result)
        Return New Object() {a}
    End Function
    
    ''' <summary>
    ''' Completion step, run by ClientBase after the End step has produced a result or an exception.
    ''' It converts the state object to the base class's InvokeAsyncCompletedEventArgs and re-raises
    ''' it as the operation-specific event.
    ''' </summary>
    Private Sub OnTaxiSendSmsLcqxtCompleted(ByVal state As Object)
        ' TaxiSendSmsLcqxtCompletedEvent is the backing delegate Visual Basic creates for the
        ' TaxiSendSmsLcqxtCompleted event. When no handler is attached it is Nothing, and the
        ' finished call's result and error are dropped.
        If (Not (Me.TaxiSendSmsLcqxtCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied across in that order. When the
            ' End step threw, the exception travels in e.Error instead of reaching the code that
            ' called the Async method.
            RaiseEvent TaxiSendSmsLcqxtCompleted(Me, New TaxiSendSmsLcqxtCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Convenience overload with no user state. Nothing is cast to Object so overload resolution
    ''' picks the five-argument form, and handlers later see Nothing as UserState.
    ''' </summary>
    Public Overloads Sub TaxiSendSmsLcqxtAsync(ByVal key As Long, ByVal sendDateStr As String, ByVal sendPhoneNum As String, ByVal sendContent As String)
        Me.TaxiSendSmsLcqxtAsync(key, sendDateStr, sendPhoneNum, sendContent, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Starts the call and returns immediately; the outcome arrives only through the
    ''' TaxiSendSmsLcqxtCompleted event. The userState value comes back as UserState in the event
    ''' arguments, letting a handler tell overlapping calls apart.
    ''' </summary>
    Public Overloads Sub TaxiSendSmsLcqxtAsync(ByVal key As Long, ByVal sendDateStr As String, ByVal sendPhoneNum As String, ByVal sendContent As String, ByVal userState As Object)
        ' Each of the three delegates is created on first use and stored in a field, so later
        ' calls reuse the same instances.
        If (Me.onBeginTaxiSendSmsLcqxtDelegate Is Nothing) Then
            Me.onBeginTaxiSendSmsLcqxtDelegate = AddressOf Me.OnBeginTaxiSendSmsLcqxt
        End If
        If (Me.onEndTaxiSendSmsLcqxtDelegate Is Nothing) Then
            Me.onEndTaxiSendSmsLcqxtDelegate = AddressOf Me.OnEndTaxiSendSmsLcqxt
        End If
        If (Me.onTaxiSendSmsLcqxtCompletedDelegate Is Nothing) Then
            Me.onTaxiSendSmsLcqxtCompletedDelegate = AddressOf Me.OnTaxiSendSmsLcqxtCompleted
        End If
        ' This array order is the contract with OnBeginTaxiSendSmsLcqxt: key at 0, sendDateStr at
        ' 1, sendPhoneNum at 2, sendContent at 3. For example, key 42 and three strings become
        ' {42L, date, phone, content}, and index 0 is read back as the Long 42.
        MyBase.InvokeAsync(Me.onBeginTaxiSendSmsLcqxtDelegate, New Object() {key, sendDateStr, sendPhoneNum, sendContent}, Me.onEndTaxiSendSmsLcqxtDelegate, Me.onTaxiSendSmsLcqxtCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface member taking the full message contract. It does no work of its own and sends the
    ''' request over MyBase.Channel, so a request built by a caller skips the parameter-based
    ''' overload entirely. EditorBrowsable Advanced keeps it out of ordinary IntelliSense lists.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function TaxiBlackPhoneAdd(ByVal request As VoiceBoxService.MainService.TaxiBlackPhoneAddRequest) As VoiceBoxService.MainService.TaxiBlackPhoneAddResponse Implements VoiceBoxService.MainService.MainServiceSoap.TaxiBlackPhoneAdd
        Return MyBase.Channel.TaxiBlackPhoneAdd(request)
    End Function
    
    ''' <summary>
    ''' Parameter-based synchronous call. It wraps centersn, phone and reason into a new request
    ''' Body, sends it, and returns whatever string the service placed in TaxiBlackPhoneAddResult.
    ''' It blocks until the reply arrives, and channel faults surface as exceptions to the caller.
    ''' </summary>
    Public Function TaxiBlackPhoneAdd(ByVal centersn As Integer, ByVal phone As String, ByVal reason As String) As String
        Dim inValue As VoiceBoxService.MainService.TaxiBlackPhoneAddRequest = New VoiceBoxService.MainService.TaxiBlackPhoneAddRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiBlackPhoneAddRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.phone = phone
        inValue.Body.reason = reason
        ' Casting Me to the interface routes the call through the explicit implementation above,
        ' the one place this class touches the channel for this operation.
        Dim retVal As VoiceBoxService.MainService.TaxiBlackPhoneAddResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TaxiBlackPhoneAdd(inValue)
        Return retVal.Body.TaxiBlackPhoneAddResult
    End Function
    
    ''' <summary>
    ''' Interface Begin member: hands the prepared request, callback and state to the channel
    ''' unchanged and returns the channel's IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginTaxiBlackPhoneAdd(ByVal request As VoiceBoxService.MainService.TaxiBlackPhoneAddRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTaxiBlackPhoneAdd
        Return MyBase.Channel.BeginTaxiBlackPhoneAdd(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts the call in the IAsyncResult pattern after building the same request Body as the
    ''' synchronous overload. The caller must later pass the returned IAsyncResult to
    ''' EndTaxiBlackPhoneAdd to obtain the string or the exception.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiBlackPhoneAdd(ByVal centersn As Integer, ByVal phone As String, ByVal reason As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TaxiBlackPhoneAddRequest = New VoiceBoxService.MainService.TaxiBlackPhoneAddRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiBlackPhoneAddRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.phone = phone
        inValue.Body.reason = reason
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTaxiBlackPhoneAdd(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Implements the interface End member under a different name. The public EndTaxiBlackPhoneAdd
    ''' below takes the same single IAsyncResult parameter and differs only in return type, which
    ''' Visual Basic cannot overload on; the Implements clause binds this method regardless of its
    ''' name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndTaxiBlackPhoneAdd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiBlackPhoneAddResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTaxiBlackPhoneAdd
        Return MyBase.Channel.EndTaxiBlackPhoneAdd(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTaxiBlackPhoneAdd(ByVal result As System.IAsyncResult) As String
        ' The cast selects the interface End member, which returns the full response message whose
        ' Body carries the result string.
        Dim retVal As VoiceBoxService.MainService.TaxiBlackPhoneAddResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTaxiBlackPhoneAdd(result)
        Return retVal.Body.TaxiBlackPhoneAddResult
    End Function
    
    ''' <summary>
    ''' Begin step for the event pattern. Index 0 is the Integer centersn, 1 the phone and 2 the
    ''' reason, matching the array built in TaxiBlackPhoneAddAsync.
    ''' </summary>
    Private Function OnBeginTaxiBlackPhoneAdd(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim a As Integer = CType(inValues(0),Integer)
        Dim b As String = CType(inValues(1),String)
        Dim c As String = CType(inValues(2),String)
        Return Me.BeginTaxiBlackPhoneAdd(a, b, c, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the single string result so ClientBase can pass it to the completion method as
    ''' e.Results(0).
    ''' </summary>
    Private Function OnEndTaxiBlackPhoneAdd(ByVal result As System.IAsyncResult) As Object()
        Dim a As String = Me.EndTaxiBlackPhoneAdd(result)
        Return New Object() {a}
    End Function
    
    ''' <summary>
    ''' Raises TaxiBlackPhoneAddCompleted only when a handler is attached; otherwise the outcome of
    ''' the finished call goes unseen.
    ''' </summary>
    Private Sub OnTaxiBlackPhoneAddCompleted(ByVal state As Object)
        If (Not (Me.TaxiBlackPhoneAddCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TaxiBlackPhoneAddCompleted(Me, New TaxiBlackPhoneAddCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as user state, so handlers receive Nothing in UserState.
    ''' </summary>
    Public Overloads Sub TaxiBlackPhoneAddAsync(ByVal centersn As Integer, ByVal phone As String, ByVal reason As String)
        Me.TaxiBlackPhoneAddAsync(centersn, phone, reason, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Same lazy delegate caching and InvokeAsync flow as the other Async methods. The array
    ''' {centersn, phone, reason} must stay in the order OnBeginTaxiBlackPhoneAdd reads it: with
    ''' centersn 3, the boxed 3 sits at index 0 and is converted back to Integer 3 there.
    ''' </summary>
    Public Overloads Sub TaxiBlackPhoneAddAsync(ByVal centersn As Integer, ByVal phone As String, ByVal reason As String, ByVal userState As Object)
        If (Me.onBeginTaxiBlackPhoneAddDelegate Is Nothing) Then
            Me.onBeginTaxiBlackPhoneAddDelegate = AddressOf Me.OnBeginTaxiBlackPhoneAdd
        End If
        If (Me.onEndTaxiBlackPhoneAddDelegate Is Nothing) Then
            Me.onEndTaxiBlackPhoneAddDelegate = AddressOf Me.OnEndTaxiBlackPhoneAdd
        End If
        If (Me.onTaxiBlackPhoneAddCompletedDelegate Is Nothing) Then
            Me.onTaxiBlackPhoneAddCompletedDelegate = AddressOf Me.OnTaxiBlackPhoneAddCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginTaxiBlackPhoneAddDelegate, New Object() {centersn, phone, reason}, Me.onEndTaxiBlackPhoneAddDelegate, Me.onTaxiBlackPhoneAddCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Sends a prepared TaxiQueryJiFeiDelete request over the channel without change.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function TaxiQueryJiFeiDelete(ByVal request As VoiceBoxService.MainService.TaxiQueryJiFeiDeleteRequest) As VoiceBoxService.MainService.TaxiQueryJiFeiDeleteResponse Implements VoiceBoxService.MainService.MainServiceSoap.TaxiQueryJiFeiDelete
        Return MyBase.Channel.TaxiQueryJiFeiDelete(request)
    End Function
    
    ''' <summary>
    ''' Builds a request from centersn and phone, makes a blocking call through the interface
    ''' implementation, and returns TaxiQueryJiFeiDeleteResult from the response body as received.
    ''' </summary>
    Public Function TaxiQueryJiFeiDelete(ByVal centersn As Integer, ByVal phone As String) As String
        Dim inValue As VoiceBoxService.MainService.TaxiQueryJiFeiDeleteRequest = New VoiceBoxService.MainService.TaxiQueryJiFeiDeleteRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiQueryJiFeiDeleteRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.phone = phone
        Dim retVal As VoiceBoxService.MainService.TaxiQueryJiFeiDeleteResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TaxiQueryJiFeiDelete(inValue)
        Return retVal.Body.TaxiQueryJiFeiDeleteResult
    End Function
    
    ''' <summary>
    ''' Interface Begin member forwarding to the channel; callback and asyncState pass through
    ''' untouched.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginTaxiQueryJiFeiDelete(ByVal request As VoiceBoxService.MainService.TaxiQueryJiFeiDeleteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTaxiQueryJiFeiDelete
        Return MyBase.Channel.BeginTaxiQueryJiFeiDelete(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' IAsyncResult start for the two-parameter form. EndTaxiQueryJiFeiDelete must be called with
    ''' the returned value to collect the result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiQueryJiFeiDelete(ByVal centersn As Integer, ByVal phone As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TaxiQueryJiFeiDeleteRequest = New VoiceBoxService.MainService.TaxiQueryJiFeiDeleteRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiQueryJiFeiDeleteRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.phone = phone
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTaxiQueryJiFeiDelete(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Named apart from the public EndTaxiQueryJiFeiDelete because both take only an IAsyncResult,
    ''' and a Visual Basic overload cannot differ by return type alone.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndTaxiQueryJiFeiDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiQueryJiFeiDeleteResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTaxiQueryJiFeiDelete
        Return MyBase.Channel.EndTaxiQueryJiFeiDelete(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTaxiQueryJiFeiDelete(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TaxiQueryJiFeiDeleteResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTaxiQueryJiFeiDelete(result)
        Return retVal.Body.TaxiQueryJiFeiDeleteResult
    End Function
    
    ''' <summary>
    ''' Reads centersn from index 0 and phone from index 1 of the array packed by
    ''' TaxiQueryJiFeiDeleteAsync.
    ''' </summary>
    Private Function OnBeginTaxiQueryJiFeiDelete(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim a As Integer = CType(inValues(0),Integer)
        Dim b As String = CType(inValues(1),String)
        Return Me.BeginTaxiQueryJiFeiDelete(a, b, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The result array has exactly one element, the string returned by EndTaxiQueryJiFeiDelete.
    ''' </summary>
    Private Function OnEndTaxiQueryJiFeiDelete(ByVal result As System.IAsyncResult) As Object()
        Dim a As String = Me.EndTaxiQueryJiFeiDelete(result)
        Return New Object() {a}
    End Function
    
    ''' <summary>
    ''' Translates the generic completion arguments into TaxiQueryJiFeiDeleteCompletedEventArgs and
    ''' raises the event if any handler is attached.
    ''' </summary>
    Private Sub OnTaxiQueryJiFeiDeleteCompleted(ByVal state As Object)
        If (Not (Me.TaxiQueryJiFeiDeleteCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TaxiQueryJiFeiDeleteCompleted(Me, New TaxiQueryJiFeiDeleteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub TaxiQueryJiFeiDeleteAsync(ByVal centersn As Integer, ByVal phone As String)
        Me.TaxiQueryJiFeiDeleteAsync(centersn, phone, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Queues the call and returns at once. The two-element array {centersn, phone} is what
    ''' OnBeginTaxiQueryJiFeiDelete indexes, so adding a parameter means changing both methods
    ''' together.
    ''' </summary>
    Public Overloads Sub TaxiQueryJiFeiDeleteAsync(ByVal centersn As Integer, ByVal phone As String, ByVal userState As Object)
        If (Me.onBeginTaxiQueryJiFeiDeleteDelegate Is Nothing) Then
            Me.onBeginTaxiQueryJiFeiDeleteDelegate = AddressOf Me.OnBeginTaxiQueryJiFeiDelete
        End If
        If (Me.onEndTaxiQueryJiFeiDeleteDelegate Is Nothing) Then
            Me.onEndTaxiQueryJiFeiDeleteDelegate = AddressOf Me.OnEndTaxiQueryJiFeiDelete
        End If
        If (Me.onTaxiQueryJiFeiDeleteCompletedDelegate Is Nothing) Then
            Me.onTaxiQueryJiFeiDeleteCompletedDelegate = AddressOf Me.OnTaxiQueryJiFeiDeleteCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginTaxiQueryJiFeiDeleteDelegate, New Object() {centersn, phone}, Me.onEndTaxiQueryJiFeiDeleteDelegate, Me.onTaxiQueryJiFeiDeleteCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards a prepared TaxiBlackPhoneQuery request directly to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function TaxiBlackPhoneQuery(ByVal request As VoiceBoxService.MainService.TaxiBlackPhoneQueryRequest) As VoiceBoxService.MainService.TaxiBlackPhoneQueryResponse Implements VoiceBoxService.MainService.MainServiceSoap.TaxiBlackPhoneQuery
        Return MyBase.Channel.TaxiBlackPhoneQuery(request)
    End Function
    
    ''' <summary>
    ''' Blocking call: sets centersn and phone on a new body, sends it through the interface member,
    ''' and returns TaxiBlackPhoneQueryResult with no parsing of the string.
    ''' </summary>
    Public Function TaxiBlackPhoneQuery(ByVal centersn As Integer, ByVal phone As String) As String
        Dim inValue As VoiceBoxService.MainService.TaxiBlackPhoneQueryRequest = New VoiceBoxService.MainService.TaxiBlackPhoneQueryRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiBlackPhoneQueryRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.phone = phone
        Dim retVal As VoiceBoxService.MainService.TaxiBlackPhoneQueryResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TaxiBlackPhoneQuery(inValue)
        Return retVal.Body.TaxiBlackPhoneQueryResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginTaxiBlackPhoneQuery(ByVal request As VoiceBoxService.MainService.TaxiBlackPhoneQueryRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTaxiBlackPhoneQuery
        Return MyBase.Channel.BeginTaxiBlackPhoneQuery(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts the same request asynchronously. The result string is available only from
    ''' EndTaxiBlackPhoneQuery called with the returned IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiBlackPhoneQuery(ByVal centersn As Integer, ByVal phone As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TaxiBlackPhoneQueryRequest = New VoiceBoxService.MainService.TaxiBlackPhoneQueryRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiBlackPhoneQueryRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.phone = phone
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTaxiBlackPhoneQuery(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the full response message; the public EndTaxiBlackPhoneQuery unwraps it to a string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndTaxiBlackPhoneQuery(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiBlackPhoneQueryResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTaxiBlackPhoneQuery
        Return MyBase.Channel.EndTaxiBlackPhoneQuery(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTaxiBlackPhoneQuery(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TaxiBlackPhoneQueryResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTaxiBlackPhoneQuery(result)
        Return retVal.Body.TaxiBlackPhoneQueryResult
    End Function
    
    ''' <summary>
    ''' Unpacks the Integer centersn at index 0 and the phone string at index 1 before starting the
    ''' call.
    ''' </summary>
    Private Function OnBeginTaxiBlackPhoneQuery(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim a As Integer = CType(inValues(0),Integer)
        Dim b As String = CType(inValues(1),String)
        Return Me.BeginTaxiBlackPhoneQuery(a, b, callback, asyncState)
    End Function
    
    Private Function OnEndTaxiBlackPhoneQuery(ByVal result As System.IAsyncResult) As Object()
        Dim a As String = Me.EndTaxiBlackPhoneQuery(result)
        Return New Object() {a}
    End Function
    
    ''' <summary>
    ''' Raises TaxiBlackPhoneQueryCompleted with the copied Results, Error, Cancelled and UserState;
    ''' nothing happens when no handler is attached.
    ''' </summary>
    Private Sub OnTaxiBlackPhoneQueryCompleted(ByVal state As Object)
        If (Not (Me.TaxiBlackPhoneQueryCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TaxiBlackPhoneQueryCompleted(Me, New TaxiBlackPhoneQueryCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub TaxiBlackPhoneQueryAsync(ByVal centersn As Integer, ByVal phone As String)
        Me.TaxiBlackPhoneQueryAsync(centersn, phone, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' {centersn, phone} must keep this order for OnBeginTaxiBlackPhoneQuery. For centersn 5, index
    ''' 0 yields Integer 5 and index 1 yields the phone string.
    ''' </summary>
    Public Overloads Sub TaxiBlackPhoneQueryAsync(ByVal centersn As Integer, ByVal phone As String, ByVal userState As Object)
        If (Me.onBeginTaxiBlackPhoneQueryDelegate Is Nothing) Then
            Me.onBeginTaxiBlackPhoneQueryDelegate = AddressOf Me.OnBeginTaxiBlackPhoneQuery
        End If
        If (Me.onEndTaxiBlackPhoneQueryDelegate Is Nothing) Then
            Me.onEndTaxiBlackPhoneQueryDelegate = AddressOf Me.OnEndTaxiBlackPhoneQuery
        End If
        If (Me.onTaxiBlackPhoneQueryCompletedDelegate Is Nothing) Then
            Me.onTaxiBlackPhoneQueryCompletedDelegate = AddressOf Me.OnTaxiBlackPhoneQueryCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginTaxiBlackPhoneQueryDelegate, New Object() {centersn, phone}, Me.onEndTaxiBlackPhoneQueryDelegate, Me.onTaxiBlackPhoneQueryCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Even the synchronous interface member carries a prefixed name here. The Implements clause,
    ''' not the name, ties it to the interface's TaxiCallUserinfoQueryByOpenid, leaving the plain
    ''' name to the String overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_TaxiCallUserinfoQueryByOpenid(ByVal request As VoiceBoxService.MainService.TaxiCallUserinfoQueryByOpenidRequest) As VoiceBoxService.MainService.TaxiCallUserinfoQueryByOpenidResponse Implements VoiceBoxService.MainService.MainServiceSoap.TaxiCallUserinfoQueryByOpenid
        Return MyBase.Channel.TaxiCallUserinfoQueryByOpenid(request)
    End Function
    
    ''' <summary>
    ''' Single-parameter blocking call: places openID in the request body and returns
    ''' TaxiCallUserinfoQueryByOpenidResult.
    ''' </summary>
    Public Function TaxiCallUserinfoQueryByOpenid(ByVal openID As String) As String
        Dim inValue As VoiceBoxService.MainService.TaxiCallUserinfoQueryByOpenidRequest = New VoiceBoxService.MainService.TaxiCallUserinfoQueryByOpenidRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiCallUserinfoQueryByOpenidRequestBody()
        inValue.Body.openID = openID
        ' The renamed implementation cannot be reached under this name on the class itself; the
        ' interface cast resolves to it through the Implements clause.
        Dim retVal As VoiceBoxService.MainService.TaxiCallUserinfoQueryByOpenidResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TaxiCallUserinfoQueryByOpenid(inValue)
        Return retVal.Body.TaxiCallUserinfoQueryByOpenidResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_BeginTaxiCallUserinfoQueryByOpenid(ByVal request As VoiceBoxService.MainService.TaxiCallUserinfoQueryByOpenidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTaxiCallUserinfoQueryByOpenid
        Return MyBase.Channel.BeginTaxiCallUserinfoQueryByOpenid(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts the call in the IAsyncResult pattern. Pair it with EndTaxiCallUserinfoQueryByOpenid
    ''' to obtain the string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiCallUserinfoQueryByOpenid(ByVal openID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TaxiCallUserinfoQueryByOpenidRequest = New VoiceBoxService.MainService.TaxiCallUserinfoQueryByOpenidRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiCallUserinfoQueryByOpenidRequestBody()
        inValue.Body.openID = openID
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTaxiCallUserinfoQueryByOpenid(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndTaxiCallUserinfoQueryByOpenid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiCallUserinfoQueryByOpenidResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTaxiCallUserinfoQueryByOpenid
        Return MyBase.Channel.EndTaxiCallUserinfoQueryByOpenid(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTaxiCallUserinfoQueryByOpenid(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TaxiCallUserinfoQueryByOpenidResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTaxiCallUserinfoQueryByOpenid(result)
        Return retVal.Body.TaxiCallUserinfoQueryByOpenidResult
    End Function
    
    ''' <summary>
    ''' The array from TaxiCallUserinfoQueryByOpenidAsync has one element, the openID string at
    ''' index 0.
    ''' </summary>
    Private Function OnBeginTaxiCallUserinfoQueryByOpenid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim a As String = CType(inValues(0),String)
        Return Me.BeginTaxiCallUserinfoQueryByOpenid(a, callback, asyncState)
    End Function
    
    Private Function OnEndTaxiCallUserinfoQueryByOpenid(ByVal result As System.IAsyncResult) As Object()
        Dim a As String = Me.EndTaxiCallUserinfoQueryByOpenid(result)
        Return New Object() {a}
    End Function
    
    ''' <summary>
    ''' Converts the generic completion state into TaxiCallUserinfoQueryByOpenidCompletedEventArgs
    ''' and raises the event only when a handler is attached.
    ''' </summary>
    Private Sub OnTaxiCallUserinfoQueryByOpenidCompleted(ByVal state As Object)
        If (Not (Me.TaxiCallUserinfoQueryByOpenidCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TaxiCallUserinfoQueryByOpenidCompleted(Me, New TaxiCallUserinfoQueryByOpenidCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub TaxiCallUserinfoQueryByOpenidAsync(ByVal openID As String)
        Me.TaxiCallUserinfoQueryByOpenidAsync(openID, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Packs a one-element array {openID}. A Nothing openID still yields one element, and Nothing
    ''' flows through to the request body.
    ''' </summary>
    Public Overloads Sub TaxiCallUserinfoQueryByOpenidAsync(ByVal openID As String, ByVal userState As Object)
        If (Me.onBeginTaxiCallUserinfoQueryByOpenidDelegate Is Nothing) Then
            Me.onBeginTaxiCallUserinfoQueryByOpenidDelegate = AddressOf Me.OnBeginTaxiCallUserinfoQueryByOpenid
        End If
        If (Me.onEndTaxiCallUserinfoQueryByOpenidDelegate Is Nothing) Then
            Me.onEndTaxiCallUserinfoQueryByOpenidDelegate = AddressOf Me.OnEndTaxiCallUserinfoQueryByOpenid
        End If
        If (Me.onTaxiCallUserinfoQueryByOpenidCompletedDelegate Is Nothing) Then
            Me.onTaxiCallUserinfoQueryByOpenidCompletedDelegate = AddressOf Me.OnTaxiCallUserinfoQueryByOpenidCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginTaxiCallUserinfoQueryByOpenidDelegate, New Object() {openID}, Me.onEndTaxiCallUserinfoQueryByOpenidDelegate, Me.onTaxiCallUserinfoQueryByOpenidCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface member for TaxiCallMsgAdd, forwarding the prepared request to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function TaxiCallMsgAdd(ByVal request As VoiceBoxService.MainService.TaxiCallMsgAddRequest) As VoiceBoxService.MainService.TaxiCallMsgAddResponse Implements VoiceBoxService.MainService.MainServiceSoap.TaxiCallMsgAdd
        Return MyBase.Channel.TaxiCallMsgAdd(request)
    End Function
    
    ''' <summary>
    ''' Blocking call with fourteen positional parameters copied one-to-one into the request body.
    ''' Departure coordinates are ordered latitude then longitude, but destination ones longitude
    ''' then latitude. A caller passing (lat, lng) for both pairs would swap the destination values
    ''' with no compile error, since all four are Double.
    ''' </summary>
    Public Function TaxiCallMsgAdd(ByVal callPhone As String, ByVal callType As Integer, ByVal callDateStr As String, ByVal callContent As String, ByVal callLat As Double, ByVal callLng As Double, ByVal depAddr As String, ByVal depLat As Double, ByVal depLng As Double, ByVal xiaoFei As Double, ByVal callSrc As Integer, ByVal destAddr As String, ByVal destLng As Double, ByVal destLat As Double) As String
        Dim inValue As VoiceBoxService.MainService.TaxiCallMsgAddRequest = New VoiceBoxService.MainService.TaxiCallMsgAddRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiCallMsgAddRequestBody()
        inValue.Body.callPhone = callPhone
        ' The Integer callType, like callSrc and the Double xiaoFei, is sent exactly as given;
        ' this method does no range checking.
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
        inValue.Body.destLng = destLng
        inValue.Body.destLat = destLat
        ' Sent through the interface implementation, which forwards to the channel. The reply's
        ' TaxiCallMsgAddResult string is returned as is.
        Dim retVal As VoiceBoxService.MainService.TaxiCallMsgAddResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TaxiCallMsgAdd(inValue)
        Return retVal.Body.TaxiCallMsgAddResult
    End Function
    
    ''' <summary>
    ''' Interface Begin member for TaxiCallMsgAdd. It passes the request, callback and state to the
    ''' channel and returns the IAsyncResult, which must later be given to the matching End member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Overloads Function BeginTaxiCallMsgAdd(ByVal request As VoiceBoxService.MainService.TaxiCallMsgAddRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTaxiCallMsgAdd
        Return MyBase.Channel.BeginTaxiCallMsgAdd(request, callback, asyncState)
    End Function
    
End Class

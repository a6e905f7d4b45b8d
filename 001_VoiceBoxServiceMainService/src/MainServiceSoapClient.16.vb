' Wraps the operations of the MainServiceSoap contract so callers can run them in three styles.
' The first is a blocking call that takes plain values and returns a String. The second is a
' Begin/End pair built on IAsyncResult, and the third is an event-based Async method. Each
' plain-value form copies its arguments into a new request with a fresh Body, then passes it
' through CType(Me, MainServiceSoap) to the contract member, which forwards it to ClientBase's
' Channel. The event path runs through ClientBase.InvokeAsync, which calls a private OnBegin
' adapter with the arguments packed in an Object array, then the matching OnEnd adapter, then an
' On...Completed handler that raises the operation's Completed event. The three delegates per
' operation are created on first use and cached in instance fields.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Event-based entry point for the tid lookup. The four arguments are packed in a fixed order,
    ''' and userState travels untouched to the Completed event arguments so a caller can tell
    ''' overlapping calls apart.
    ''' </summary>
    Public Overloads Sub GetTaxiVoiceCallRecordByDateTidAsync(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal tid As String, ByVal userState As Object)
        ' Each delegate field is filled only while it is still Nothing, so the AddressOf bindings
        ' are made once per client instance and later calls reuse them.
        If (Me.onBeginGetTaxiVoiceCallRecordByDateTidDelegate Is Nothing) Then
            Me.onBeginGetTaxiVoiceCallRecordByDateTidDelegate = AddressOf Me.OnBeginGetTaxiVoiceCallRecordByDateTid
        End If
        If (Me.onEndGetTaxiVoiceCallRecordByDateTidDelegate Is Nothing) Then
            Me.onEndGetTaxiVoiceCallRecordByDateTidDelegate = AddressOf Me.OnEndGetTaxiVoiceCallRecordByDateTid
        End If
        If (Me.onGetTaxiVoiceCallRecordByDateTidCompletedDelegate Is Nothing) Then
            Me.onGetTaxiVoiceCallRecordByDateTidCompletedDelegate = AddressOf Me.OnGetTaxiVoiceCallRecordByDateTidCompleted
        End If
        ' InvokeAsync returns at once: the begin delegate starts the call, the end delegate
        ' collects the result, and the completion delegate receives an
        ' InvokeAsyncCompletedEventArgs carrying the results, any error, the cancelled flag and
        ' userState.
        MyBase.InvokeAsync(Me.onBeginGetTaxiVoiceCallRecordByDateTidDelegate, New Object() {csn, startTime, endTime, tid}, Me.onEndGetTaxiVoiceCallRecordByDateTidDelegate, Me.onGetTaxiVoiceCallRecordByDateTidCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Contract member taking an already built request message; it sends the message unchanged over
    ''' the channel with no wrapping or unwrapping.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetTaxiVoiceCallRecordByDateCallPhone(ByVal request As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateCallPhoneRequest) As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateCallPhoneResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetTaxiVoiceCallRecordByDateCallPhone
        ' Channel is the contract proxy held by ClientBase; communication and SOAP fault
        ' exceptions raised here propagate straight to the caller.
        Return MyBase.Channel.GetTaxiVoiceCallRecordByDateCallPhone(request)
    End Function
    
    ''' <summary>
    ''' Blocking convenience form: builds the request from plain values, sends it through the
    ''' interface so the message-level overload does the work, and returns only the String found in
    ''' the response body.
    ''' </summary>
    Public Function GetTaxiVoiceCallRecordByDateCallPhone(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal callPhone As String) As String
        Dim inValue As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateCallPhoneRequest = New VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateCallPhoneRequest()
        ' A new Body is created for each call, so no field values carry over from an earlier
        ' request.
        inValue.Body = New VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateCallPhoneRequestBody()
        inValue.Body.csn = csn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.callPhone = callPhone
        ' Casting Me to the interface selects the contract member taking the request message, not
        ' this overload with plain parameters.
        Dim retVal As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateCallPhoneResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).GetTaxiVoiceCallRecordByDateCallPhone(inValue)
        ' Only the result string is handed back; the rest of the response message is discarded.
        Return retVal.Body.GetTaxiVoiceCallRecordByDateCallPhoneResult
    End Function
    
    ''' <summary>
    ''' Contract member that starts the call on the channel; the returned IAsyncResult must later be
    ''' passed to the matching End method to obtain the response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetTaxiVoiceCallRecordByDateCallPhone(ByVal request As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateCallPhoneRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetTaxiVoiceCallRecordByDateCallPhone
        Return MyBase.Channel.BeginGetTaxiVoiceCallRecordByDateCallPhone(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts the same call from plain values; callback runs when the channel finishes, and
    ''' asyncState reaches it inside the IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetTaxiVoiceCallRecordByDateCallPhone(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal callPhone As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateCallPhoneRequest = New VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateCallPhoneRequest()
        inValue.Body = New VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateCallPhoneRequestBody()
        inValue.Body.csn = csn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.callPhone = callPhone
        ' Routes through the message-level Begin so the channel is called from one place only.
        Return CType(Me, VoiceBoxService.MainService.MainServiceSoap).BeginGetTaxiVoiceCallRecordByDateCallPhone(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Carries a prefixed name because VB overloads cannot differ only in return type, and the
    ''' public End method below takes the same single IAsyncResult but returns String. The
    ''' Implements clause still maps this member to the contract's End method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetTaxiVoiceCallRecordByDateCallPhone(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateCallPhoneResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetTaxiVoiceCallRecordByDateCallPhone
        Return MyBase.Channel.EndGetTaxiVoiceCallRecordByDateCallPhone(result)
    End Function
    
    ''' <summary>
    ''' Completes a call begun with either BeginGetTaxiVoiceCallRecordByDateCallPhone overload on
    ''' this client and unwraps the String from the response body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetTaxiVoiceCallRecordByDateCallPhone(ByVal result As System.IAsyncResult) As String
        ' The interface cast reaches the prefixed implementation above; calling the unprefixed
        ' name on Me would resolve back to this same String method.
        Dim retVal As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateCallPhoneResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).EndGetTaxiVoiceCallRecordByDateCallPhone(result)
        Return retVal.Body.GetTaxiVoiceCallRecordByDateCallPhoneResult
    End Function
    
    ''' <summary>
    ''' Adapter called by InvokeAsync that unpacks by position the array built in
    ''' GetTaxiVoiceCallRecordByDateCallPhoneAsync: index 0 is csn, 1 startTime, 2 endTime and 3
    ''' callPhone. Changing the order in one place but not the other would bind values to the wrong
    ''' fields.
    ''' </summary>
    Private Function OnBeginGetTaxiVoiceCallRecordByDateCallPhone(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' CType on an Object under Option Strict performs a runtime conversion, so the boxed
        ' values come back with their declared types.
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim startTime As ULong = CType(inValues(1),ULong)
        Dim endTime As ULong = CType(inValues(2),ULong)
        Dim callPhone As String = CType(inValues(3),String)
        ' Delegates to the public Begin overload so the request is built in one place for both the
        ' Begin/End and the event-based styles.
        Return Me.BeginGetTaxiVoiceCallRecordByDateCallPhone(csn, startTime, endTime, callPhone, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' InvokeAsync expects the end step to return an Object array; the single String becomes
    ''' element 0, which the Completed event args later expose as the result.
    ''' </summary>
    Private Function OnEndGetTaxiVoiceCallRecordByDateCallPhone(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetTaxiVoiceCallRecordByDateCallPhone(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Runs when InvokeAsync reports completion; state holds the InvokeAsyncCompletedEventArgs that
    ''' InvokeAsync built, hence the direct cast.
    ''' </summary>
    Private Sub OnGetTaxiVoiceCallRecordByDateCallPhoneCompleted(ByVal state As Object)
        ' The event's backing field is Nothing when no handler is attached; the outcome, including
        ' any error, is then dropped without notice.
        If (Not (Me.GetTaxiVoiceCallRecordByDateCallPhoneCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Repackages the generic args into the operation's own event args type, passing
            ' Results, Error, Cancelled and UserState through unchanged.
            RaiseEvent GetTaxiVoiceCallRecordByDateCallPhoneCompleted(Me, New VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateCallPhoneCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shortcut that starts the event-based call with a Nothing userState.
    ''' </summary>
    Public Sub GetTaxiVoiceCallRecordByDateCallPhoneAsync(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal callPhone As String)
        Me.GetTaxiVoiceCallRecordByDateCallPhoneAsync(csn, startTime, endTime, callPhone, Nothing)
    End Sub
    
    ''' <summary>
    ''' Follows the same pattern as the tid variant: delegates are cached on first use, and the
    ''' arguments are packed as {csn, startTime, endTime, callPhone} to match the unpacking in
    ''' OnBeginGetTaxiVoiceCallRecordByDateCallPhone.
    ''' </summary>
    Public Sub GetTaxiVoiceCallRecordByDateCallPhoneAsync(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal callPhone As String, ByVal userState As Object)
        If (Me.onBeginGetTaxiVoiceCallRecordByDateCallPhoneDelegate Is Nothing) Then
            Me.onBeginGetTaxiVoiceCallRecordByDateCallPhoneDelegate = AddressOf Me.OnBeginGetTaxiVoiceCallRecordByDateCallPhone
        End If
        If (Me.onEndGetTaxiVoiceCallRecordByDateCallPhoneDelegate Is Nothing) Then
            Me.onEndGetTaxiVoiceCallRecordByDateCallPhoneDelegate = AddressOf Me.OnEndGetTaxiVoiceCallRecordByDateCallPhone
        End If
        If (Me.onGetTaxiVoiceCallRecordByDateCallPhoneCompletedDelegate Is Nothing) Then
            Me.onGetTaxiVoiceCallRecordByDateCallPhoneCompletedDelegate = AddressOf Me.OnGetTaxiVoiceCallRecordByDateCallPhoneCompleted
        End If
        ' Nothing is returned here; the result and any failure surface only through the Completed
        ' event args given to attached handlers.
        MyBase.InvokeAsync(Me.onBeginGetTaxiVoiceCallRecordByDateCallPhoneDelegate, New Object() {csn, startTime, endTime, callPhone}, Me.onEndGetTaxiVoiceCallRecordByDateCallPhoneDelegate, Me.onGetTaxiVoiceCallRecordByDateCallPhoneCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level contract member for the date-range query without a phone or tid filter; it
    ''' passes the request straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetTaxiVoiceCallRecordByDate(ByVal request As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateRequest) As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetTaxiVoiceCallRecordByDate
        Return MyBase.Channel.GetTaxiVoiceCallRecordByDate(request)
    End Function
    
    ''' <summary>
    ''' Builds a request from csn and the two ULong bounds and returns the result string; the bounds
    ''' are copied as given, with no check of their order.
    ''' </summary>
    Public Function GetTaxiVoiceCallRecordByDate(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong) As String
        Dim inValue As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateRequest = New VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateRequest()
        inValue.Body = New VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateRequestBody()
        inValue.Body.csn = csn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        Dim retVal As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).GetTaxiVoiceCallRecordByDate(inValue)
        Return retVal.Body.GetTaxiVoiceCallRecordByDateResult
    End Function
    
    ''' <summary>
    ''' Contract Begin member for the date query; the returned IAsyncResult pairs with the End
    ''' members below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetTaxiVoiceCallRecordByDate(ByVal request As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetTaxiVoiceCallRecordByDate
        Return MyBase.Channel.BeginGetTaxiVoiceCallRecordByDate(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Plain-value Begin form; OnBeginGetTaxiVoiceCallRecordByDate reaches the channel through it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetTaxiVoiceCallRecordByDate(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateRequest = New VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateRequest()
        inValue.Body = New VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateRequestBody()
        inValue.Body.csn = csn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        ' Goes through the interface so the message-level Begin above, not this overload, is what
        ' calls the channel.
        Return CType(Me, VoiceBoxService.MainService.MainServiceSoap).BeginGetTaxiVoiceCallRecordByDate(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed for the same reason as the CallPhone End member: a String-returning
    ''' EndGetTaxiVoiceCallRecordByDate with the same parameter list follows.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetTaxiVoiceCallRecordByDate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetTaxiVoiceCallRecordByDate
        Return MyBase.Channel.EndGetTaxiVoiceCallRecordByDate(result)
    End Function
    
    ''' <summary>
    ''' Pairs with either BeginGetTaxiVoiceCallRecordByDate overload and returns just the result
    ''' string of the response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetTaxiVoiceCallRecordByDate(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).EndGetTaxiVoiceCallRecordByDate(result)
        Return retVal.Body.GetTaxiVoiceCallRecordByDateResult
    End Function
    
    ''' <summary>
    ''' Unpacks {csn, startTime, endTime} from indexes 0 to 2, the order used when
    ''' GetTaxiVoiceCallRecordByDateAsync builds the array.
    ''' </summary>
    Private Function OnBeginGetTaxiVoiceCallRecordByDate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim startTime As ULong = CType(inValues(1),ULong)
        Dim endTime As ULong = CType(inValues(2),ULong)
        Return Me.BeginGetTaxiVoiceCallRecordByDate(csn, startTime, endTime, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the String in a one-element array so InvokeAsync can carry it as the result set.
    ''' </summary>
    Private Function OnEndGetTaxiVoiceCallRecordByDate(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetTaxiVoiceCallRecordByDate(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetTaxiVoiceCallRecordByDateCompleted only when a handler is attached; otherwise the
    ''' result is discarded.
    ''' </summary>
    Private Sub OnGetTaxiVoiceCallRecordByDateCompleted(ByVal state As Object)
        If (Not (Me.GetTaxiVoiceCallRecordByDateCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetTaxiVoiceCallRecordByDateCompleted(Me, New VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the event-based date query with a Nothing userState.
    ''' </summary>
    Public Sub GetTaxiVoiceCallRecordByDateAsync(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong)
        Me.GetTaxiVoiceCallRecordByDateAsync(csn, startTime, endTime, Nothing)
    End Sub
    
    ''' <summary>
    ''' Binds the three delegates lazily, then lets InvokeAsync drive the begin, end and completion
    ''' steps for the date query.
    ''' </summary>
    Public Sub GetTaxiVoiceCallRecordByDateAsync(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal userState As Object)
        If (Me.onBeginGetTaxiVoiceCallRecordByDateDelegate Is Nothing) Then
            Me.onBeginGetTaxiVoiceCallRecordByDateDelegate = AddressOf Me.OnBeginGetTaxiVoiceCallRecordByDate
        End If
        If (Me.onEndGetTaxiVoiceCallRecordByDateDelegate Is Nothing) Then
            Me.onEndGetTaxiVoiceCallRecordByDateDelegate = AddressOf Me.OnEndGetTaxiVoiceCallRecordByDate
        End If
        If (Me.onGetTaxiVoiceCallRecordByDateCompletedDelegate Is Nothing) Then
            Me.onGetTaxiVoiceCallRecordByDateCompletedDelegate = AddressOf Me.OnGetTaxiVoiceCallRecordByDateCompleted
        End If
        ' Example: a call with csn 7, bounds s and e, and userState tag packs {7, s, e}. OnBegin
        ' reads back csn 7, startTime s and endTime e, and the event args later carry tag as
        ' UserState.
        MyBase.InvokeAsync(Me.onBeginGetTaxiVoiceCallRecordByDateDelegate, New Object() {csn, startTime, endTime}, Me.onEndGetTaxiVoiceCallRecordByDateDelegate, Me.onGetTaxiVoiceCallRecordByDateCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Implements the contract's TaxiCompanyInfoSearchList under a prefixed name; the String
    ''' overload below reaches it only through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_TaxiCompanyInfoSearchList(ByVal request As VoiceBoxService.MainService.TaxiCompanyInfoSearchListRequest) As VoiceBoxService.MainService.TaxiCompanyInfoSearchListResponse Implements VoiceBoxService.MainService.MainServiceSoap.TaxiCompanyInfoSearchList
        Return MyBase.Channel.TaxiCompanyInfoSearchList(request)
    End Function
    
    ''' <summary>
    ''' Takes only csn, wraps it in a request and returns the response's result string.
    ''' </summary>
    Public Function TaxiCompanyInfoSearchList(ByVal csn As Integer) As String
        Dim inValue As VoiceBoxService.MainService.TaxiCompanyInfoSearchListRequest = New VoiceBoxService.MainService.TaxiCompanyInfoSearchListRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiCompanyInfoSearchListRequestBody()
        inValue.Body.csn = csn
        ' Because the contract method is declared under a prefixed name, this cast to the
        ' interface is how the plain overload reaches it.
        Dim retVal As VoiceBoxService.MainService.TaxiCompanyInfoSearchListResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).TaxiCompanyInfoSearchList(inValue)
        Return retVal.Body.TaxiCompanyInfoSearchListResult
    End Function
    
    ''' <summary>
    ''' Begin implementation under a prefixed name; the public BeginTaxiCompanyInfoSearchList below
    ''' takes csn instead of a request.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_BeginTaxiCompanyInfoSearchList(ByVal request As VoiceBoxService.MainService.TaxiCompanyInfoSearchListRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTaxiCompanyInfoSearchList
        Return MyBase.Channel.BeginTaxiCompanyInfoSearchList(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Plain-value Begin form used by OnBeginTaxiCompanyInfoSearchList.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiCompanyInfoSearchList(ByVal csn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TaxiCompanyInfoSearchListRequest = New VoiceBoxService.MainService.TaxiCompanyInfoSearchListRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiCompanyInfoSearchListRequestBody()
        inValue.Body.csn = csn
        Return CType(Me, VoiceBoxService.MainService.MainServiceSoap).BeginTaxiCompanyInfoSearchList(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed End implementation; the String-returning EndTaxiCompanyInfoSearchList below has the
    ''' same parameter list, so the two cannot share a name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndTaxiCompanyInfoSearchList(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiCompanyInfoSearchListResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTaxiCompanyInfoSearchList
        Return MyBase.Channel.EndTaxiCompanyInfoSearchList(result)
    End Function
    
    ''' <summary>
    ''' Finishes a list search started by either Begin form and returns the result string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTaxiCompanyInfoSearchList(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TaxiCompanyInfoSearchListResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).EndTaxiCompanyInfoSearchList(result)
        Return retVal.Body.TaxiCompanyInfoSearchListResult
    End Function
    
    ''' <summary>
    ''' The search takes a single argument, so only index 0 of the array is read.
    ''' </summary>
    Private Function OnBeginTaxiCompanyInfoSearchList(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Return Me.BeginTaxiCompanyInfoSearchList(csn, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Places the String at index 0 of the result array that InvokeAsync passes on.
    ''' </summary>
    Private Function OnEndTaxiCompanyInfoSearchList(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTaxiCompanyInfoSearchList(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Forwards the outcome to TaxiCompanyInfoSearchListCompleted handlers, if any are attached.
    ''' </summary>
    Private Sub OnTaxiCompanyInfoSearchListCompleted(ByVal state As Object)
        If (Not (Me.TaxiCompanyInfoSearchListCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TaxiCompanyInfoSearchListCompleted(Me, New VoiceBoxService.MainService.TaxiCompanyInfoSearchListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the list search with no userState.
    ''' </summary>
    Public Sub TaxiCompanyInfoSearchListAsync(ByVal csn As Integer)
        Me.TaxiCompanyInfoSearchListAsync(csn, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses the same lazy delegate setup; the argument array holds just csn.
    ''' </summary>
    Public Sub TaxiCompanyInfoSearchListAsync(ByVal csn As Integer, ByVal userState As Object)
        If (Me.onBeginTaxiCompanyInfoSearchListDelegate Is Nothing) Then
            Me.onBeginTaxiCompanyInfoSearchListDelegate = AddressOf Me.OnBeginTaxiCompanyInfoSearchList
        End If
        If (Me.onEndTaxiCompanyInfoSearchListDelegate Is Nothing) Then
            Me.onEndTaxiCompanyInfoSearchListDelegate = AddressOf Me.OnEndTaxiCompanyInfoSearchList
        End If
        If (Me.onTaxiCompanyInfoSearchListCompletedDelegate Is Nothing) Then
            Me.onTaxiCompanyInfoSearchListCompletedDelegate = AddressOf Me.OnTaxiCompanyInfoSearchListCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginTaxiCompanyInfoSearchListDelegate, New Object() {csn}, Me.onEndTaxiCompanyInfoSearchListDelegate, Me.onTaxiCompanyInfoSearchListCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Contract implementation of the company query, again under a prefixed name and reached
    ''' through the interface cast.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_TaxiCompanyInfoQuery(ByVal request As VoiceBoxService.MainService.TaxiCompanyInfoQueryRequest) As VoiceBoxService.MainService.TaxiCompanyInfoQueryResponse Implements VoiceBoxService.MainService.MainServiceSoap.TaxiCompanyInfoQuery
        Return MyBase.Channel.TaxiCompanyInfoQuery(request)
    End Function
    
    ''' <summary>
    ''' Sends csn in a query request and returns the result string of the response.
    ''' </summary>
    Public Function TaxiCompanyInfoQuery(ByVal csn As Integer) As String
        Dim inValue As VoiceBoxService.MainService.TaxiCompanyInfoQueryRequest = New VoiceBoxService.MainService.TaxiCompanyInfoQueryRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiCompanyInfoQueryRequestBody()
        inValue.Body.csn = csn
        Dim retVal As VoiceBoxService.MainService.TaxiCompanyInfoQueryResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).TaxiCompanyInfoQuery(inValue)
        Return retVal.Body.TaxiCompanyInfoQueryResult
    End Function
    
    ''' <summary>
    ''' Prefixed Begin implementation; the request is passed unchanged to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_BeginTaxiCompanyInfoQuery(ByVal request As VoiceBoxService.MainService.TaxiCompanyInfoQueryRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTaxiCompanyInfoQuery
        Return MyBase.Channel.BeginTaxiCompanyInfoQuery(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Plain-value Begin form that OnBeginTaxiCompanyInfoQuery calls.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiCompanyInfoQuery(ByVal csn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TaxiCompanyInfoQueryRequest = New VoiceBoxService.MainService.TaxiCompanyInfoQueryRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiCompanyInfoQueryRequestBody()
        inValue.Body.csn = csn
        Return CType(Me, VoiceBoxService.MainService.MainServiceSoap).BeginTaxiCompanyInfoQuery(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End implementation kept apart from the String-returning EndTaxiCompanyInfoQuery, which has
    ''' the same parameter list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndTaxiCompanyInfoQuery(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiCompanyInfoQueryResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTaxiCompanyInfoQuery
        Return MyBase.Channel.EndTaxiCompanyInfoQuery(result)
    End Function
    
    ''' <summary>
    ''' Pairs with either BeginTaxiCompanyInfoQuery form and unwraps the result string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTaxiCompanyInfoQuery(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TaxiCompanyInfoQueryResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).EndTaxiCompanyInfoQuery(result)
        Return retVal.Body.TaxiCompanyInfoQueryResult
    End Function
    
    ''' <summary>
    ''' Reads csn from index 0, matching the array packed by TaxiCompanyInfoQueryAsync.
    ''' </summary>
    Private Function OnBeginTaxiCompanyInfoQuery(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Return Me.BeginTaxiCompanyInfoQuery(csn, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Puts the String result at index 0 for the completion arguments.
    ''' </summary>
    Private Function OnEndTaxiCompanyInfoQuery(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTaxiCompanyInfoQuery(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Converts the completion state into TaxiCompanyInfoQueryCompletedEventArgs and raises the
    ''' event only when handlers exist.
    ''' </summary>
    Private Sub OnTaxiCompanyInfoQueryCompleted(ByVal state As Object)
        If (Not (Me.TaxiCompanyInfoQueryCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TaxiCompanyInfoQueryCompleted(Me, New VoiceBoxService.MainService.TaxiCompanyInfoQueryCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the company query with a Nothing userState.
    ''' </summary>
    Public Sub TaxiCompanyInfoQueryAsync(ByVal csn As Integer)
        Me.TaxiCompanyInfoQueryAsync(csn, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the three delegates on first use and hands them, with the one-element array {csn}, to
    ''' InvokeAsync.
    ''' </summary>
    Public Sub TaxiCompanyInfoQueryAsync(ByVal csn As Integer, ByVal userState As Object)
        If (Me.onBeginTaxiCompanyInfoQueryDelegate Is Nothing) Then
            Me.onBeginTaxiCompanyInfoQueryDelegate = AddressOf Me.OnBeginTaxiCompanyInfoQuery
        End If
        If (Me.onEndTaxiCompanyInfoQueryDelegate Is Nothing) Then
            Me.onEndTaxiCompanyInfoQueryDelegate = AddressOf Me.OnEndTaxiCompanyInfoQuery
        End If
        If (Me.onTaxiCompanyInfoQueryCompletedDelegate Is Nothing) Then
            Me.onTaxiCompanyInfoQueryCompletedDelegate = AddressOf Me.OnTaxiCompanyInfoQueryCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginTaxiCompanyInfoQueryDelegate, New Object() {csn}, Me.onEndTaxiCompanyInfoQueryDelegate, Me.onTaxiCompanyInfoQueryCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level delete. Its synchronous implementation keeps the plain name, since the public
    ''' overload below has different parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TaxiCompanyInfoDelete(ByVal request As VoiceBoxService.MainService.TaxiCompanyInfoDeleteRequest) As VoiceBoxService.MainService.TaxiCompanyInfoDeleteResponse Implements VoiceBoxService.MainService.MainServiceSoap.TaxiCompanyInfoDelete
        Return MyBase.Channel.TaxiCompanyInfoDelete(request)
    End Function
    
    ''' <summary>
    ''' Builds a delete request from csn and ctcrStr and returns the response's result string;
    ''' ctcrStr is copied as given, Nothing included.
    ''' </summary>
    Public Function TaxiCompanyInfoDelete(ByVal csn As Integer, ByVal ctcrStr As String) As String
        Dim inValue As VoiceBoxService.MainService.TaxiCompanyInfoDeleteRequest = New VoiceBoxService.MainService.TaxiCompanyInfoDeleteRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiCompanyInfoDeleteRequestBody()
        inValue.Body.csn = csn
        inValue.Body.ctcrStr = ctcrStr
        Dim retVal As VoiceBoxService.MainService.TaxiCompanyInfoDeleteResponse = CType(Me, VoiceBoxService.MainService.MainServiceSoap).TaxiCompanyInfoDelete(inValue)
        Return retVal.Body.TaxiCompanyInfoDeleteResult
    End Function
    
    ''' <summary>
    ''' Contract Begin member for the delete, forwarding the request to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiCompanyInfoDelete(ByVal request As VoiceBoxService.MainService.TaxiCompanyInfoDeleteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTaxiCompanyInfoDelete
        Return MyBase.Channel.BeginTaxiCompanyInfoDelete(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Plain-value Begin form for the delete; it routes through the interface to the member above.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiCompanyInfoDelete(ByVal csn As Integer, ByVal ctcrStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TaxiCompanyInfoDeleteRequest = New VoiceBoxService.MainService.TaxiCompanyInfoDeleteRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiCompanyInfoDeleteRequestBody()
        inValue.Body.csn = csn
        inValue.Body.ctcrStr = ctcrStr
        Return CType(Me, VoiceBoxService.MainService.MainServiceSoap).BeginTaxiCompanyInfoDelete(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed End implementation for the delete; it completes a call begun by either
    ''' BeginTaxiCompanyInfoDelete form and returns the full response message rather than just its
    ''' result string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndTaxiCompanyInfoDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiCompanyInfoDeleteResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTaxiCompanyInfoDelete
        Return MyBase.Channel.EndTaxiCompanyInfoDelete(result)
    End Function
    
End Class

' Wraps a SOAP service's alert-log operations in a WCF ClientBase proxy, so callers pass plain
' values and get back one result string. A flat-parameter call packs its arguments into a Request
' object with a fresh Body and casts Me to MainServiceSoap to reach the request-level contract
' member, which forwards to MyBase.Channel. It then returns only the result string from the
' response Body. Begin/End pairs pack and unpack the same way but split the call around an
' IAsyncResult, and End must receive the value returned by the matching Begin. The event-based
' Async methods pass an object array to ClientBase.InvokeAsync, which calls the OnBegin, OnEnd and
' OnCompleted helpers in that order; those helpers share only the lazily cached delegate fields
' and the slot order of that array.
Imports System.ServiceModel


Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    '''<remarks/>
    Public Function GetAlertLogByTid(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal tidList As String, ByVal startTime As ULong, ByVal endTime As ULong, ByVal alertTypeList As String) As String
        ' The Request and its Body are built fresh on every call, so nothing from an earlier call
        ' carries over; Body is assigned before any field is written because the six values are
        ' stored on it, not on the Request.
        Dim inValue As VoiceBoxService.MainService.GetAlertLogByTidRequest = New VoiceBoxService.MainService.GetAlertLogByTidRequest
        inValue.Body = New VoiceBoxService.MainService.GetAlertLogByTidRequestBody
        inValue.Body.centersn = centersn
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.tidList = tidList
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.alertTypeList = alertTypeList
        ' The cast calls the contract member that takes the whole request object, not this flat
        ' overload; the response comes back as a typed envelope rather than a string.
        Dim retVal As VoiceBoxService.MainService.GetAlertLogByTidResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetAlertLogByTid(inValue)
        ' Only the result string is handed back; everything else in the response envelope is
        ' dropped here.
        Return retVal.Body.GetAlertLogByTidResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetAlertLogByTid(ByVal request As VoiceBoxService.MainService.GetAlertLogByTidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetAlertLogByTid
        ' Implements the contract's Begin member: it starts the call on the channel and returns at
        ' once. The returned IAsyncResult must later go to the End method for this same operation,
        ' which is where a fault from the call is raised.
        Return MyBase.Channel.BeginGetAlertLogByTid(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetAlertLogByTid(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal tidList As String, ByVal startTime As ULong, ByVal endTime As ULong, ByVal alertTypeList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetAlertLogByTidRequest = New VoiceBoxService.MainService.GetAlertLogByTidRequest
        inValue.Body = New VoiceBoxService.MainService.GetAlertLogByTidRequestBody
        inValue.Body.centersn = centersn
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.tidList = tidList
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.alertTypeList = alertTypeList
        ' Same packing as the synchronous overload, but the request goes to the asynchronous
        ' contract member; callback runs when the reply arrives, and asyncState comes back as the
        ' AsyncState of the returned IAsyncResult.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetAlertLogByTid(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetAlertLogByTid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetAlertLogByTidResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetAlertLogByTid
        ' The name differs from EndGetAlertLogByTid because both take only an IAsyncResult, and
        ' Visual Basic cannot overload on return type alone. The Implements clause binds this
        ' method to the contract's EndGetAlertLogByTid, so any call through the interface lands
        ' here and gets the full response object.
        Return MyBase.Channel.EndGetAlertLogByTid(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetAlertLogByTid(ByVal result As System.IAsyncResult) As String
        ' The interface cast is required: a plain Me.EndGetAlertLogByTid(result) would bind to
        ' this same String-returning method and call itself without end, so the cast is the only
        ' route to the response-returning implementation.
        Dim retVal As VoiceBoxService.MainService.GetAlertLogByTidResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetAlertLogByTid(result)
        Return retVal.Body.GetAlertLogByTidResult
    End Function
    
    ''' <summary>
    ''' InvokeAsync calls this with the array built in GetAlertLogByTidAsync, and each slot is
    ''' unboxed by position, so that order and these indexes must agree. With {7, True, "a", 10UL,
    ''' 20UL, "b"}, slot 3 gives startTime 10 and slot 4 gives endTime 20; swapping those two slots
    ''' would not fail but would silently send the range reversed, while moving a string into a
    ''' numeric slot would fail the conversion.
    ''' </summary>
    Private Function OnBeginGetAlertLogByTid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim isTidLogin As Boolean = CType(inValues(1),Boolean)
        Dim tidList As String = CType(inValues(2),String)
        Dim startTime As ULong = CType(inValues(3),ULong)
        Dim endTime As ULong = CType(inValues(4),ULong)
        Dim alertTypeList As String = CType(inValues(5),String)
        Return Me.BeginGetAlertLogByTid(centersn, isTidLogin, tidList, startTime, endTime, alertTypeList, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the single string result in a one-element array; ClientBase carries this array as the
    ''' Results of the completion args, so the string travels as Results(0).
    ''' </summary>
    Private Function OnEndGetAlertLogByTid(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetAlertLogByTid(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Runs after the call finishes, with state holding the InvokeAsyncCompletedEventArgs that
    ''' ClientBase produced. GetAlertLogByTidCompletedEvent is the hidden backing field Visual Basic
    ''' creates for the GetAlertLogByTidCompleted event; if no handler is attached, it is Nothing
    ''' and the result, including any error, is dropped. Error and Cancelled are passed into the new
    ''' args, so a failed call is reported to handlers through the event, not thrown to the caller
    ''' of GetAlertLogByTidAsync.
    ''' </summary>
    Private Sub OnGetAlertLogByTidCompleted(ByVal state As Object)
        If (Not (Me.GetAlertLogByTidCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetAlertLogByTidCompleted(Me, New GetAlertLogByTidCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAlertLogByTidAsync(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal tidList As String, ByVal startTime As ULong, ByVal endTime As ULong, ByVal alertTypeList As String)
        ' Forwards with Nothing as userState, so handlers of the completed event cannot tell
        ' overlapping calls apart by UserState.
        Me.GetAlertLogByTidAsync(centersn, isTidLogin, tidList, startTime, endTime, alertTypeList, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAlertLogByTidAsync(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal tidList As String, ByVal startTime As ULong, ByVal endTime As ULong, ByVal alertTypeList As String, ByVal userState As Object)
        ' The three delegates are created on the first call and kept in fields of this instance;
        ' the Is Nothing checks skip recreating them, so later calls reuse the same delegates.
        If (Me.onBeginGetAlertLogByTidDelegate Is Nothing) Then
            Me.onBeginGetAlertLogByTidDelegate = AddressOf Me.OnBeginGetAlertLogByTid
        End If
        If (Me.onEndGetAlertLogByTidDelegate Is Nothing) Then
            Me.onEndGetAlertLogByTidDelegate = AddressOf Me.OnEndGetAlertLogByTid
        End If
        If (Me.onGetAlertLogByTidCompletedDelegate Is Nothing) Then
            Me.onGetAlertLogByTidCompletedDelegate = AddressOf Me.OnGetAlertLogByTidCompleted
        End If
        ' InvokeAsync calls the begin delegate with the argument array, then the end delegate once
        ' the reply arrives, then the completed delegate with the resulting
        ' InvokeAsyncCompletedEventArgs as its state. This array's order is what
        ' OnBeginGetAlertLogByTid reads back, from centersn in slot 0 to alertTypeList in slot 5.
        MyBase.InvokeAsync(Me.onBeginGetAlertLogByTidDelegate, New Object() {centersn, isTidLogin, tidList, startTime, endTime, alertTypeList}, Me.onEndGetAlertLogByTidDelegate, Me.onGetAlertLogByTidCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetAlertLogByVnoForZenriRen(ByVal request As VoiceBoxService.MainService.GetAlertLogByVnoForZenriRenRequest) As VoiceBoxService.MainService.GetAlertLogByVnoForZenriRenResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetAlertLogByVnoForZenriRen
        ' Request-level synchronous contract member; the flat overload below reaches it through
        ' the interface cast, and it passes the request straight to the channel with no checks on
        ' this side.
        Return MyBase.Channel.GetAlertLogByVnoForZenriRen(request)
    End Function
    
    '''<remarks/>
    Public Function GetAlertLogByVnoForZenriRen(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal vnoList As String, ByVal startTime As ULong, ByVal endTime As ULong, ByVal alertTypeList As String) As String
        ' Mirrors the tid variant but fills vnoList where that one fills tidList; the other five
        ' values go into Body fields of the same names.
        Dim inValue As VoiceBoxService.MainService.GetAlertLogByVnoForZenriRenRequest = New VoiceBoxService.MainService.GetAlertLogByVnoForZenriRenRequest
        inValue.Body = New VoiceBoxService.MainService.GetAlertLogByVnoForZenriRenRequestBody
        inValue.Body.centersn = centersn
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.vnoList = vnoList
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.alertTypeList = alertTypeList
        Dim retVal As VoiceBoxService.MainService.GetAlertLogByVnoForZenriRenResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetAlertLogByVnoForZenriRen(inValue)
        ' Returns only GetAlertLogByVnoForZenriRenResult; the rest of the response Body is
        ' discarded.
        Return retVal.Body.GetAlertLogByVnoForZenriRenResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetAlertLogByVnoForZenriRen(ByVal request As VoiceBoxService.MainService.GetAlertLogByVnoForZenriRenRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetAlertLogByVnoForZenriRen
        ' Implements the contract's Begin member, so both the flat Begin overload below and
        ' callers holding a ready-made request end up at the channel through here.
        Return MyBase.Channel.BeginGetAlertLogByVnoForZenriRen(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetAlertLogByVnoForZenriRen(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal vnoList As String, ByVal startTime As ULong, ByVal endTime As ULong, ByVal alertTypeList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' callback and asyncState are not put into the Body; they pass through untouched alongside
        ' the request.
        Dim inValue As VoiceBoxService.MainService.GetAlertLogByVnoForZenriRenRequest = New VoiceBoxService.MainService.GetAlertLogByVnoForZenriRenRequest
        inValue.Body = New VoiceBoxService.MainService.GetAlertLogByVnoForZenriRenRequestBody
        inValue.Body.centersn = centersn
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.vnoList = vnoList
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.alertTypeList = alertTypeList
        ' This returns at once, and the result is read with EndGetAlertLogByVnoForZenriRen
        ' using the returned IAsyncResult.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetAlertLogByVnoForZenriRen(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetAlertLogByVnoForZenriRen(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetAlertLogByVnoForZenriRenResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetAlertLogByVnoForZenriRen
        ' The name differs from the public EndGetAlertLogByVnoForZenriRen, which takes the
        ' same parameter and returns only the string.
        Return MyBase.Channel.EndGetAlertLogByVnoForZenriRen(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetAlertLogByVnoForZenriRen(ByVal result As System.IAsyncResult) As String
        ' Without the cast, this call would bind to this String-returning method itself and
        ' recurse without end; the cast reaches the renamed implementation that returns the full
        ' response.
        Dim retVal As VoiceBoxService.MainService.GetAlertLogByVnoForZenriRenResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetAlertLogByVnoForZenriRen(result)
        Return retVal.Body.GetAlertLogByVnoForZenriRenResult
    End Function
    
    ''' <summary>
    ''' Unboxes the six values and defers to the flat Begin overload, so the event-based path builds
    ''' its request exactly as the Begin path does.
    ''' </summary>
    Private Function OnBeginGetAlertLogByVnoForZenriRen(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The order 0 to 5 must match the array built in GetAlertLogByVnoForZenriRenAsync.
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim isTidLogin As Boolean = CType(inValues(1),Boolean)
        Dim vnoList As String = CType(inValues(2),String)
        Dim startTime As ULong = CType(inValues(3),ULong)
        Dim endTime As ULong = CType(inValues(4),ULong)
        Dim alertTypeList As String = CType(inValues(5),String)
        Return Me.BeginGetAlertLogByVnoForZenriRen(centersn, isTidLogin, vnoList, startTime, endTime, alertTypeList, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The one-element array becomes the Results of the completion args, with the string in slot 0.
    ''' </summary>
    Private Function OnEndGetAlertLogByVnoForZenriRen(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetAlertLogByVnoForZenriRen(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Same guard as the tid variant: with no handler attached, the backing field
    ''' GetAlertLogByVnoForZenriRenCompletedEvent is Nothing and no event is raised, so the reply
    ''' and any error go unseen.
    ''' </summary>
    Private Sub OnGetAlertLogByVnoForZenriRenCompleted(ByVal state As Object)
        If (Not (Me.GetAlertLogByVnoForZenriRenCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetAlertLogByVnoForZenriRenCompleted(Me, New GetAlertLogByVnoForZenriRenCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAlertLogByVnoForZenriRenAsync(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal vnoList As String, ByVal startTime As ULong, ByVal endTime As ULong, ByVal alertTypeList As String)
        ' Passes Nothing as userState, leaving UserState empty in the completed event.
        Me.GetAlertLogByVnoForZenriRenAsync(centersn, isTidLogin, vnoList, startTime, endTime, alertTypeList, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAlertLogByVnoForZenriRenAsync(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal vnoList As String, ByVal startTime As ULong, ByVal endTime As ULong, ByVal alertTypeList As String, ByVal userState As Object)
        ' Delegates are built lazily and cached per instance, so repeated calls reuse the same
        ' three.
        If (Me.onBeginGetAlertLogByVnoForZenriRenDelegate Is Nothing) Then
            Me.onBeginGetAlertLogByVnoForZenriRenDelegate = AddressOf Me.OnBeginGetAlertLogByVnoForZenriRen
        End If
        If (Me.onEndGetAlertLogByVnoForZenriRenDelegate Is Nothing) Then
            Me.onEndGetAlertLogByVnoForZenriRenDelegate = AddressOf Me.OnEndGetAlertLogByVnoForZenriRen
        End If
        If (Me.onGetAlertLogByVnoForZenriRenCompletedDelegate Is Nothing) Then
            Me.onGetAlertLogByVnoForZenriRenCompletedDelegate = AddressOf Me.OnGetAlertLogByVnoForZenriRenCompleted
        End If
        ' The order of this array is what OnBeginGetAlertLogByVnoForZenriRen unpacks by index.
        MyBase.InvokeAsync(Me.onBeginGetAlertLogByVnoForZenriRenDelegate, New Object() {centersn, isTidLogin, vnoList, startTime, endTime, alertTypeList}, Me.onEndGetAlertLogByVnoForZenriRenDelegate, Me.onGetAlertLogByVnoForZenriRenCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetAlertLog(ByVal request As VoiceBoxService.MainService.GetAlertLogRequest) As VoiceBoxService.MainService.GetAlertLogResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetAlertLog
        ' Request-level synchronous contract member for GetAlertLog; unlike the two reads above,
        ' its request carries no alertTypeList.
        Return MyBase.Channel.GetAlertLog(request)
    End Function
    
    '''<remarks/>
    Public Function GetAlertLog(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal vsnList As String, ByVal startTime As ULong, ByVal endTime As ULong) As String
        ' Only five values: vsnList takes the place of tidList or vnoList, and there is no
        ' alertTypeList to set.
        Dim inValue As VoiceBoxService.MainService.GetAlertLogRequest = New VoiceBoxService.MainService.GetAlertLogRequest
        inValue.Body = New VoiceBoxService.MainService.GetAlertLogRequestBody
        inValue.Body.centersn = centersn
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.vsnList = vsnList
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        Dim retVal As VoiceBoxService.MainService.GetAlertLogResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetAlertLog(inValue)
        ' The reply is reduced to GetAlertLogResult; the envelope around it is dropped.
        Return retVal.Body.GetAlertLogResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetAlertLog(ByVal request As VoiceBoxService.MainService.GetAlertLogRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetAlertLog
        ' Contract Begin member; it only starts the call on the channel, and EndGetAlertLog with
        ' the returned IAsyncResult collects the reply.
        Return MyBase.Channel.BeginGetAlertLog(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetAlertLog(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal vsnList As String, ByVal startTime As ULong, ByVal endTime As ULong, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Builds the same five-value request as the synchronous overload before starting the call.
        Dim inValue As VoiceBoxService.MainService.GetAlertLogRequest = New VoiceBoxService.MainService.GetAlertLogRequest
        inValue.Body = New VoiceBoxService.MainService.GetAlertLogRequestBody
        inValue.Body.centersn = centersn
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.vsnList = vsnList
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetAlertLog(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetAlertLog(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetAlertLogResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetAlertLog
        ' Renamed for the same reason as the other End implementations: the public EndGetAlertLog
        ' has the same parameter and differs only in return type.
        Return MyBase.Channel.EndGetAlertLog(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetAlertLog(ByVal result As System.IAsyncResult) As String
        ' The cast is needed to reach the renamed implementation; calling EndGetAlertLog directly
        ' here would call this method again.
        Dim retVal As VoiceBoxService.MainService.GetAlertLogResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetAlertLog(result)
        Return retVal.Body.GetAlertLogResult
    End Function
    
    ''' <summary>
    ''' Reads only slots 0 to 4. With {3, False, "x", 100UL, 200UL}, it yields centersn 3, vsnList
    ''' "x", startTime 100 and endTime 200; a sixth slot, if present, would be ignored rather than
    ''' rejected.
    ''' </summary>
    Private Function OnBeginGetAlertLog(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim isTidLogin As Boolean = CType(inValues(1),Boolean)
        Dim vsnList As String = CType(inValues(2),String)
        Dim startTime As ULong = CType(inValues(3),ULong)
        Dim endTime As ULong = CType(inValues(4),ULong)
        Return Me.BeginGetAlertLog(centersn, isTidLogin, vsnList, startTime, endTime, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packs the result string as the single element of Results for the completion args.
    ''' </summary>
    Private Function OnEndGetAlertLog(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetAlertLog(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetAlertLogCompleted only when a handler is attached; the backing field
    ''' GetAlertLogCompletedEvent is Nothing otherwise.
    ''' </summary>
    Private Sub OnGetAlertLogCompleted(ByVal state As Object)
        If (Not (Me.GetAlertLogCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetAlertLogCompleted(Me, New GetAlertLogCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAlertLogAsync(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal vsnList As String, ByVal startTime As ULong, ByVal endTime As ULong)
        ' Forwards with Nothing as userState.
        Me.GetAlertLogAsync(centersn, isTidLogin, vsnList, startTime, endTime, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAlertLogAsync(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal vsnList As String, ByVal startTime As ULong, ByVal endTime As ULong, ByVal userState As Object)
        ' Cached delegates: the Is Nothing checks create each one only on the first call through
        ' this instance.
        If (Me.onBeginGetAlertLogDelegate Is Nothing) Then
            Me.onBeginGetAlertLogDelegate = AddressOf Me.OnBeginGetAlertLog
        End If
        If (Me.onEndGetAlertLogDelegate Is Nothing) Then
            Me.onEndGetAlertLogDelegate = AddressOf Me.OnEndGetAlertLog
        End If
        If (Me.onGetAlertLogCompletedDelegate Is Nothing) Then
            Me.onGetAlertLogCompletedDelegate = AddressOf Me.OnGetAlertLogCompleted
        End If
        ' A five-slot array, ordered to match the indexes read in OnBeginGetAlertLog.
        MyBase.InvokeAsync(Me.onBeginGetAlertLogDelegate, New Object() {centersn, isTidLogin, vsnList, startTime, endTime}, Me.onEndGetAlertLogDelegate, Me.onGetAlertLogCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateAlertLogByTidDate(ByVal request As VoiceBoxService.MainService.UpdateAlertLogByTidDateRequest) As VoiceBoxService.MainService.UpdateAlertLogByTidDateResponse Implements VoiceBoxService.MainService.MainServiceSoap.UpdateAlertLogByTidDate
        ' Request-level synchronous contract member for the update; the request goes to the
        ' channel exactly as given.
        Return MyBase.Channel.UpdateAlertLogByTidDate(request)
    End Function
    
    '''<remarks/>
    Public Function UpdateAlertLogByTidDate(ByVal centersn As Integer, ByVal alStr As String) As String
        ' Only two values go into the request; alStr is sent as given, with no parsing or checks
        ' on this side.
        Dim inValue As VoiceBoxService.MainService.UpdateAlertLogByTidDateRequest = New VoiceBoxService.MainService.UpdateAlertLogByTidDateRequest
        inValue.Body = New VoiceBoxService.MainService.UpdateAlertLogByTidDateRequestBody
        inValue.Body.centersn = centersn
        inValue.Body.alStr = alStr
        Dim retVal As VoiceBoxService.MainService.UpdateAlertLogByTidDateResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).UpdateAlertLogByTidDate(inValue)
        ' The update's outcome comes back as a string, like the reads, taken from
        ' UpdateAlertLogByTidDateResult.
        Return retVal.Body.UpdateAlertLogByTidDateResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUpdateAlertLogByTidDate(ByVal request As VoiceBoxService.MainService.UpdateAlertLogByTidDateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginUpdateAlertLogByTidDate
        Return MyBase.Channel.BeginUpdateAlertLogByTidDate(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUpdateAlertLogByTidDate(ByVal centersn As Integer, ByVal alStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Packs centersn and alStr into a fresh Body and starts the call; the result is collected
        ' with EndUpdateAlertLogByTidDate.
        Dim inValue As VoiceBoxService.MainService.UpdateAlertLogByTidDateRequest = New VoiceBoxService.MainService.UpdateAlertLogByTidDateRequest
        inValue.Body = New VoiceBoxService.MainService.UpdateAlertLogByTidDateRequestBody
        inValue.Body.centersn = centersn
        inValue.Body.alStr = alStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginUpdateAlertLogByTidDate(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndUpdateAlertLogByTidDate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateAlertLogByTidDateResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndUpdateAlertLogByTidDate
        ' The name differs from EndUpdateAlertLogByTidDate because that method takes the same
        ' IAsyncResult and returns only the string.
        Return MyBase.Channel.EndUpdateAlertLogByTidDate(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndUpdateAlertLogByTidDate(ByVal result As System.IAsyncResult) As String
        ' The cast reaches the response-returning implementation; without it, this method would
        ' call itself.
        Dim retVal As VoiceBoxService.MainService.UpdateAlertLogByTidDateResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndUpdateAlertLogByTidDate(result)
        Return retVal.Body.UpdateAlertLogByTidDateResult
    End Function
    
    ''' <summary>
    ''' A two-slot array: {12, "s"} yields centersn 12 and alStr "s"; the order must match the array
    ''' built in UpdateAlertLogByTidDateAsync.
    ''' </summary>
    Private Function OnBeginUpdateAlertLogByTidDate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim alStr As String = CType(inValues(1),String)
        Return Me.BeginUpdateAlertLogByTidDate(centersn, alStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the update's result string as Results(0) for the completion args.
    ''' </summary>
    Private Function OnEndUpdateAlertLogByTidDate(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndUpdateAlertLogByTidDate(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises UpdateAlertLogByTidDateCompleted only when a handler exists; without one, the outcome
    ''' of the update, including any error, is not reported anywhere.
    ''' </summary>
    Private Sub OnUpdateAlertLogByTidDateCompleted(ByVal state As Object)
        If (Not (Me.UpdateAlertLogByTidDateCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent UpdateAlertLogByTidDateCompleted(Me, New UpdateAlertLogByTidDateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateAlertLogByTidDateAsync(ByVal centersn As Integer, ByVal alStr As String)
        ' Forwards with Nothing as userState.
        Me.UpdateAlertLogByTidDateAsync(centersn, alStr, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateAlertLogByTidDateAsync(ByVal centersn As Integer, ByVal alStr As String, ByVal userState As Object)
        ' Lazily creates and caches the three delegates for this instance.
        If (Me.onBeginUpdateAlertLogByTidDateDelegate Is Nothing) Then
            Me.onBeginUpdateAlertLogByTidDateDelegate = AddressOf Me.OnBeginUpdateAlertLogByTidDate
        End If
        If (Me.onEndUpdateAlertLogByTidDateDelegate Is Nothing) Then
            Me.onEndUpdateAlertLogByTidDateDelegate = AddressOf Me.OnEndUpdateAlertLogByTidDate
        End If
        If (Me.onUpdateAlertLogByTidDateCompletedDelegate Is Nothing) Then
            Me.onUpdateAlertLogByTidDateCompletedDelegate = AddressOf Me.OnUpdateAlertLogByTidDateCompleted
        End If
        ' Slot 0 holds centersn and slot 1 holds alStr, the order OnBeginUpdateAlertLogByTidDate
        ' reads them in.
        MyBase.InvokeAsync(Me.onBeginUpdateAlertLogByTidDateDelegate, New Object() {centersn, alStr}, Me.onEndUpdateAlertLogByTidDateDelegate, Me.onUpdateAlertLogByTidDateCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetLastestAlertLog(ByVal request As VoiceBoxService.MainService.GetLastestAlertLogRequest) As VoiceBoxService.MainService.GetLastestAlertLogResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetLastestAlertLog
        ' Request-level synchronous contract member; the flat overload below reaches it through
        ' the interface cast.
        Return MyBase.Channel.GetLastestAlertLog(request)
    End Function
    
    '''<remarks/>
    Public Function GetLastestAlertLog(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal interval As Integer) As String
        ' interval is an Integer here, while the other reads take ULong start and end times; it
        ' goes into the Body without any range check.
        Dim inValue As VoiceBoxService.MainService.GetLastestAlertLogRequest = New VoiceBoxService.MainService.GetLastestAlertLogRequest
        inValue.Body = New VoiceBoxService.MainService.GetLastestAlertLogRequestBody
        inValue.Body.centersn = centersn
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.interval = interval
        Dim retVal As VoiceBoxService.MainService.GetLastestAlertLogResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetLastestAlertLog(inValue)
        ' Returns GetLastestAlertLogResult alone from the response Body.
        Return retVal.Body.GetLastestAlertLogResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetLastestAlertLog(ByVal request As VoiceBoxService.MainService.GetLastestAlertLogRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetLastestAlertLog
        ' Contract Begin member; it starts the call on the channel and returns the handle
        ' EndGetLastestAlertLog needs.
        Return MyBase.Channel.BeginGetLastestAlertLog(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetLastestAlertLog(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal interval As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three-value packing as the synchronous overload, followed by the asynchronous
        ' contract call.
        Dim inValue As VoiceBoxService.MainService.GetLastestAlertLogRequest = New VoiceBoxService.MainService.GetLastestAlertLogRequest
        inValue.Body = New VoiceBoxService.MainService.GetLastestAlertLogRequestBody
        inValue.Body.centersn = centersn
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.interval = interval
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetLastestAlertLog(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetLastestAlertLog(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetLastestAlertLogResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetLastestAlertLog
        ' Renamed because the public EndGetLastestAlertLog has the same parameter and differs only
        ' in return type.
        Return MyBase.Channel.EndGetLastestAlertLog(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetLastestAlertLog(ByVal result As System.IAsyncResult) As String
        ' The cast selects the response-returning implementation; a direct call would resolve to
        ' this method and recurse.
        Dim retVal As VoiceBoxService.MainService.GetLastestAlertLogResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetLastestAlertLog(result)
        Return retVal.Body.GetLastestAlertLogResult
    End Function
    
    ''' <summary>
    ''' A three-slot array: {4, True, 60} yields centersn 4, isTidLogin True and interval 60, in the
    ''' order built for the event-based call.
    ''' </summary>
    Private Function OnBeginGetLastestAlertLog(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim isTidLogin As Boolean = CType(inValues(1),Boolean)
        Dim interval As Integer = CType(inValues(2),Integer)
        Return Me.BeginGetLastestAlertLog(centersn, isTidLogin, interval, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the result string as the single element of Results.
    ''' </summary>
    Private Function OnEndGetLastestAlertLog(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetLastestAlertLog(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetLastestAlertLogCompleted only when its backing field
    ''' GetLastestAlertLogCompletedEvent is not Nothing, so with no handler the reply and any error
    ''' are dropped.
    ''' </summary>
    Private Sub OnGetLastestAlertLogCompleted(ByVal state As Object)
        If (Not (Me.GetLastestAlertLogCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetLastestAlertLogCompleted(Me, New GetLastestAlertLogCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetLastestAlertLogAsync(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal interval As Integer)
        ' Forwards with Nothing as userState to the overload that also takes a user state.
        Me.GetLastestAlertLogAsync(centersn, isTidLogin, interval, Nothing)
    End Sub
    
End Class

' Wraps each remote operation of the MainServiceSoap contract in several calling styles over the
' channel that ClientBase holds for this client: a synchronous call, a Begin/End pair, and an
' event-based XxxAsync method. For every operation the flattened overloads copy their arguments
' into a new request Body, send it through the interface cast to the Channel-backed
' implementation, and return the single string result taken from the response Body. The
' event-based path runs through ClientBase.InvokeAsync. The caller's arguments are boxed into an
' Object array, an OnBegin callback unpacks them by index and calls the flattened Begin overload,
' an OnEnd callback wraps the flattened End result in a one-element array, and an OnCompleted
' callback raises the matching Completed event. The three callback delegates per operation are
' cached in instance fields on first use, and each End call needs the IAsyncResult returned by the
' Begin call of the same operation on the same client.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits Global.System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Runs as the operationCompleted callback of InvokeAsync, which hands it an
    ''' InvokeAsyncCompletedEventArgs as state. ClientBase posts this callback through the
    ''' AsyncOperation it captured when InvokeAsync was called, so handlers run on that caller's
    ''' synchronization context when one exists.
    ''' </summary>
    Private Sub OnGetGaoDeAddrByLngLatCompleted(ByVal state As Object)
        ' GetGaoDeAddrByLngLatCompletedEvent is the backing field VB keeps for the
        ' GetGaoDeAddrByLngLatCompleted event. When no handler is attached it is Nothing, and the
        ' outcome, including any error, is dropped without building the event args.
        If (Not (Me.GetGaoDeAddrByLngLatCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through unchanged. When the End step
            ' threw, Error carries the exception and Results is Nothing, so handlers should check
            ' Error before reading the result.
            RaiseEvent GetGaoDeAddrByLngLatCompleted(Me, New GetGaoDeAddrByLngLatCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards Nothing as userState, so handlers see Nothing in UserState and cannot use it to
    ''' tell overlapping calls apart.
    ''' </summary>
    Public Sub GetGaoDeAddrByLngLatAsync(ByVal lng As Decimal, ByVal lat As Decimal)
        Me.GetGaoDeAddrByLngLatAsync(lng, lat, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Returns without blocking. InvokeAsync calls the begin delegate with the boxed arguments,
    ''' calls the end delegate when the channel completes, then posts the completed delegate with
    ''' the outcome and this userState.
    ''' </summary>
    Public Sub GetGaoDeAddrByLngLatAsync(ByVal lng As Decimal, ByVal lat As Decimal, ByVal userState As Object)
        ' The three delegates are created on the first call and kept in instance fields, so later
        ' calls on the same client reuse them instead of allocating new ones.
        If (Me.onBeginGetGaoDeAddrByLngLatDelegate Is Nothing) Then
            Me.onBeginGetGaoDeAddrByLngLatDelegate = AddressOf Me.OnBeginGetGaoDeAddrByLngLat
        End If
        If (Me.onEndGetGaoDeAddrByLngLatDelegate Is Nothing) Then
            Me.onEndGetGaoDeAddrByLngLatDelegate = AddressOf Me.OnEndGetGaoDeAddrByLngLat
        End If
        If (Me.onGetGaoDeAddrByLngLatCompletedDelegate Is Nothing) Then
            Me.onGetGaoDeAddrByLngLatCompletedDelegate = AddressOf Me.OnGetGaoDeAddrByLngLatCompleted
        End If
        ' Arguments travel as an Object array in the order lng, lat, with both Decimal values
        ' boxed. The begin delegate receives this same array, so its slot order is fixed by this
        ' line.
        MyBase.InvokeAsync(Me.onBeginGetGaoDeAddrByLngLatDelegate, New Object() {lng, lat}, Me.onEndGetGaoDeAddrByLngLatDelegate, Me.onGetGaoDeAddrByLngLatCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Request/response form of the contract method; EditorBrowsable Advanced keeps it out of
    ''' default IntelliSense listings, leaving the flattened overload below as the usual entry
    ''' point.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetVehicleListInZones(ByVal request As VoiceBoxService.MainService.GetVehicleListInZonesRequest) As VoiceBoxService.MainService.GetVehicleListInZonesResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetVehicleListInZones
        ' ClientBase sets up the channel on first access to Channel, so the first operation made
        ' on a new client also creates its channel.
        Return MyBase.Channel.GetVehicleListInZones(request)
    End Function
    
    ''' <summary>
    ''' Copies each argument into a fresh request Body and blocks until the response string arrives.
    ''' Values are passed through as given, with no check on zoneNameList or on how startTime
    ''' relates to endTime.
    ''' </summary>
    Public Function GetVehicleListInZones(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal zoneNameList As String, ByVal isInAllAccount As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.GetVehicleListInZonesRequest = New VoiceBoxService.MainService.GetVehicleListInZonesRequest()
        inValue.Body = New VoiceBoxService.MainService.GetVehicleListInZonesRequestBody()
        inValue.Body.csn = csn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.zoneNameList = zoneNameList
        inValue.Body.isInAllAccount = isInAllAccount
        ' The interface cast reaches the request-based implementation above, which sends inValue
        ' over the channel; a fault or communication error is thrown from here to the caller.
        Dim retVal As VoiceBoxService.MainService.GetVehicleListInZonesResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetVehicleListInZones(inValue)
        ' The response is read through Body without a check, so a response whose Body is Nothing
        ' ends in a NullReferenceException here rather than a Nothing result.
        Return retVal.Body.GetVehicleListInZonesResult
    End Function
    
    ''' <summary>
    ''' Hands the prepared request and callback straight to the channel. The returned IAsyncResult
    ''' must later go to EndGetVehicleListInZones on this same client.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetVehicleListInZones(ByVal request As VoiceBoxService.MainService.GetVehicleListInZonesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetVehicleListInZones
        Return MyBase.Channel.BeginGetVehicleListInZones(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the same request as the synchronous overload and starts it. The callback fires on
    ''' completion, and asyncState comes back through IAsyncResult.AsyncState.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetVehicleListInZones(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal zoneNameList As String, ByVal isInAllAccount As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetVehicleListInZonesRequest = New VoiceBoxService.MainService.GetVehicleListInZonesRequest()
        inValue.Body = New VoiceBoxService.MainService.GetVehicleListInZonesRequestBody()
        inValue.Body.csn = csn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.zoneNameList = zoneNameList
        inValue.Body.isInAllAccount = isInAllAccount
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetVehicleListInZones(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Carries a different name because it takes the same IAsyncResult parameter as the flattened
    ''' EndGetVehicleListInZones, and VB cannot overload on return type alone. The flattened End
    ''' reaches it through the MainServiceSoap interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndGetVehicleListInZones(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetVehicleListInZonesResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetVehicleListInZones
        Return MyBase.Channel.EndGetVehicleListInZones(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetVehicleListInZones(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetVehicleListInZonesResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetVehicleListInZones(result)
        Return retVal.Body.GetVehicleListInZonesResult
    End Function
    
    ''' <summary>
    ''' Begin callback for InvokeAsync that reads the argument array by fixed index, so the order
    ''' must match the array built in GetVehicleListInZonesAsync. For example,
    ''' GetVehicleListInZonesAsync(7, 100UL, 200UL, "A", True) packs {7, 100UL, 200UL, "A", True},
    ''' read here as csn 7, startTime 100, endTime 200, zoneNameList "A" and isInAllAccount True.
    ''' </summary>
    Private Function OnBeginGetVehicleListInZones(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' CType from Object under Option Strict converts through the VB conversion routines, so a
        ' slot holding Nothing becomes zero for numbers and False for Boolean instead of throwing.
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim startTime As ULong = CType(inValues(1),ULong)
        Dim endTime As ULong = CType(inValues(2),ULong)
        Dim zoneNameList As String = CType(inValues(3),String)
        Dim isInAllAccount As Boolean = CType(inValues(4),Boolean)
        Return Me.BeginGetVehicleListInZones(csn, startTime, endTime, zoneNameList, isInAllAccount, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End callback that wraps the string in a one-element array, which InvokeAsync hands to the
    ''' completed callback as e.Results.
    ''' </summary>
    Private Function OnEndGetVehicleListInZones(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetVehicleListInZones(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetVehicleListInZonesCompleted only when a handler is attached; otherwise the result
    ''' and any error are discarded.
    ''' </summary>
    Private Sub OnGetVehicleListInZonesCompleted(ByVal state As Object)
        If (Not (Me.GetVehicleListInZonesCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetVehicleListInZonesCompleted(Me, New GetVehicleListInZonesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Sub GetVehicleListInZonesAsync(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal zoneNameList As String, ByVal isInAllAccount As Boolean)
        Me.GetVehicleListInZonesAsync(csn, startTime, endTime, zoneNameList, isInAllAccount, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' The outcome arrives through GetVehicleListInZonesCompleted, not as a return value. Each call
    ''' carries its own userState through InvokeAsync, so several calls may be pending at once on
    ''' one client.
    ''' </summary>
    Public Sub GetVehicleListInZonesAsync(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal zoneNameList As String, ByVal isInAllAccount As Boolean, ByVal userState As Object)
        If (Me.onBeginGetVehicleListInZonesDelegate Is Nothing) Then
            Me.onBeginGetVehicleListInZonesDelegate = AddressOf Me.OnBeginGetVehicleListInZones
        End If
        If (Me.onEndGetVehicleListInZonesDelegate Is Nothing) Then
            Me.onEndGetVehicleListInZonesDelegate = AddressOf Me.OnEndGetVehicleListInZones
        End If
        If (Me.onGetVehicleListInZonesCompletedDelegate Is Nothing) Then
            Me.onGetVehicleListInZonesCompletedDelegate = AddressOf Me.OnGetVehicleListInZonesCompleted
        End If
        ' The order csn, startTime, endTime, zoneNameList, isInAllAccount is what
        ' OnBeginGetVehicleListInZones reads by index; adding or reordering a slot here needs the
        ' same change there.
        MyBase.InvokeAsync(Me.onBeginGetVehicleListInZonesDelegate, New Object() {csn, startTime, endTime, zoneNameList, isInAllAccount}, Me.onEndGetVehicleListInZonesDelegate, Me.onGetVehicleListInZonesCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' The request only wraps the call and carries an empty Body, since this operation takes no
    ''' input.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetCurrentUrl(ByVal request As VoiceBoxService.MainService.GetCurrentUrlRequest) As VoiceBoxService.MainService.GetCurrentUrlResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetCurrentUrl
        Return MyBase.Channel.GetCurrentUrl(request)
    End Function
    
    ''' <summary>
    ''' Takes no arguments but still sends a request with a new, empty Body, then returns the result
    ''' string from the response Body.
    ''' </summary>
    Public Function GetCurrentUrl() As String
        Dim inValue As VoiceBoxService.MainService.GetCurrentUrlRequest = New VoiceBoxService.MainService.GetCurrentUrlRequest()
        inValue.Body = New VoiceBoxService.MainService.GetCurrentUrlRequestBody()
        Dim retVal As VoiceBoxService.MainService.GetCurrentUrlResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetCurrentUrl(inValue)
        Return retVal.Body.GetCurrentUrlResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetCurrentUrl(ByVal request As VoiceBoxService.MainService.GetCurrentUrlRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetCurrentUrl
        Return MyBase.Channel.BeginGetCurrentUrl(request, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetCurrentUrl(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetCurrentUrlRequest = New VoiceBoxService.MainService.GetCurrentUrlRequest()
        inValue.Body = New VoiceBoxService.MainService.GetCurrentUrlRequestBody()
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetCurrentUrl(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndGetCurrentUrl(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetCurrentUrlResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetCurrentUrl
        Return MyBase.Channel.EndGetCurrentUrl(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetCurrentUrl(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetCurrentUrlResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetCurrentUrl(result)
        Return retVal.Body.GetCurrentUrlResult
    End Function
    
    ''' <summary>
    ''' Ignores inValues entirely, which is why GetCurrentUrlAsync can pass Nothing as the argument
    ''' array.
    ''' </summary>
    Private Function OnBeginGetCurrentUrl(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginGetCurrentUrl(callback, asyncState)
    End Function
    
    Private Function OnEndGetCurrentUrl(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetCurrentUrl(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetCurrentUrlCompleted only when a handler is attached; e.Results then holds the
    ''' one-element array built in OnEndGetCurrentUrl.
    ''' </summary>
    Private Sub OnGetCurrentUrlCompleted(ByVal state As Object)
        If (Not (Me.GetCurrentUrlCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetCurrentUrlCompleted(Me, New GetCurrentUrlCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Sub GetCurrentUrlAsync()
        Me.GetCurrentUrlAsync(CType(Nothing,Object))
    End Sub
    
    Public Sub GetCurrentUrlAsync(ByVal userState As Object)
        If (Me.onBeginGetCurrentUrlDelegate Is Nothing) Then
            Me.onBeginGetCurrentUrlDelegate = AddressOf Me.OnBeginGetCurrentUrl
        End If
        If (Me.onEndGetCurrentUrlDelegate Is Nothing) Then
            Me.onEndGetCurrentUrlDelegate = AddressOf Me.OnEndGetCurrentUrl
        End If
        If (Me.onGetCurrentUrlCompletedDelegate Is Nothing) Then
            Me.onGetCurrentUrlCompletedDelegate = AddressOf Me.OnGetCurrentUrlCompleted
        End If
        ' Passes Nothing instead of an argument array, because the operation has no input and
        ' OnBeginGetCurrentUrl never reads it.
        MyBase.InvokeAsync(Me.onBeginGetCurrentUrlDelegate, Nothing, Me.onEndGetCurrentUrlDelegate, Me.onGetCurrentUrlCompletedDelegate, userState)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetRoadTransReport(ByVal request As VoiceBoxService.MainService.GetRoadTransReportRequest) As VoiceBoxService.MainService.GetRoadTransReportResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetRoadTransReport
        Return MyBase.Channel.GetRoadTransReport(request)
    End Function
    
    ''' <summary>
    ''' Copies csn, tidListStr, stUlong and etUlong unchanged into a new request Body and blocks for
    ''' the result string. tidListStr is sent as the single string given, with no parsing here.
    ''' </summary>
    Public Function GetRoadTransReport(ByVal csn As Integer, ByVal tidListStr As String, ByVal stUlong As ULong, ByVal etUlong As ULong) As String
        Dim inValue As VoiceBoxService.MainService.GetRoadTransReportRequest = New VoiceBoxService.MainService.GetRoadTransReportRequest()
        inValue.Body = New VoiceBoxService.MainService.GetRoadTransReportRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidListStr = tidListStr
        inValue.Body.stUlong = stUlong
        inValue.Body.etUlong = etUlong
        Dim retVal As VoiceBoxService.MainService.GetRoadTransReportResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetRoadTransReport(inValue)
        Return retVal.Body.GetRoadTransReportResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetRoadTransReport(ByVal request As VoiceBoxService.MainService.GetRoadTransReportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetRoadTransReport
        Return MyBase.Channel.BeginGetRoadTransReport(request, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetRoadTransReport(ByVal csn As Integer, ByVal tidListStr As String, ByVal stUlong As ULong, ByVal etUlong As ULong, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetRoadTransReportRequest = New VoiceBoxService.MainService.GetRoadTransReportRequest()
        inValue.Body = New VoiceBoxService.MainService.GetRoadTransReportRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidListStr = tidListStr
        inValue.Body.stUlong = stUlong
        inValue.Body.etUlong = etUlong
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetRoadTransReport(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndGetRoadTransReport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetRoadTransReportResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetRoadTransReport
        Return MyBase.Channel.EndGetRoadTransReport(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetRoadTransReport(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetRoadTransReportResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetRoadTransReport(result)
        Return retVal.Body.GetRoadTransReportResult
    End Function
    
    ''' <summary>
    ''' Reads slots 0 to 3 as csn, tidListStr, stUlong and etUlong, matching the array built in
    ''' GetRoadTransReportAsync. For instance, {5, "t", 10UL, 20UL} starts a call with csn 5,
    ''' tidListStr "t", stUlong 10 and etUlong 20.
    ''' </summary>
    Private Function OnBeginGetRoadTransReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        ' CType of a Nothing slot to String gives Nothing, which is then sent as the tidListStr
        ' value.
        Dim tidListStr As String = CType(inValues(1),String)
        Dim stUlong As ULong = CType(inValues(2),ULong)
        Dim etUlong As ULong = CType(inValues(3),ULong)
        Return Me.BeginGetRoadTransReport(csn, tidListStr, stUlong, etUlong, callback, asyncState)
    End Function
    
    Private Function OnEndGetRoadTransReport(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetRoadTransReport(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetRoadTransReportCompleted only when a handler is attached; without one, the report
    ''' string or error is dropped.
    ''' </summary>
    Private Sub OnGetRoadTransReportCompleted(ByVal state As Object)
        If (Not (Me.GetRoadTransReportCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetRoadTransReportCompleted(Me, New GetRoadTransReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Sub GetRoadTransReportAsync(ByVal csn As Integer, ByVal tidListStr As String, ByVal stUlong As ULong, ByVal etUlong As ULong)
        Me.GetRoadTransReportAsync(csn, tidListStr, stUlong, etUlong, CType(Nothing,Object))
    End Sub
    
    Public Sub GetRoadTransReportAsync(ByVal csn As Integer, ByVal tidListStr As String, ByVal stUlong As ULong, ByVal etUlong As ULong, ByVal userState As Object)
        If (Me.onBeginGetRoadTransReportDelegate Is Nothing) Then
            Me.onBeginGetRoadTransReportDelegate = AddressOf Me.OnBeginGetRoadTransReport
        End If
        If (Me.onEndGetRoadTransReportDelegate Is Nothing) Then
            Me.onEndGetRoadTransReportDelegate = AddressOf Me.OnEndGetRoadTransReport
        End If
        If (Me.onGetRoadTransReportCompletedDelegate Is Nothing) Then
            Me.onGetRoadTransReportCompletedDelegate = AddressOf Me.OnGetRoadTransReportCompleted
        End If
        ' The four-element array order csn, tidListStr, stUlong, etUlong is the one
        ' OnBeginGetRoadTransReport expects.
        MyBase.InvokeAsync(Me.onBeginGetRoadTransReportDelegate, New Object() {csn, tidListStr, stUlong, etUlong}, Me.onEndGetRoadTransReportDelegate, Me.onGetRoadTransReportCompletedDelegate, userState)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RoadOrdersSave(ByVal request As VoiceBoxService.MainService.RoadOrdersSaveRequest) As VoiceBoxService.MainService.RoadOrdersSaveResponse Implements VoiceBoxService.MainService.MainServiceSoap.RoadOrdersSave
        Return MyBase.Channel.RoadOrdersSave(request)
    End Function
    
    ''' <summary>
    ''' Copies csn, orderName, zoneSnList and avoideSnList into the request body and returns
    ''' whatever string the service sends back. No argument is checked or trimmed on this side.
    ''' </summary>
    Public Function RoadOrdersSave(ByVal csn As Integer, ByVal orderName As String, ByVal zoneSnList As String, ByVal avoideSnList As String) As String
        Dim inValue As VoiceBoxService.MainService.RoadOrdersSaveRequest = New VoiceBoxService.MainService.RoadOrdersSaveRequest()
        inValue.Body = New VoiceBoxService.MainService.RoadOrdersSaveRequestBody()
        inValue.Body.csn = csn
        inValue.Body.orderName = orderName
        inValue.Body.zoneSnList = zoneSnList
        inValue.Body.avoideSnList = avoideSnList
        Dim retVal As VoiceBoxService.MainService.RoadOrdersSaveResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).RoadOrdersSave(inValue)
        Return retVal.Body.RoadOrdersSaveResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginRoadOrdersSave(ByVal request As VoiceBoxService.MainService.RoadOrdersSaveRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginRoadOrdersSave
        Return MyBase.Channel.BeginRoadOrdersSave(request, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginRoadOrdersSave(ByVal csn As Integer, ByVal orderName As String, ByVal zoneSnList As String, ByVal avoideSnList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.RoadOrdersSaveRequest = New VoiceBoxService.MainService.RoadOrdersSaveRequest()
        inValue.Body = New VoiceBoxService.MainService.RoadOrdersSaveRequestBody()
        inValue.Body.csn = csn
        inValue.Body.orderName = orderName
        inValue.Body.zoneSnList = zoneSnList
        inValue.Body.avoideSnList = avoideSnList
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginRoadOrdersSave(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndRoadOrdersSave(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.RoadOrdersSaveResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndRoadOrdersSave
        Return MyBase.Channel.EndRoadOrdersSave(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndRoadOrdersSave(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.RoadOrdersSaveResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndRoadOrdersSave(result)
        Return retVal.Body.RoadOrdersSaveResult
    End Function
    
    ''' <summary>
    ''' Unpacks slots 0 to 3 in the order RoadOrdersSaveAsync packs them: csn, orderName,
    ''' zoneSnList, avoideSnList.
    ''' </summary>
    Private Function OnBeginRoadOrdersSave(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim orderName As String = CType(inValues(1),String)
        Dim zoneSnList As String = CType(inValues(2),String)
        Dim avoideSnList As String = CType(inValues(3),String)
        Return Me.BeginRoadOrdersSave(csn, orderName, zoneSnList, avoideSnList, callback, asyncState)
    End Function
    
    Private Function OnEndRoadOrdersSave(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndRoadOrdersSave(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises RoadOrdersSaveCompleted only when a handler is attached. A failed save is reported
    ''' only through e.Error there, and this code does not retry it.
    ''' </summary>
    Private Sub OnRoadOrdersSaveCompleted(ByVal state As Object)
        If (Not (Me.RoadOrdersSaveCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent RoadOrdersSaveCompleted(Me, New RoadOrdersSaveCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Sub RoadOrdersSaveAsync(ByVal csn As Integer, ByVal orderName As String, ByVal zoneSnList As String, ByVal avoideSnList As String)
        Me.RoadOrdersSaveAsync(csn, orderName, zoneSnList, avoideSnList, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Returns at once. Each call starts its own save request, so calling it twice sends two saves.
    ''' </summary>
    Public Sub RoadOrdersSaveAsync(ByVal csn As Integer, ByVal orderName As String, ByVal zoneSnList As String, ByVal avoideSnList As String, ByVal userState As Object)
        If (Me.onBeginRoadOrdersSaveDelegate Is Nothing) Then
            Me.onBeginRoadOrdersSaveDelegate = AddressOf Me.OnBeginRoadOrdersSave
        End If
        If (Me.onEndRoadOrdersSaveDelegate Is Nothing) Then
            Me.onEndRoadOrdersSaveDelegate = AddressOf Me.OnEndRoadOrdersSave
        End If
        If (Me.onRoadOrdersSaveCompletedDelegate Is Nothing) Then
            Me.onRoadOrdersSaveCompletedDelegate = AddressOf Me.OnRoadOrdersSaveCompleted
        End If
        ' The array order csn, orderName, zoneSnList, avoideSnList must match what
        ' OnBeginRoadOrdersSave reads.
        MyBase.InvokeAsync(Me.onBeginRoadOrdersSaveDelegate, New Object() {csn, orderName, zoneSnList, avoideSnList}, Me.onEndRoadOrdersSaveDelegate, Me.onRoadOrdersSaveCompletedDelegate, userState)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_RoadOrdersQuery(ByVal request As VoiceBoxService.MainService.RoadOrdersQueryRequest) As VoiceBoxService.MainService.RoadOrdersQueryResponse Implements VoiceBoxService.MainService.MainServiceSoap.RoadOrdersQuery
        Return MyBase.Channel.RoadOrdersQuery(request)
    End Function
    
    ''' <summary>
    ''' Sends csn as the only request field and returns the result string from the response Body.
    ''' </summary>
    Public Function RoadOrdersQuery(ByVal csn As Integer) As String
        Dim inValue As VoiceBoxService.MainService.RoadOrdersQueryRequest = New VoiceBoxService.MainService.RoadOrdersQueryRequest()
        inValue.Body = New VoiceBoxService.MainService.RoadOrdersQueryRequestBody()
        inValue.Body.csn = csn
        ' The interface cast is required here, because the class exposes no member named
        ' RoadOrdersQuery that takes a request object.
        Dim retVal As VoiceBoxService.MainService.RoadOrdersQueryResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).RoadOrdersQuery(inValue)
        Return retVal.Body.RoadOrdersQueryResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_BeginRoadOrdersQuery(ByVal request As VoiceBoxService.MainService.RoadOrdersQueryRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginRoadOrdersQuery
        Return MyBase.Channel.BeginRoadOrdersQuery(request, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginRoadOrdersQuery(ByVal csn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.RoadOrdersQueryRequest = New VoiceBoxService.MainService.RoadOrdersQueryRequest()
        inValue.Body = New VoiceBoxService.MainService.RoadOrdersQueryRequestBody()
        inValue.Body.csn = csn
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginRoadOrdersQuery(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndRoadOrdersQuery(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.RoadOrdersQueryResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndRoadOrdersQuery
        Return MyBase.Channel.EndRoadOrdersQuery(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndRoadOrdersQuery(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.RoadOrdersQueryResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndRoadOrdersQuery(result)
        Return retVal.Body.RoadOrdersQueryResult
    End Function
    
    ''' <summary>
    ''' RoadOrdersQueryAsync always packs exactly one element, csn, so only slot 0 is read.
    ''' </summary>
    Private Function OnBeginRoadOrdersQuery(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Return Me.BeginRoadOrdersQuery(csn, callback, asyncState)
    End Function
    
    Private Function OnEndRoadOrdersQuery(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndRoadOrdersQuery(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises RoadOrdersQueryCompleted only when a handler is attached; e.Results then holds the
    ''' one-element array from OnEndRoadOrdersQuery.
    ''' </summary>
    Private Sub OnRoadOrdersQueryCompleted(ByVal state As Object)
        If (Not (Me.RoadOrdersQueryCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent RoadOrdersQueryCompleted(Me, New RoadOrdersQueryCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Sub RoadOrdersQueryAsync(ByVal csn As Integer)
        Me.RoadOrdersQueryAsync(csn, CType(Nothing,Object))
    End Sub
    
    Public Sub RoadOrdersQueryAsync(ByVal csn As Integer, ByVal userState As Object)
        If (Me.onBeginRoadOrdersQueryDelegate Is Nothing) Then
            Me.onBeginRoadOrdersQueryDelegate = AddressOf Me.OnBeginRoadOrdersQuery
        End If
        If (Me.onEndRoadOrdersQueryDelegate Is Nothing) Then
            Me.onEndRoadOrdersQueryDelegate = AddressOf Me.OnEndRoadOrdersQuery
        End If
        If (Me.onRoadOrdersQueryCompletedDelegate Is Nothing) Then
            Me.onRoadOrdersQueryCompletedDelegate = AddressOf Me.OnRoadOrdersQueryCompleted
        End If
        ' Boxes csn into a one-element array. The cached delegates connect this call to
        ' OnBeginRoadOrdersQuery, OnEndRoadOrdersQuery and OnRoadOrdersQueryCompleted.
        MyBase.InvokeAsync(Me.onBeginRoadOrdersQueryDelegate, New Object() {csn}, Me.onEndRoadOrdersQueryDelegate, Me.onRoadOrdersQueryCompletedDelegate, userState)
    End Sub
    
End Class

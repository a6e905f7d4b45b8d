' Exposes service operations in three call styles over WCF's ClientBase channel: a blocking call
' with plain arguments, a Begin/End pair based on IAsyncResult, and an event-based Async method.
' Plain arguments are copied into a generated request wrapper's Body. The wrapper goes through the
' interface member that forwards to MyBase.Channel, and the String result is read back from the
' response Body. The Async style hands ClientBase.InvokeAsync an Object array of arguments and
' three cached delegates. These unpack the array into a Begin call, wrap the End result in an
' array, and raise a typed completed event.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetPlanetDataByCenterSNVehicleSN(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetPlanetDataByCenterSNVehicleSNResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetPlanetDataByCenterSNVehicleSN
        ' This is the interface's End member for the planet-data-by-vehicle call, and it hands the
        ' IAsyncResult straight to the channel. A fault or communication error from the call is
        ' thrown here. Its public name differs from the interface member, so the String-returning
        ' EndGetPlanetDataByCenterSNVehicleSN below can take the shorter name.
        Return MyBase.Channel.EndGetPlanetDataByCenterSNVehicleSN(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetPlanetDataByCenterSNVehicleSN(ByVal result As System.IAsyncResult) As String
        ' The interface cast reaches the channel-forwarding member above. Calling
        ' Me.EndGetPlanetDataByCenterSNVehicleSN with this argument would bind to this same method
        ' and recurse. The result must be the IAsyncResult returned by the matching Begin call.
        Dim retVal As VoiceBoxService.MainService.GetPlanetDataByCenterSNVehicleSNResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetPlanetDataByCenterSNVehicleSN(result)
        ' Callers receive only the payload string; the response wrapper is discarded.
        Return retVal.Body.GetPlanetDataByCenterSNVehicleSNResult
    End Function
    
    ''' <summary>
    ''' This is the Begin delegate given to InvokeAsync, and it receives the Object array that
    ''' GetPlanetDataByCenterSNVehicleSNAsync built. Example: {7, 42, 100UL, 200UL, True, False,
    ''' False, True} gives centersn 7, vehicleSn 42, statTime 100, endTime 200, downloadZero True,
    ''' isReal False, isTidLogin False and isContainsInvalid True.
    ''' </summary>
    Private Function OnBeginGetPlanetDataByCenterSNVehicleSN(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim vehicleSn As Integer = CType(inValues(1),Integer)
        ' The time bounds were boxed as ULong when the array was built, so CType unboxes them back
        ' to ULong. If the array order changes there but these indexes do not, values of the same
        ' type are swapped without any error, such as statTime and endTime.
        Dim statTime As ULong = CType(inValues(2),ULong)
        Dim endTime As ULong = CType(inValues(3),ULong)
        ' Indexes 4 through 7 are all Boolean, so a mismatch between the packing order and these
        ' reads still casts cleanly and sends the wrong flag values.
        Dim downloadZero As Boolean = CType(inValues(4),Boolean)
        Dim isReal As Boolean = CType(inValues(5),Boolean)
        Dim isTidLogin As Boolean = CType(inValues(6),Boolean)
        Dim isContainsInvalid As Boolean = CType(inValues(7),Boolean)
        ' The callback and asyncState come from ClientBase, not from the caller. ClientBase's
        ' callback later runs the End delegate with the IAsyncResult returned here.
        Return Me.BeginGetPlanetDataByCenterSNVehicleSN(centersn, vehicleSn, statTime, endTime, downloadZero, isReal, isTidLogin, isContainsInvalid, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' This is the End delegate: it completes the call and boxes the String as a one-element array,
    ''' which ClientBase keeps as the Results of its completion args. An exception thrown by the End
    ''' call is caught by ClientBase and reported as Error instead.
    ''' </summary>
    Private Function OnEndGetPlanetDataByCenterSNVehicleSN(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetPlanetDataByCenterSNVehicleSN(result)
        ' The array always has length one, even when the service returns Nothing, so the result
        ' sits at index 0.
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' This is the completion delegate, which ClientBase posts through the AsyncOperation created
    ''' when the call started. Handlers therefore run on the SynchronizationContext that was current
    ''' when the Async method was called, such as a forms UI thread.
    ''' </summary>
    Private Sub OnGetPlanetDataByCenterSNVehicleSNCompleted(ByVal state As Object)
        ' GetPlanetDataByCenterSNVehicleSNCompletedEvent is the field VB creates behind the event.
        ' Testing it for Nothing skips building the args object when there are no subscribers.
        If (Not (Me.GetPlanetDataByCenterSNVehicleSNCompletedEvent) Is Nothing) Then
            ' ClientBase passes its own InvokeAsyncCompletedEventArgs as the Object state, so the
            ' state is cast back to that type to read its four fields.
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied unchanged into the
            ' operation-specific args type. The caller's userState comes back as UserState, which
            ' lets overlapping calls be told apart.
            RaiseEvent GetPlanetDataByCenterSNVehicleSNCompleted(Me, New GetPlanetDataByCenterSNVehicleSNCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPlanetDataByCenterSNVehicleSNAsync(ByVal centersn As Integer, ByVal vehicleSn As Integer, ByVal statTime As ULong, ByVal endTime As ULong, ByVal downloadZero As Boolean, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean)
        ' This shorthand passes Nothing as userState. Two overlapping calls started this way both
        ' report a Nothing UserState.
        Me.GetPlanetDataByCenterSNVehicleSNAsync(centersn, vehicleSn, statTime, endTime, downloadZero, isReal, isTidLogin, isContainsInvalid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPlanetDataByCenterSNVehicleSNAsync(ByVal centersn As Integer, ByVal vehicleSn As Integer, ByVal statTime As ULong, ByVal endTime As ULong, ByVal downloadZero As Boolean, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean, ByVal userState As Object)
        ' The three delegates are created on first use and then reused by every later call on this
        ' client instance. The Is Nothing checks only prevent reallocating them.
        If (Me.onBeginGetPlanetDataByCenterSNVehicleSNDelegate Is Nothing) Then
            Me.onBeginGetPlanetDataByCenterSNVehicleSNDelegate = AddressOf Me.OnBeginGetPlanetDataByCenterSNVehicleSN
        End If
        ' The End delegate must unwrap the same operation that the Begin delegate started, so the
        ' two are paired by operation name.
        If (Me.onEndGetPlanetDataByCenterSNVehicleSNDelegate Is Nothing) Then
            Me.onEndGetPlanetDataByCenterSNVehicleSNDelegate = AddressOf Me.OnEndGetPlanetDataByCenterSNVehicleSN
        End If
        If (Me.onGetPlanetDataByCenterSNVehicleSNCompletedDelegate Is Nothing) Then
            Me.onGetPlanetDataByCenterSNVehicleSNCompletedDelegate = AddressOf Me.OnGetPlanetDataByCenterSNVehicleSNCompleted
        End If
        ' The order of this array is the contract with OnBeginGetPlanetDataByCenterSNVehicleSN,
        ' which reads it back by index. InvokeAsync returns at once, and the result arrives only
        ' through the GetPlanetDataByCenterSNVehicleSNCompleted event.
        MyBase.InvokeAsync(Me.onBeginGetPlanetDataByCenterSNVehicleSNDelegate, New Object() {centersn, vehicleSn, statTime, endTime, downloadZero, isReal, isTidLogin, isContainsInvalid}, Me.onEndGetPlanetDataByCenterSNVehicleSNDelegate, Me.onGetPlanetDataByCenterSNVehicleSNCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetPlanetDataWithReport(ByVal request As VoiceBoxService.MainService.GetPlanetDataWithReportRequest) As VoiceBoxService.MainService.GetPlanetDataWithReportResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetPlanetDataWithReport
        ' This is the interface member for the blocking report call. The plain-argument overload
        ' below reaches the channel through it by means of an interface cast.
        Return MyBase.Channel.GetPlanetDataWithReport(request)
    End Function
    
    '''<remarks/>
    Public Function GetPlanetDataWithReport(ByVal centersn As Integer, ByVal vehicleSn As Integer, ByVal statTime As ULong, ByVal endTime As ULong, ByVal downloadZero As Boolean, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean) As String
        ' A new request wrapper and Body are created on each call. Every parameter is then copied
        ' into the Body field of the same name, so nothing is shared between calls.
        Dim inValue As VoiceBoxService.MainService.GetPlanetDataWithReportRequest = New VoiceBoxService.MainService.GetPlanetDataWithReportRequest()
        inValue.Body = New VoiceBoxService.MainService.GetPlanetDataWithReportRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.vehicleSn = vehicleSn
        ' statTime and endTime are sent exactly as given, with no range or ordering check on this
        ' side.
        inValue.Body.statTime = statTime
        inValue.Body.endTime = endTime
        inValue.Body.downloadZero = downloadZero
        inValue.Body.isReal = isReal
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.isContainsInvalid = isContainsInvalid
        ' The cast selects the request-taking interface member rather than this overload. The call
        ' blocks until the service replies or the channel throws a fault, timeout or communication
        ' exception.
        Dim retVal As VoiceBoxService.MainService.GetPlanetDataWithReportResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetPlanetDataWithReport(inValue)
        ' Only the report string is returned to the caller.
        Return retVal.Body.GetPlanetDataWithReportResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetPlanetDataWithReport(ByVal request As VoiceBoxService.MainService.GetPlanetDataWithReportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetPlanetDataWithReport
        ' This starts the report request on the channel without blocking. The callback and
        ' asyncState pass through unchanged, and the returned IAsyncResult must later be given to
        ' an End member.
        Return MyBase.Channel.BeginGetPlanetDataWithReport(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetPlanetDataWithReport(ByVal centersn As Integer, ByVal vehicleSn As Integer, ByVal statTime As ULong, ByVal endTime As ULong, ByVal downloadZero As Boolean, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Body mapping is the same as in the blocking overload. When the request gains or
        ' loses a field, both must be changed together.
        Dim inValue As VoiceBoxService.MainService.GetPlanetDataWithReportRequest = New VoiceBoxService.MainService.GetPlanetDataWithReportRequest()
        inValue.Body = New VoiceBoxService.MainService.GetPlanetDataWithReportRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.vehicleSn = vehicleSn
        inValue.Body.statTime = statTime
        inValue.Body.endTime = endTime
        inValue.Body.downloadZero = downloadZero
        inValue.Body.isReal = isReal
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.isContainsInvalid = isContainsInvalid
        ' The interface cast routes to the request-taking Begin member, which forwards to the
        ' channel.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetPlanetDataWithReport(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetPlanetDataWithReport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetPlanetDataWithReportResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetPlanetDataWithReport
        ' This completes the report call on the channel, where any fault raised during the request
        ' surfaces as an exception.
        Return MyBase.Channel.EndGetPlanetDataWithReport(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetPlanetDataWithReport(ByVal result As System.IAsyncResult) As String
        ' The interface cast is needed because this method and the interface member have different
        ' names. Calling Me.EndGetPlanetDataWithReport(result) here would resolve to this method
        ' itself.
        Dim retVal As VoiceBoxService.MainService.GetPlanetDataWithReportResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetPlanetDataWithReport(result)
        Return retVal.Body.GetPlanetDataWithReportResult
    End Function
    
    ''' <summary>
    ''' These reads unpack the eight boxed values in the order GetPlanetDataWithReportAsync packs
    ''' them. Example: {3, 9, 1000UL, 2000UL, False, True, True, False} gives centersn 3, vehicleSn
    ''' 9, statTime 1000, endTime 2000, downloadZero False, isReal True, isTidLogin True and
    ''' isContainsInvalid False.
    ''' </summary>
    Private Function OnBeginGetPlanetDataWithReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim vehicleSn As Integer = CType(inValues(1),Integer)
        Dim statTime As ULong = CType(inValues(2),ULong)
        Dim endTime As ULong = CType(inValues(3),ULong)
        Dim downloadZero As Boolean = CType(inValues(4),Boolean)
        Dim isReal As Boolean = CType(inValues(5),Boolean)
        Dim isTidLogin As Boolean = CType(inValues(6),Boolean)
        Dim isContainsInvalid As Boolean = CType(inValues(7),Boolean)
        ' This forwards to the plain-argument Begin overload, which builds the request and starts
        ' the channel call.
        Return Me.BeginGetPlanetDataWithReport(centersn, vehicleSn, statTime, endTime, downloadZero, isReal, isTidLogin, isContainsInvalid, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' This runs inside ClientBase's completion handling. It wraps the report string as the single
    ''' element of Results.
    ''' </summary>
    Private Function OnEndGetPlanetDataWithReport(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetPlanetDataWithReport(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' This raises GetPlanetDataWithReportCompleted from the state ClientBase supplies. When nobody
    ''' has subscribed, no args object is built.
    ''' </summary>
    Private Sub OnGetPlanetDataWithReportCompleted(ByVal state As Object)
        If (Not (Me.GetPlanetDataWithReportCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' On success, Results is the one-element array from OnEndGetPlanetDataWithReport. When
            ' Error is set, the result string should not be read.
            RaiseEvent GetPlanetDataWithReportCompleted(Me, New GetPlanetDataWithReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPlanetDataWithReportAsync(ByVal centersn As Integer, ByVal vehicleSn As Integer, ByVal statTime As ULong, ByVal endTime As ULong, ByVal downloadZero As Boolean, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean)
        ' This forwards all eight arguments unchanged, with Nothing as userState.
        Me.GetPlanetDataWithReportAsync(centersn, vehicleSn, statTime, endTime, downloadZero, isReal, isTidLogin, isContainsInvalid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPlanetDataWithReportAsync(ByVal centersn As Integer, ByVal vehicleSn As Integer, ByVal statTime As ULong, ByVal endTime As ULong, ByVal downloadZero As Boolean, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean, ByVal userState As Object)
        ' These delegates are cached per instance as in the other operations, and each is assigned
        ' only when still Nothing.
        If (Me.onBeginGetPlanetDataWithReportDelegate Is Nothing) Then
            Me.onBeginGetPlanetDataWithReportDelegate = AddressOf Me.OnBeginGetPlanetDataWithReport
        End If
        If (Me.onEndGetPlanetDataWithReportDelegate Is Nothing) Then
            Me.onEndGetPlanetDataWithReportDelegate = AddressOf Me.OnEndGetPlanetDataWithReport
        End If
        If (Me.onGetPlanetDataWithReportCompletedDelegate Is Nothing) Then
            Me.onGetPlanetDataWithReportCompletedDelegate = AddressOf Me.OnGetPlanetDataWithReportCompleted
        End If
        ' InvokeAsync calls OnBeginGetPlanetDataWithReport with this array, then
        ' OnEndGetPlanetDataWithReport, and then posts OnGetPlanetDataWithReportCompleted. The
        ' userState travels unchanged to the completed event.
        MyBase.InvokeAsync(Me.onBeginGetPlanetDataWithReportDelegate, New Object() {centersn, vehicleSn, statTime, endTime, downloadZero, isReal, isTidLogin, isContainsInvalid}, Me.onEndGetPlanetDataWithReportDelegate, Me.onGetPlanetDataWithReportCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetStopPointsReport(ByVal request As VoiceBoxService.MainService.GetStopPointsReportRequest) As VoiceBoxService.MainService.GetStopPointsReportResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetStopPointsReport
        ' This is the interface member for the stop-points report, and it forwards the wrapped
        ' request straight to the channel.
        Return MyBase.Channel.GetStopPointsReport(request)
    End Function
    
    '''<remarks/>
    Public Function GetStopPointsReport(ByVal centersn As Integer, ByVal tidList As String, ByVal statTime As ULong, ByVal endTime As ULong) As String
        ' This operation carries four Body fields, while the planet-data calls carry eight. A list
        ' string takes the place of the vehicle serial and the flags.
        Dim inValue As VoiceBoxService.MainService.GetStopPointsReportRequest = New VoiceBoxService.MainService.GetStopPointsReportRequest()
        inValue.Body = New VoiceBoxService.MainService.GetStopPointsReportRequestBody()
        inValue.Body.centersn = centersn
        ' tidList is sent as one string, and this side neither splits nor checks it.
        inValue.Body.tidList = tidList
        inValue.Body.statTime = statTime
        inValue.Body.endTime = endTime
        ' The interface cast reaches the channel-forwarding member, and the call blocks until a
        ' reply or an exception arrives.
        Dim retVal As VoiceBoxService.MainService.GetStopPointsReportResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetStopPointsReport(inValue)
        ' Only the result string is handed back to the caller.
        Return retVal.Body.GetStopPointsReportResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetStopPointsReport(ByVal request As VoiceBoxService.MainService.GetStopPointsReportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetStopPointsReport
        ' This starts the stop-points request on the channel. The returned IAsyncResult is later
        ' passed to EndGetStopPointsReport.
        Return MyBase.Channel.BeginGetStopPointsReport(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetStopPointsReport(ByVal centersn As Integer, ByVal tidList As String, ByVal statTime As ULong, ByVal endTime As ULong, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Body is filled the same way as in the blocking GetStopPointsReport overload, so
        ' changes to the request fields must be made in both places.
        Dim inValue As VoiceBoxService.MainService.GetStopPointsReportRequest = New VoiceBoxService.MainService.GetStopPointsReportRequest()
        inValue.Body = New VoiceBoxService.MainService.GetStopPointsReportRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.tidList = tidList
        inValue.Body.statTime = statTime
        inValue.Body.endTime = endTime
        ' The interface cast selects the request-taking Begin member rather than this overload.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetStopPointsReport(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetStopPointsReport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetStopPointsReportResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetStopPointsReport
        ' This finishes the stop-points call on the channel, and faults from the service are
        ' thrown from here.
        Return MyBase.Channel.EndGetStopPointsReport(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetStopPointsReport(ByVal result As System.IAsyncResult) As String
        ' The interface cast avoids binding back to this method, whose name differs from the
        ' interface member.
        Dim retVal As VoiceBoxService.MainService.GetStopPointsReportResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetStopPointsReport(result)
        Return retVal.Body.GetStopPointsReportResult
    End Function
    
    ''' <summary>
    ''' These reads unpack the array in the order GetStopPointsReportAsync packs it. Example: {5,
    ''' "x", 10UL, 20UL} gives centersn 5, tidList "x", statTime 10 and endTime 20.
    ''' </summary>
    Private Function OnBeginGetStopPointsReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        ' A boxed String casts back to String, and a Nothing element stays Nothing.
        Dim tidList As String = CType(inValues(1),String)
        Dim statTime As ULong = CType(inValues(2),ULong)
        Dim endTime As ULong = CType(inValues(3),ULong)
        Return Me.BeginGetStopPointsReport(centersn, tidList, statTime, endTime, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' This wraps the stop-points result as the single element of the Results array kept by
    ''' ClientBase.
    ''' </summary>
    Private Function OnEndGetStopPointsReport(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetStopPointsReport(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' This raises GetStopPointsReportCompleted only when the event has handlers.
    ''' </summary>
    Private Sub OnGetStopPointsReportCompleted(ByVal state As Object)
        If (Not (Me.GetStopPointsReportCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' The caller's userState comes back unchanged as UserState.
            RaiseEvent GetStopPointsReportCompleted(Me, New GetStopPointsReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetStopPointsReportAsync(ByVal centersn As Integer, ByVal tidList As String, ByVal statTime As ULong, ByVal endTime As ULong)
        ' This forwards with Nothing as userState.
        Me.GetStopPointsReportAsync(centersn, tidList, statTime, endTime, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetStopPointsReportAsync(ByVal centersn As Integer, ByVal tidList As String, ByVal statTime As ULong, ByVal endTime As ULong, ByVal userState As Object)
        ' The three stop-points delegates are built on the first Async call and reused after that.
        If (Me.onBeginGetStopPointsReportDelegate Is Nothing) Then
            Me.onBeginGetStopPointsReportDelegate = AddressOf Me.OnBeginGetStopPointsReport
        End If
        If (Me.onEndGetStopPointsReportDelegate Is Nothing) Then
            Me.onEndGetStopPointsReportDelegate = AddressOf Me.OnEndGetStopPointsReport
        End If
        If (Me.onGetStopPointsReportCompletedDelegate Is Nothing) Then
            Me.onGetStopPointsReportCompletedDelegate = AddressOf Me.OnGetStopPointsReportCompleted
        End If
        ' The four positions in this array must match the indexes read in
        ' OnBeginGetStopPointsReport.
        MyBase.InvokeAsync(Me.onBeginGetStopPointsReportDelegate, New Object() {centersn, tidList, statTime, endTime}, Me.onEndGetStopPointsReportDelegate, Me.onGetStopPointsReportCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateGroupByCenterSnGroupSn(ByVal request As VoiceBoxService.MainService.UpdateGroupByCenterSnGroupSnRequest) As VoiceBoxService.MainService.UpdateGroupByCenterSnGroupSnResponse Implements VoiceBoxService.MainService.MainServiceSoap.UpdateGroupByCenterSnGroupSn
        ' This is the interface member for the group update, and it forwards the wrapped request
        ' to the channel.
        Return MyBase.Channel.UpdateGroupByCenterSnGroupSn(request)
    End Function
    
    '''<remarks/>
    Public Function UpdateGroupByCenterSnGroupSn(ByVal centerSn As Integer, ByVal newGroupStr As String, ByVal isTidLogin As Boolean) As String
        ' The update request has three Body fields, each filled from the parameter of the same
        ' name.
        Dim inValue As VoiceBoxService.MainService.UpdateGroupByCenterSnGroupSnRequest = New VoiceBoxService.MainService.UpdateGroupByCenterSnGroupSnRequest()
        inValue.Body = New VoiceBoxService.MainService.UpdateGroupByCenterSnGroupSnRequestBody()
        inValue.Body.centerSn = centerSn
        ' newGroupStr is passed through as given, with no parsing or checking on this side.
        inValue.Body.newGroupStr = newGroupStr
        inValue.Body.isTidLogin = isTidLogin
        ' The call blocks until the service replies or the channel throws.
        Dim retVal As VoiceBoxService.MainService.UpdateGroupByCenterSnGroupSnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).UpdateGroupByCenterSnGroupSn(inValue)
        Return retVal.Body.UpdateGroupByCenterSnGroupSnResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUpdateGroupByCenterSnGroupSn(ByVal request As VoiceBoxService.MainService.UpdateGroupByCenterSnGroupSnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginUpdateGroupByCenterSnGroupSn
        ' This starts the group update on the channel. Its IAsyncResult goes to
        ' EndUpdateGroupByCenterSnGroupSn.
        Return MyBase.Channel.BeginUpdateGroupByCenterSnGroupSn(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUpdateGroupByCenterSnGroupSn(ByVal centerSn As Integer, ByVal newGroupStr As String, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Body is built the same way as in the blocking UpdateGroupByCenterSnGroupSn overload.
        Dim inValue As VoiceBoxService.MainService.UpdateGroupByCenterSnGroupSnRequest = New VoiceBoxService.MainService.UpdateGroupByCenterSnGroupSnRequest()
        inValue.Body = New VoiceBoxService.MainService.UpdateGroupByCenterSnGroupSnRequestBody()
        inValue.Body.centerSn = centerSn
        inValue.Body.newGroupStr = newGroupStr
        inValue.Body.isTidLogin = isTidLogin
        ' The interface cast routes to the request-taking Begin member.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginUpdateGroupByCenterSnGroupSn(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndUpdateGroupByCenterSnGroupSn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateGroupByCenterSnGroupSnResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndUpdateGroupByCenterSnGroupSn
        ' This completes the group update on the channel, where any service fault surfaces as an
        ' exception.
        Return MyBase.Channel.EndUpdateGroupByCenterSnGroupSn(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndUpdateGroupByCenterSnGroupSn(ByVal result As System.IAsyncResult) As String
        ' The call goes through the interface cast because calling the String overload by name
        ' would recurse.
        Dim retVal As VoiceBoxService.MainService.UpdateGroupByCenterSnGroupSnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndUpdateGroupByCenterSnGroupSn(result)
        Return retVal.Body.UpdateGroupByCenterSnGroupSnResult
    End Function
    
    ''' <summary>
    ''' These reads unpack the array in the order UpdateGroupByCenterSnGroupSnAsync packs it.
    ''' Example: {4, "g", True} gives centerSn 4, newGroupStr "g" and isTidLogin True.
    ''' </summary>
    Private Function OnBeginUpdateGroupByCenterSnGroupSn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centerSn As Integer = CType(inValues(0),Integer)
        Dim newGroupStr As String = CType(inValues(1),String)
        Dim isTidLogin As Boolean = CType(inValues(2),Boolean)
        Return Me.BeginUpdateGroupByCenterSnGroupSn(centerSn, newGroupStr, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' This boxes the update's result string as the one-element Results array.
    ''' </summary>
    Private Function OnEndUpdateGroupByCenterSnGroupSn(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndUpdateGroupByCenterSnGroupSn(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' This raises UpdateGroupByCenterSnGroupSnCompleted only when the event has subscribers.
    ''' </summary>
    Private Sub OnUpdateGroupByCenterSnGroupSnCompleted(ByVal state As Object)
        If (Not (Me.UpdateGroupByCenterSnGroupSnCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Error and Cancelled are copied through, so handlers must check them before using
            ' Results.
            RaiseEvent UpdateGroupByCenterSnGroupSnCompleted(Me, New UpdateGroupByCenterSnGroupSnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateGroupByCenterSnGroupSnAsync(ByVal centerSn As Integer, ByVal newGroupStr As String, ByVal isTidLogin As Boolean)
        ' This forwards the three arguments with Nothing as userState.
        Me.UpdateGroupByCenterSnGroupSnAsync(centerSn, newGroupStr, isTidLogin, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateGroupByCenterSnGroupSnAsync(ByVal centerSn As Integer, ByVal newGroupStr As String, ByVal isTidLogin As Boolean, ByVal userState As Object)
        ' The group-update delegates are created once per client instance and reused afterwards.
        If (Me.onBeginUpdateGroupByCenterSnGroupSnDelegate Is Nothing) Then
            Me.onBeginUpdateGroupByCenterSnGroupSnDelegate = AddressOf Me.OnBeginUpdateGroupByCenterSnGroupSn
        End If
        If (Me.onEndUpdateGroupByCenterSnGroupSnDelegate Is Nothing) Then
            Me.onEndUpdateGroupByCenterSnGroupSnDelegate = AddressOf Me.OnEndUpdateGroupByCenterSnGroupSn
        End If
        If (Me.onUpdateGroupByCenterSnGroupSnCompletedDelegate Is Nothing) Then
            Me.onUpdateGroupByCenterSnGroupSnCompletedDelegate = AddressOf Me.OnUpdateGroupByCenterSnGroupSnCompleted
        End If
        ' The order of this three-element array is the contract with
        ' OnBeginUpdateGroupByCenterSnGroupSn. The result is delivered only through the completed
        ' event.
        MyBase.InvokeAsync(Me.onBeginUpdateGroupByCenterSnGroupSnDelegate, New Object() {centerSn, newGroupStr, isTidLogin}, Me.onEndUpdateGroupByCenterSnGroupSnDelegate, Me.onUpdateGroupByCenterSnGroupSnCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function AddGroupByCenterSnGroupSn(ByVal request As VoiceBoxService.MainService.AddGroupByCenterSnGroupSnRequest) As VoiceBoxService.MainService.AddGroupByCenterSnGroupSnResponse Implements VoiceBoxService.MainService.MainServiceSoap.AddGroupByCenterSnGroupSn
        ' This is the interface member for adding a group, and it forwards the wrapped request to
        ' the channel.
        Return MyBase.Channel.AddGroupByCenterSnGroupSn(request)
    End Function
    
    '''<remarks/>
    Public Function AddGroupByCenterSnGroupSn(ByVal centerSn As Integer, ByVal newGroupStr As String, ByVal isTidLogin As Boolean) As String
        ' The add request's Body carries the same three fields as the update request, but it is a
        ' separate type sent to a different operation.
        Dim inValue As VoiceBoxService.MainService.AddGroupByCenterSnGroupSnRequest = New VoiceBoxService.MainService.AddGroupByCenterSnGroupSnRequest()
        inValue.Body = New VoiceBoxService.MainService.AddGroupByCenterSnGroupSnRequestBody()
        inValue.Body.centerSn = centerSn
        inValue.Body.newGroupStr = newGroupStr
        inValue.Body.isTidLogin = isTidLogin
        ' The interface cast reaches the channel-forwarding member, and the call blocks until a
        ' reply or an exception arrives.
        Dim retVal As VoiceBoxService.MainService.AddGroupByCenterSnGroupSnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).AddGroupByCenterSnGroupSn(inValue)
        Return retVal.Body.AddGroupByCenterSnGroupSnResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginAddGroupByCenterSnGroupSn(ByVal request As VoiceBoxService.MainService.AddGroupByCenterSnGroupSnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginAddGroupByCenterSnGroupSn
        ' This starts the add-group request on the channel. The returned IAsyncResult later goes
        ' to EndAddGroupByCenterSnGroupSn.
        Return MyBase.Channel.BeginAddGroupByCenterSnGroupSn(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginAddGroupByCenterSnGroupSn(ByVal centerSn As Integer, ByVal newGroupStr As String, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Body is filled the same way as in the blocking AddGroupByCenterSnGroupSn overload,
        ' so both must change together.
        Dim inValue As VoiceBoxService.MainService.AddGroupByCenterSnGroupSnRequest = New VoiceBoxService.MainService.AddGroupByCenterSnGroupSnRequest()
        inValue.Body = New VoiceBoxService.MainService.AddGroupByCenterSnGroupSnRequestBody()
        inValue.Body.centerSn = centerSn
        inValue.Body.newGroupStr = newGroupStr
        inValue.Body.isTidLogin = isTidLogin
        ' The interface cast selects the request-taking Begin member.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginAddGroupByCenterSnGroupSn(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndAddGroupByCenterSnGroupSn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.AddGroupByCenterSnGroupSnResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndAddGroupByCenterSnGroupSn
        ' This finishes the add-group call on the channel, and service faults are thrown from
        ' here.
        Return MyBase.Channel.EndAddGroupByCenterSnGroupSn(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndAddGroupByCenterSnGroupSn(ByVal result As System.IAsyncResult) As String
        ' Because the interface member has a different name, the cast is required to avoid calling
        ' this method again.
        Dim retVal As VoiceBoxService.MainService.AddGroupByCenterSnGroupSnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndAddGroupByCenterSnGroupSn(result)
        Return retVal.Body.AddGroupByCenterSnGroupSnResult
    End Function
    
    ''' <summary>
    ''' These reads unpack the three boxed values by index. Example: {4, "g", False} gives centerSn
    ''' 4, newGroupStr "g" and isTidLogin False.
    ''' </summary>
    Private Function OnBeginAddGroupByCenterSnGroupSn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centerSn As Integer = CType(inValues(0),Integer)
        Dim newGroupStr As String = CType(inValues(1),String)
        Dim isTidLogin As Boolean = CType(inValues(2),Boolean)
        Return Me.BeginAddGroupByCenterSnGroupSn(centerSn, newGroupStr, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' This wraps the add-group result string as the one-element Results array.
    ''' </summary>
    Private Function OnEndAddGroupByCenterSnGroupSn(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndAddGroupByCenterSnGroupSn(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' This raises AddGroupByCenterSnGroupSnCompleted only when handlers are attached, carrying
    ''' ClientBase's Results, Error, Cancelled and UserState.
    ''' </summary>
    Private Sub OnAddGroupByCenterSnGroupSnCompleted(ByVal state As Object)
        If (Not (Me.AddGroupByCenterSnGroupSnCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent AddGroupByCenterSnGroupSnCompleted(Me, New AddGroupByCenterSnGroupSnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddGroupByCenterSnGroupSnAsync(ByVal centerSn As Integer, ByVal newGroupStr As String, ByVal isTidLogin As Boolean)
        ' This forwards centerSn, newGroupStr and isTidLogin unchanged, with Nothing as userState.
        Me.AddGroupByCenterSnGroupSnAsync(centerSn, newGroupStr, isTidLogin, Nothing)
    End Sub
    
End Class

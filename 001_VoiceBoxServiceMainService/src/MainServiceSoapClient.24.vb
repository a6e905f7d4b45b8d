
' Calls operations of a remote SOAP service through the WCF channel inherited from ClientBase,
' offering each operation as a blocking call, a Begin/End pair and an event-based Async method.
' The blocking and Begin wrappers copy their flat arguments into a fresh request object with a new
' body. They then pass it through a cast of Me to the service interface, whose Implements methods
' forward it to MyBase.Channel. The blocking and End wrappers return only the string result taken
' from the response body. Each Async method fills three per-operation delegate fields on first use
' and hands InvokeAsync an object array of boxed arguments. InvokeAsync then runs the OnBegin
' delegate, which unpacks that array by index, and the OnEnd delegate, which wraps the string in a
' one-element array, and finally posts the completed handler, which raises the typed Completed
' event.
Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' End delegate handed to InvokeAsync for UserAdviseQueryByDate. It turns the typed string
    ''' result into the object array that ClientBase stores as
    ''' InvokeAsyncCompletedEventArgs.Results. Any exception thrown by the End call is caught by
    ''' ClientBase and reaches subscribers as the event's Error instead of propagating from here.
    ''' </summary>
    Private Function OnEndUserAdviseQueryByDate(ByVal result As System.IAsyncResult) As Object()
        ' The End call is where a fault returned by the service is raised, so it must run before
        ' any result exists to wrap.
        Dim retVal As String = Me.EndUserAdviseQueryByDate(result)
        ' A single-element array, so Results for this operation holds the string at index 0 and
        ' nothing else.
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback for InvokeAsync. ClientBase posts it through the AsyncOperation captured
    ''' when the call started, so handlers run on the synchronization context of the thread that
    ''' called UserAdviseQueryByDateAsync, for example a UI thread.
    ''' </summary>
    Private Sub OnUserAdviseQueryByDateCompleted(ByVal state As Object)
        ' The compiler-generated backing field of the UserAdviseQueryByDateCompleted event is
        ' Nothing while no handler is attached; in that case the result, and any error with it, is
        ' dropped without notice.
        If (Not (Me.UserAdviseQueryByDateCompletedEvent) Is Nothing) Then
            ' ClientBase hands over an InvokeAsyncCompletedEventArgs holding the array from
            ' OnEndUserAdviseQueryByDate, any caught exception, the cancel flag and the caller's
            ' userState.
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Copying UserState lets a handler match this completion to the userState given to the
            ' four-argument UserAdviseQueryByDateAsync overload when several calls are in flight.
            RaiseEvent UserAdviseQueryByDateCompleted(Me, New UserAdviseQueryByDateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without state: it forwards Nothing as userState, so completions of calls made this
    ''' way carry no state to tell them apart.
    ''' </summary>
    Public Overloads Sub UserAdviseQueryByDateAsync(ByVal stStr As String, ByVal etStr As String, ByVal src As Integer)
        Me.UserAdviseQueryByDateAsync(stStr, etStr, src, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Returns at once; the result comes back only through the UserAdviseQueryByDateCompleted
    ''' event, never as a return value.
    ''' </summary>
    Public Overloads Sub UserAdviseQueryByDateAsync(ByVal stStr As String, ByVal etStr As String, ByVal src As Integer, ByVal userState As Object)
        ' Each of the three delegates is created only while its field is still Nothing, so later
        ' calls on the same client instance reuse the stored delegates instead of allocating new
        ' ones.
        If (Me.onBeginUserAdviseQueryByDateDelegate Is Nothing) Then
            Me.onBeginUserAdviseQueryByDateDelegate = AddressOf Me.OnBeginUserAdviseQueryByDate
        End If
        If (Me.onEndUserAdviseQueryByDateDelegate Is Nothing) Then
            Me.onEndUserAdviseQueryByDateDelegate = AddressOf Me.OnEndUserAdviseQueryByDate
        End If
        If (Me.onUserAdviseQueryByDateCompletedDelegate Is Nothing) Then
            Me.onUserAdviseQueryByDateCompletedDelegate = AddressOf Me.OnUserAdviseQueryByDateCompleted
        End If
        ' InvokeAsync passes this array unchanged to the begin delegate, so its order is the
        ' contract: stStr at 0, etStr at 1, src at 2, with src boxed as Integer.
        Me.InvokeAsync(Me.onBeginUserAdviseQueryByDateDelegate,New Object() {stStr, etStr, src},Me.onEndUserAdviseQueryByDateDelegate,Me.onUserAdviseQueryByDateCompletedDelegate,userState)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function GetPlanetDataExport2Excel(ByVal request As VoiceBoxService.MainService.GetPlanetDataExport2ExcelRequest) As VoiceBoxService.MainService.GetPlanetDataExport2ExcelResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetPlanetDataExport2Excel
        ' Passes the whole request message straight to the channel that ClientBase created. The
        ' flat-argument overload below reaches this method through a cast to the interface.
        Return MyBase.Channel.GetPlanetDataExport2Excel(request)
    End Function
    
    ''' <summary>
    ''' Blocking call that packs the seven arguments into a new request body, waits for the reply
    ''' and returns only the string result from the response body.
    ''' </summary>
    Public Function GetPlanetDataExport2Excel(ByVal centersn As Integer, ByVal vsnListStr As String, ByVal statTime As ULong, ByVal endTime As ULong, ByVal downloadZero As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.GetPlanetDataExport2ExcelRequest = New VoiceBoxService.MainService.GetPlanetDataExport2ExcelRequest()
        ' The body is assigned a new instance before its fields are filled, so every call sends
        ' its own body and no body is shared between calls.
        inValue.Body = New VoiceBoxService.MainService.GetPlanetDataExport2ExcelRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.vsnListStr = vsnListStr
        ' statTime and endTime go out as unsigned 64-bit values exactly as given; this side does
        ' not check that one precedes the other.
        inValue.Body.statTime = statTime
        inValue.Body.endTime = endTime
        inValue.Body.downloadZero = downloadZero
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.isContainsInvalid = isContainsInvalid
        ' Casting Me to the interface dispatches to the Implements method above rather than to
        ' this overload, and that method performs the channel call.
        Dim retVal As VoiceBoxService.MainService.GetPlanetDataExport2ExcelResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetPlanetDataExport2Excel(inValue)
        ' The result field of the response body is returned as received, with no conversion on
        ' this side.
        Return retVal.Body.GetPlanetDataExport2ExcelResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginGetPlanetDataExport2Excel(ByVal request As VoiceBoxService.MainService.GetPlanetDataExport2ExcelRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetPlanetDataExport2Excel
        ' Starts the operation on the channel and returns without waiting. The returned
        ' IAsyncResult must later be passed to the matching End method to obtain the response.
        Return MyBase.Channel.BeginGetPlanetDataExport2Excel(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Non-blocking counterpart of the seven-argument call. It builds the same request body, starts
    ''' it through the interface's Begin method, and passes callback and asyncState through
    ''' untouched.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetPlanetDataExport2Excel(ByVal centersn As Integer, ByVal vsnListStr As String, ByVal statTime As ULong, ByVal endTime As ULong, ByVal downloadZero As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetPlanetDataExport2ExcelRequest = New VoiceBoxService.MainService.GetPlanetDataExport2ExcelRequest()
        inValue.Body = New VoiceBoxService.MainService.GetPlanetDataExport2ExcelRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.vsnListStr = vsnListStr
        inValue.Body.statTime = statTime
        inValue.Body.endTime = endTime
        inValue.Body.downloadZero = downloadZero
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.isContainsInvalid = isContainsInvalid
        ' asyncState comes back as the AsyncState of the returned IAsyncResult, which lets a
        ' callback tell concurrent calls apart.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetPlanetDataExport2Excel(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndGetPlanetDataExport2Excel(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetPlanetDataExport2ExcelResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetPlanetDataExport2Excel
        ' Completes the channel call for an IAsyncResult from BeginGetPlanetDataExport2Excel and
        ' returns the full response message; a fault from the service is raised here, not at
        ' Begin.
        Return MyBase.Channel.EndGetPlanetDataExport2Excel(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetPlanetDataExport2Excel(ByVal result As System.IAsyncResult) As String
        ' The IAsyncResult must be the one returned by the matching Begin call; it goes through
        ' the interface End method, and only the string in the response body is kept.
        Dim retVal As VoiceBoxService.MainService.GetPlanetDataExport2ExcelResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetPlanetDataExport2Excel(result)
        Return retVal.Body.GetPlanetDataExport2ExcelResult
    End Function
    
    ''' <summary>
    ''' Begin delegate for InvokeAsync; it reads the array built by GetPlanetDataExport2ExcelAsync
    ''' back by position and calls the flat Begin overload.
    ''' </summary>
    Private Function OnBeginGetPlanetDataExport2Excel(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Example: GetPlanetDataExport2ExcelAsync(12, "s", 100, 200, True, False, True) arrives as
        ' {12, "s", 100, 200, True, False, True}. Index 0 becomes centersn = 12, index 2 becomes
        ' statTime = 100 and index 6 becomes isContainsInvalid = True. Swapping positions in
        ' either the packing or these reads would silently exchange same-typed values such as the
        ' three Booleans.
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim vsnListStr As String = CType(inValues(1),String)
        Dim statTime As ULong = CType(inValues(2),ULong)
        Dim endTime As ULong = CType(inValues(3),ULong)
        Dim downloadZero As Boolean = CType(inValues(4),Boolean)
        Dim isTidLogin As Boolean = CType(inValues(5),Boolean)
        Dim isContainsInvalid As Boolean = CType(inValues(6),Boolean)
        ' callback and asyncState here belong to ClientBase, so the completion goes back into
        ' InvokeAsync and not straight to user code.
        Return Me.BeginGetPlanetDataExport2Excel(centersn, vsnListStr, statTime, endTime, downloadZero, isTidLogin, isContainsInvalid, callback, asyncState)
    End Function
    
    Private Function OnEndGetPlanetDataExport2Excel(ByVal result As System.IAsyncResult) As Object()
        ' Ending through the flat End overload means the string is already unwrapped from the
        ' response body when it is placed in the array.
        Dim retVal As String = Me.EndGetPlanetDataExport2Excel(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback for GetPlanetDataExport2Excel. With no handler attached it does nothing;
    ''' otherwise it rewraps the ClientBase arguments into the operation's typed event arguments.
    ''' </summary>
    Private Sub OnGetPlanetDataExport2ExcelCompleted(ByVal state As Object)
        If (Not (Me.GetPlanetDataExport2ExcelCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetPlanetDataExport2ExcelCompleted(Me, New GetPlanetDataExport2ExcelCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without state: it forwards Nothing, so handlers of these calls see UserState as
    ''' Nothing.
    ''' </summary>
    Public Overloads Sub GetPlanetDataExport2ExcelAsync(ByVal centersn As Integer, ByVal vsnListStr As String, ByVal statTime As ULong, ByVal endTime As ULong, ByVal downloadZero As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean)
        Me.GetPlanetDataExport2ExcelAsync(centersn, vsnListStr, statTime, endTime, downloadZero, isTidLogin, isContainsInvalid, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based entry point that returns immediately; the string result and any error reach
    ''' callers only through GetPlanetDataExport2ExcelCompleted.
    ''' </summary>
    Public Overloads Sub GetPlanetDataExport2ExcelAsync(ByVal centersn As Integer, ByVal vsnListStr As String, ByVal statTime As ULong, ByVal endTime As ULong, ByVal downloadZero As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean, ByVal userState As Object)
        ' As in the other Async methods, each delegate field is filled once per client instance on
        ' first use and reused afterwards.
        If (Me.onBeginGetPlanetDataExport2ExcelDelegate Is Nothing) Then
            Me.onBeginGetPlanetDataExport2ExcelDelegate = AddressOf Me.OnBeginGetPlanetDataExport2Excel
        End If
        If (Me.onEndGetPlanetDataExport2ExcelDelegate Is Nothing) Then
            Me.onEndGetPlanetDataExport2ExcelDelegate = AddressOf Me.OnEndGetPlanetDataExport2Excel
        End If
        If (Me.onGetPlanetDataExport2ExcelCompletedDelegate Is Nothing) Then
            Me.onGetPlanetDataExport2ExcelCompletedDelegate = AddressOf Me.OnGetPlanetDataExport2ExcelCompleted
        End If
        ' The seven values are boxed in parameter order, indices 0 to 6, which is exactly the
        ' order OnBeginGetPlanetDataExport2Excel reads them in.
        Me.InvokeAsync(Me.onBeginGetPlanetDataExport2ExcelDelegate,New Object() {centersn, vsnListStr, statTime, endTime, downloadZero, isTidLogin, isContainsInvalid},Me.onEndGetPlanetDataExport2ExcelDelegate,Me.onGetPlanetDataExport2ExcelCompletedDelegate,userState)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_ExportOnlineFiveDataReportForZenriRen(ByVal request As VoiceBoxService.MainService.ExportOnlineFiveDataReportForZenriRenRequest) As VoiceBoxService.MainService.ExportOnlineFiveDataReportForZenriRenResponse Implements VoiceBoxService.MainService.MainServiceSoap.ExportOnlineFiveDataReportForZenriRen
        ' Interface implementation for ExportOnlineFiveDataReportForZenriRen; the request message
        ' goes to the channel unchanged.
        Return MyBase.Channel.ExportOnlineFiveDataReportForZenriRen(request)
    End Function
    
    ''' <summary>
    ''' Blocking call that sends centersn in a fresh request body, waits for the service and returns
    ''' the string result.
    ''' </summary>
    Public Function ExportOnlineFiveDataReportForZenriRen(ByVal centersn As Integer) As String
        Dim inValue As VoiceBoxService.MainService.ExportOnlineFiveDataReportForZenriRenRequest = New VoiceBoxService.MainService.ExportOnlineFiveDataReportForZenriRenRequest()
        inValue.Body = New VoiceBoxService.MainService.ExportOnlineFiveDataReportForZenriRenRequestBody()
        inValue.Body.centersn = centersn
        ' The interface cast reaches the Implements method above, which performs the actual
        ' channel call.
        Dim retVal As VoiceBoxService.MainService.ExportOnlineFiveDataReportForZenriRenResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).ExportOnlineFiveDataReportForZenriRen(inValue)
        Return retVal.Body.ExportOnlineFiveDataReportForZenriRenResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_BeginExportOnlineFiveDataReportForZenriRen(ByVal request As VoiceBoxService.MainService.ExportOnlineFiveDataReportForZenriRenRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginExportOnlineFiveDataReportForZenriRen
        ' The channel's IAsyncResult is returned as is, so callback and asyncState behave exactly
        ' as the channel defines them.
        Return MyBase.Channel.BeginExportOnlineFiveDataReportForZenriRen(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the same single-field request as the blocking call and starts it without waiting. The
    ''' returned IAsyncResult belongs with EndExportOnlineFiveDataReportForZenriRen.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginExportOnlineFiveDataReportForZenriRen(ByVal centersn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.ExportOnlineFiveDataReportForZenriRenRequest = New VoiceBoxService.MainService.ExportOnlineFiveDataReportForZenriRenRequest()
        inValue.Body = New VoiceBoxService.MainService.ExportOnlineFiveDataReportForZenriRenRequestBody()
        inValue.Body.centersn = centersn
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginExportOnlineFiveDataReportForZenriRen(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndExportOnlineFiveDataReportForZenriRen(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.ExportOnlineFiveDataReportForZenriRenResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndExportOnlineFiveDataReportForZenriRen
        ' Ends the channel call and returns the full response message; errors from the call
        ' surface here.
        Return MyBase.Channel.EndExportOnlineFiveDataReportForZenriRen(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndExportOnlineFiveDataReportForZenriRen(ByVal result As System.IAsyncResult) As String
        ' Ends through the interface method, then keeps only the string result from the response
        ' body.
        Dim retVal As VoiceBoxService.MainService.ExportOnlineFiveDataReportForZenriRenResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndExportOnlineFiveDataReportForZenriRen(result)
        Return retVal.Body.ExportOnlineFiveDataReportForZenriRenResult
    End Function
    
    ''' <summary>
    ''' inValues(0) is centersn, the only element packed by
    ''' ExportOnlineFiveDataReportForZenriRenAsync.
    ''' </summary>
    Private Function OnBeginExportOnlineFiveDataReportForZenriRen(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Unboxing back to Integer matches the type that the Async overload boxed.
        Dim centersn As Integer = CType(inValues(0),Integer)
        ' Passing ClientBase's callback and state through lets the finished call return into
        ' InvokeAsync, which then runs the end delegate.
        Return Me.BeginExportOnlineFiveDataReportForZenriRen(centersn, callback, asyncState)
    End Function
    
    Private Function OnEndExportOnlineFiveDataReportForZenriRen(ByVal result As System.IAsyncResult) As Object()
        ' The string is already unwrapped by the flat End method, so Results for this operation
        ' has length 1.
        Dim retVal As String = Me.EndExportOnlineFiveDataReportForZenriRen(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' This does nothing when ExportOnlineFiveDataReportForZenriRenCompleted has no subscriber.
    ''' </summary>
    Private Sub OnExportOnlineFiveDataReportForZenriRenCompleted(ByVal state As Object)
        If (Not (Me.ExportOnlineFiveDataReportForZenriRenCompletedEvent) Is Nothing) Then
            ' These arguments carry the array from OnEndExportOnlineFiveDataReportForZenriRen, any
            ' exception ClientBase caught, the cancel flag and the caller's userState.
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' The typed arguments are built from those four values and raised with Me as the
            ' sender.
            RaiseEvent ExportOnlineFiveDataReportForZenriRenCompleted(Me, New ExportOnlineFiveDataReportForZenriRenCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub ExportOnlineFiveDataReportForZenriRenAsync(ByVal centersn As Integer)
        ' Nothing stands in for userState, so completions of these calls carry no state.
        Me.ExportOnlineFiveDataReportForZenriRenAsync(centersn, CType(Nothing,Object))
    End Sub
    
    Public Overloads Sub ExportOnlineFiveDataReportForZenriRenAsync(ByVal centersn As Integer, ByVal userState As Object)
        ' Each delegate field is assigned only while it is Nothing, so every later call on this
        ' instance reuses the same three delegates.
        If (Me.onBeginExportOnlineFiveDataReportForZenriRenDelegate Is Nothing) Then
            Me.onBeginExportOnlineFiveDataReportForZenriRenDelegate = AddressOf Me.OnBeginExportOnlineFiveDataReportForZenriRen
        End If
        If (Me.onEndExportOnlineFiveDataReportForZenriRenDelegate Is Nothing) Then
            Me.onEndExportOnlineFiveDataReportForZenriRenDelegate = AddressOf Me.OnEndExportOnlineFiveDataReportForZenriRen
        End If
        If (Me.onExportOnlineFiveDataReportForZenriRenCompletedDelegate Is Nothing) Then
            Me.onExportOnlineFiveDataReportForZenriRenCompletedDelegate = AddressOf Me.OnExportOnlineFiveDataReportForZenriRenCompleted
        End If
        ' centersn is boxed as the single element that
        ' OnBeginExportOnlineFiveDataReportForZenriRen reads at index 0.
        Me.InvokeAsync(Me.onBeginExportOnlineFiveDataReportForZenriRenDelegate,New Object() {centersn},Me.onEndExportOnlineFiveDataReportForZenriRenDelegate,Me.onExportOnlineFiveDataReportForZenriRenCompletedDelegate,userState)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_GetDriverListFromVehicle(ByVal request As VoiceBoxService.MainService.GetDriverListFromVehicleRequest) As VoiceBoxService.MainService.GetDriverListFromVehicleResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetDriverListFromVehicle
        ' Interface implementation for GetDriverListFromVehicle; the request message is forwarded
        ' to the channel unchanged.
        Return MyBase.Channel.GetDriverListFromVehicle(request)
    End Function
    
    ''' <summary>
    ''' Blocking call that puts csn in a new request body, waits for the reply and returns the
    ''' body's string result.
    ''' </summary>
    Public Function GetDriverListFromVehicle(ByVal csn As Integer) As String
        Dim inValue As VoiceBoxService.MainService.GetDriverListFromVehicleRequest = New VoiceBoxService.MainService.GetDriverListFromVehicleRequest()
        inValue.Body = New VoiceBoxService.MainService.GetDriverListFromVehicleRequestBody()
        inValue.Body.csn = csn
        ' The cast to the interface routes through the Implements method above to MyBase.Channel.
        Dim retVal As VoiceBoxService.MainService.GetDriverListFromVehicleResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetDriverListFromVehicle(inValue)
        Return retVal.Body.GetDriverListFromVehicleResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_BeginGetDriverListFromVehicle(ByVal request As VoiceBoxService.MainService.GetDriverListFromVehicleRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetDriverListFromVehicle
        ' Starts the channel call and returns its IAsyncResult directly.
        Return MyBase.Channel.BeginGetDriverListFromVehicle(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Non-blocking form of the csn call; the returned IAsyncResult goes to
    ''' EndGetDriverListFromVehicle.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetDriverListFromVehicle(ByVal csn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetDriverListFromVehicleRequest = New VoiceBoxService.MainService.GetDriverListFromVehicleRequest()
        inValue.Body = New VoiceBoxService.MainService.GetDriverListFromVehicleRequestBody()
        inValue.Body.csn = csn
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetDriverListFromVehicle(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndGetDriverListFromVehicle(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetDriverListFromVehicleResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetDriverListFromVehicle
        ' Ends the channel call and returns the whole response message; a service fault is raised
        ' at this point.
        Return MyBase.Channel.EndGetDriverListFromVehicle(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetDriverListFromVehicle(ByVal result As System.IAsyncResult) As String
        ' Ends through the interface and unwraps only the string result.
        Dim retVal As VoiceBoxService.MainService.GetDriverListFromVehicleResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetDriverListFromVehicle(result)
        Return retVal.Body.GetDriverListFromVehicleResult
    End Function
    
    ''' <summary>
    ''' Example: GetDriverListFromVehicleAsync(5) packs {5}. Here inValues(0) unboxes to csn = 5,
    ''' which BeginGetDriverListFromVehicle places into a new request body.
    ''' </summary>
    Private Function OnBeginGetDriverListFromVehicle(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Return Me.BeginGetDriverListFromVehicle(csn, callback, asyncState)
    End Function
    
    Private Function OnEndGetDriverListFromVehicle(ByVal result As System.IAsyncResult) As Object()
        ' Wraps the string in a one-element array for InvokeAsyncCompletedEventArgs.Results.
        Dim retVal As String = Me.EndGetDriverListFromVehicle(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnGetDriverListFromVehicleCompleted(ByVal state As Object)
        ' With no handler on GetDriverListFromVehicleCompleted, the completion and any error are
        ' dropped.
        If (Not (Me.GetDriverListFromVehicleCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' UserState is passed through unchanged, so handlers can pair this completion with the
            ' state given to the two-argument Async overload.
            RaiseEvent GetDriverListFromVehicleCompleted(Me, New GetDriverListFromVehicleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub GetDriverListFromVehicleAsync(ByVal csn As Integer)
        ' Forwards Nothing as userState.
        Me.GetDriverListFromVehicleAsync(csn, CType(Nothing,Object))
    End Sub
    
    Public Overloads Sub GetDriverListFromVehicleAsync(ByVal csn As Integer, ByVal userState As Object)
        ' Delegates are created once per client instance and cached in fields for reuse.
        If (Me.onBeginGetDriverListFromVehicleDelegate Is Nothing) Then
            Me.onBeginGetDriverListFromVehicleDelegate = AddressOf Me.OnBeginGetDriverListFromVehicle
        End If
        If (Me.onEndGetDriverListFromVehicleDelegate Is Nothing) Then
            Me.onEndGetDriverListFromVehicleDelegate = AddressOf Me.OnEndGetDriverListFromVehicle
        End If
        If (Me.onGetDriverListFromVehicleCompletedDelegate Is Nothing) Then
            Me.onGetDriverListFromVehicleCompletedDelegate = AddressOf Me.OnGetDriverListFromVehicleCompleted
        End If
        ' csn is boxed as the only element, which OnBeginGetDriverListFromVehicle reads at index
        ' 0.
        Me.InvokeAsync(Me.onBeginGetDriverListFromVehicleDelegate,New Object() {csn},Me.onEndGetDriverListFromVehicleDelegate,Me.onGetDriverListFromVehicleCompletedDelegate,userState)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_GetDriverList(ByVal request As VoiceBoxService.MainService.GetDriverListRequest) As VoiceBoxService.MainService.GetDriverListResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetDriverList
        ' Interface implementation for GetDriverList; it has the same shape as
        ' GetDriverListFromVehicle but uses its own request and response message types.
        Return MyBase.Channel.GetDriverList(request)
    End Function
    
    ''' <summary>
    ''' Blocking call: csn goes into a fresh GetDriverList request body, and the string result comes
    ''' back from the response body.
    ''' </summary>
    Public Function GetDriverList(ByVal csn As Integer) As String
        Dim inValue As VoiceBoxService.MainService.GetDriverListRequest = New VoiceBoxService.MainService.GetDriverListRequest()
        inValue.Body = New VoiceBoxService.MainService.GetDriverListRequestBody()
        inValue.Body.csn = csn
        Dim retVal As VoiceBoxService.MainService.GetDriverListResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetDriverList(inValue)
        Return retVal.Body.GetDriverListResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_BeginGetDriverList(ByVal request As VoiceBoxService.MainService.GetDriverListRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetDriverList
        ' Hands the request to the channel's Begin method and returns its IAsyncResult unchanged.
        Return MyBase.Channel.BeginGetDriverList(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts GetDriverList without waiting; only EndGetDriverList can finish an IAsyncResult
    ''' obtained here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetDriverList(ByVal csn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetDriverListRequest = New VoiceBoxService.MainService.GetDriverListRequest()
        inValue.Body = New VoiceBoxService.MainService.GetDriverListRequestBody()
        inValue.Body.csn = csn
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetDriverList(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndGetDriverList(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetDriverListResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetDriverList
        ' Returns the complete response message once the channel call ends; faults surface here.
        Return MyBase.Channel.EndGetDriverList(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetDriverList(ByVal result As System.IAsyncResult) As String
        ' Ends via the interface and keeps only the string in the response body.
        Dim retVal As VoiceBoxService.MainService.GetDriverListResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetDriverList(result)
        Return retVal.Body.GetDriverListResult
    End Function
    
    ''' <summary>
    ''' Reads csn from index 0, matching the single-element array that GetDriverListAsync builds,
    ''' then starts the call with ClientBase's callback.
    ''' </summary>
    Private Function OnBeginGetDriverList(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Return Me.BeginGetDriverList(csn, callback, asyncState)
    End Function
    
    Private Function OnEndGetDriverList(ByVal result As System.IAsyncResult) As Object()
        ' The one-element array becomes Results in the args passed to OnGetDriverListCompleted.
        Dim retVal As String = Me.EndGetDriverList(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnGetDriverListCompleted(ByVal state As Object)
        ' Raises GetDriverListCompleted only when at least one handler is attached; otherwise the
        ' result is discarded.
        If (Not (Me.GetDriverListCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetDriverListCompleted(Me, New GetDriverListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub GetDriverListAsync(ByVal csn As Integer)
        ' Forwards Nothing, so the completed handler sees no userState for these calls.
        Me.GetDriverListAsync(csn, CType(Nothing,Object))
    End Sub
    
    Public Overloads Sub GetDriverListAsync(ByVal csn As Integer, ByVal userState As Object)
        ' Lazy, once-per-instance creation of the three delegates used by InvokeAsync.
        If (Me.onBeginGetDriverListDelegate Is Nothing) Then
            Me.onBeginGetDriverListDelegate = AddressOf Me.OnBeginGetDriverList
        End If
        If (Me.onEndGetDriverListDelegate Is Nothing) Then
            Me.onEndGetDriverListDelegate = AddressOf Me.OnEndGetDriverList
        End If
        If (Me.onGetDriverListCompletedDelegate Is Nothing) Then
            Me.onGetDriverListCompletedDelegate = AddressOf Me.OnGetDriverListCompleted
        End If
        ' InvokeAsync returns at once; the begin, end and completed delegates run in that order as
        ' the call progresses.
        Me.InvokeAsync(Me.onBeginGetDriverListDelegate,New Object() {csn},Me.onEndGetDriverListDelegate,Me.onGetDriverListCompletedDelegate,userState)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function UpdateDriver(ByVal request As VoiceBoxService.MainService.UpdateDriverRequest) As VoiceBoxService.MainService.UpdateDriverResponse Implements VoiceBoxService.MainService.MainServiceSoap.UpdateDriver
        ' Interface implementation for UpdateDriver; the message is passed to the channel
        ' unchanged.
        Return MyBase.Channel.UpdateDriver(request)
    End Function
    
    ''' <summary>
    ''' Blocking update that sets both csn and cdStr on a new body, waits, and returns the string
    ''' result from the response body.
    ''' </summary>
    Public Function UpdateDriver(ByVal csn As Integer, ByVal cdStr As String) As String
        Dim inValue As VoiceBoxService.MainService.UpdateDriverRequest = New VoiceBoxService.MainService.UpdateDriverRequest()
        inValue.Body = New VoiceBoxService.MainService.UpdateDriverRequestBody()
        inValue.Body.csn = csn
        inValue.Body.cdStr = cdStr
        ' The interface cast reaches the Implements method above, which performs the channel call.
        Dim retVal As VoiceBoxService.MainService.UpdateDriverResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).UpdateDriver(inValue)
        Return retVal.Body.UpdateDriverResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginUpdateDriver(ByVal request As VoiceBoxService.MainService.UpdateDriverRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginUpdateDriver
        ' Starts the channel call and returns its IAsyncResult without waiting.
        Return MyBase.Channel.BeginUpdateDriver(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Non-blocking form with the same two body fields; the returned IAsyncResult belongs with
    ''' EndUpdateDriver.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUpdateDriver(ByVal csn As Integer, ByVal cdStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.UpdateDriverRequest = New VoiceBoxService.MainService.UpdateDriverRequest()
        inValue.Body = New VoiceBoxService.MainService.UpdateDriverRequestBody()
        inValue.Body.csn = csn
        inValue.Body.cdStr = cdStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginUpdateDriver(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndUpdateDriver(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateDriverResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndUpdateDriver
        ' Ends the channel call and returns the full response message; a service fault is thrown
        ' here.
        Return MyBase.Channel.EndUpdateDriver(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndUpdateDriver(ByVal result As System.IAsyncResult) As String
        ' Ends through the interface and returns only the string result.
        Dim retVal As VoiceBoxService.MainService.UpdateDriverResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndUpdateDriver(result)
        Return retVal.Body.UpdateDriverResult
    End Function
    
    ''' <summary>
    ''' Begin delegate that expects a two-element array, with csn at 0 as Integer and cdStr at 1 as
    ''' String; a shorter array throws IndexOutOfRangeException before any request is built.
    ''' Example: {3, "x"} yields csn = 3 and cdStr = "x".
    ''' </summary>
    Private Function OnBeginUpdateDriver(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        ' CType of Nothing to String yields Nothing, so a Nothing cdStr reaches the request body
        ' unchanged.
        Dim cdStr As String = CType(inValues(1),String)
        Return Me.BeginUpdateDriver(csn, cdStr, callback, asyncState)
    End Function
    
    Private Function OnEndUpdateDriver(ByVal result As System.IAsyncResult) As Object()
        ' Uses the flat End overload, so the array holds the already unwrapped string.
        Dim retVal As String = Me.EndUpdateDriver(result)
        Return New Object() {retVal}
    End Function
    
End Class

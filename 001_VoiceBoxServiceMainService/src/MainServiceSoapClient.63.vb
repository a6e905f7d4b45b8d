' Wraps a WCF channel to the MainServiceSoap contract so callers can run each remote operation in
' three styles: a blocking call, a Begin/End pair built on IAsyncResult, and an event-based
' XxxAsync call that later raises an XxxCompleted event. Each flat-argument method builds a
' request whose Body carries the arguments, then calls through the contract interface on Me; the
' implementing member forwards the request to MyBase.Channel. The String-returning End methods
' unwrap the reply's Body. The event path hands ClientBase.InvokeAsync three delegates, kept in
' per-operation fields, that unpack an Object array into a Begin overload, wrap the End result in
' an array, and raise the completion event. The order in which each XxxAsync packs its arguments
' must match the indices its OnBeginXxx reads.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Contract member that passes an already-built request to the channel unchanged, so the caller
    ''' is responsible for filling its Body; the returned IAsyncResult must later go to an End call
    ''' on this same client.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetOfflineVehicleReportByCentersn(ByVal request As VoiceBoxService.MainService.GetOfflineVehicleReportByCentersnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetOfflineVehicleReportByCentersn
        Return MyBase.Channel.BeginGetOfflineVehicleReportByCentersn(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Convenience overload that wraps csn and isTidLogin into a request and starts the call; the
    ''' event-based path also reaches the service through here, via
    ''' OnBeginGetOfflineVehicleReportByCentersn.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetOfflineVehicleReportByCentersn(ByVal csn As Integer, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' A new request and body are built on every call, so overlapping calls never share a
        ' request object.
        Dim inValue As GetOfflineVehicleReportByCentersnRequest = New GetOfflineVehicleReportByCentersnRequest()
        inValue.Body = New GetOfflineVehicleReportByCentersnRequestBody()
        inValue.Body.csn = csn
        inValue.Body.isTidLogin = isTidLogin
        ' Casting Me to the contract selects the request-taking member, which hands the request to
        ' MyBase.Channel.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetOfflineVehicleReportByCentersn(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Implements the contract's End under another name because the class's own
    ''' EndGetOfflineVehicleReportByCentersn has the same parameter list, and VB cannot overload on
    ''' return type alone.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetOfflineVehicleReportByCentersn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetOfflineVehicleReportByCentersnResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetOfflineVehicleReportByCentersn
        ' Completes the channel call; if the remote call failed, its exception surfaces here to
        ' whoever calls End.
        Return MyBase.Channel.EndGetOfflineVehicleReportByCentersn(result)
    End Function
    
    ''' <summary>
    ''' Finishes a call started by either BeginGetOfflineVehicleReportByCentersn overload and
    ''' returns only the result string from the reply body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetOfflineVehicleReportByCentersn(ByVal result As System.IAsyncResult) As String
        ' The cast is required: without it, Me.EndGetOfflineVehicleReportByCentersn would resolve
        ' to this very method and recurse, whereas the interface name maps to the renamed member
        ' that returns the full response.
        Dim retVal As VoiceBoxService.MainService.GetOfflineVehicleReportByCentersnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetOfflineVehicleReportByCentersn(result)
        Return retVal.Body.GetOfflineVehicleReportByCentersnResult
    End Function
    
    ''' <summary>
    ''' Begin delegate given to InvokeAsync; inValues is the array packed in
    ''' GetOfflineVehicleReportByCentersnAsync, so index 0 must be csn and index 1 isTidLogin.
    ''' </summary>
    Private Function OnBeginGetOfflineVehicleReportByCentersn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' With inValues {42, True}, csn is 42 and isTidLogin True; if the two were packed the
        ' other way round, csn would become -1 (VB converts True to -1) and no exception would be
        ' thrown.
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim isTidLogin As Boolean = CType(inValues(1),Boolean)
        Return Me.BeginGetOfflineVehicleReportByCentersn(csn, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End delegate: wraps the single result string in a one-element array, which InvokeAsync
    ''' exposes as Results of the completion arguments; an exception from the End call is caught by
    ''' InvokeAsync and reported as Error instead.
    ''' </summary>
    Private Function OnEndGetOfflineVehicleReportByCentersn(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetOfflineVehicleReportByCentersn(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback that InvokeAsync posts through its AsyncOperation, so handlers run on
    ''' the synchronization context that was current when the Async method was called.
    ''' </summary>
    Private Sub OnGetOfflineVehicleReportByCentersnCompleted(ByVal state As Object)
        ' GetOfflineVehicleReportByCentersnCompletedEvent is the backing field VB creates for the
        ' event; it is Nothing when no handler is attached, and the check then skips building any
        ' arguments.
        If (Not (Me.GetOfflineVehicleReportByCentersnCompletedEvent) Is Nothing) Then
            ' state is the InvokeAsyncCompletedEventArgs that InvokeAsync supplies; it carries the
            ' array from OnEndGetOfflineVehicleReportByCentersn or the caught exception in Error.
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' The general completion data is repackaged into the operation-specific argument type
            ' that handlers receive.
            RaiseEvent GetOfflineVehicleReportByCentersnCompleted(Me, New GetOfflineVehicleReportByCentersnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the call with no user state, so the completion event's UserState is Nothing and
    ''' handlers cannot use it to tell overlapping calls apart.
    ''' </summary>
    Public Overloads Sub GetOfflineVehicleReportByCentersnAsync(ByVal csn As Integer, ByVal isTidLogin As Boolean)
        Me.GetOfflineVehicleReportByCentersnAsync(csn, isTidLogin, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based entry point: returns at once and later raises
    ''' GetOfflineVehicleReportByCentersnCompleted; userState comes back unchanged in that event's
    ''' UserState.
    ''' </summary>
    Public Overloads Sub GetOfflineVehicleReportByCentersnAsync(ByVal csn As Integer, ByVal isTidLogin As Boolean, ByVal userState As Object)
        ' Each of the three delegates is created on first use and kept in a field, so later calls
        ' reuse the same instances instead of allocating new ones.
        If (Me.onBeginGetOfflineVehicleReportByCentersnDelegate Is Nothing) Then
            Me.onBeginGetOfflineVehicleReportByCentersnDelegate = AddressOf Me.OnBeginGetOfflineVehicleReportByCentersn
        End If
        If (Me.onEndGetOfflineVehicleReportByCentersnDelegate Is Nothing) Then
            Me.onEndGetOfflineVehicleReportByCentersnDelegate = AddressOf Me.OnEndGetOfflineVehicleReportByCentersn
        End If
        If (Me.onGetOfflineVehicleReportByCentersnCompletedDelegate Is Nothing) Then
            Me.onGetOfflineVehicleReportByCentersnCompletedDelegate = AddressOf Me.OnGetOfflineVehicleReportByCentersnCompleted
        End If
        ' The array order, csn then isTidLogin, must stay in step with
        ' OnBeginGetOfflineVehicleReportByCentersn; InvokeAsync calls the begin delegate, then the
        ' end delegate when the reply arrives, then posts the completed delegate.
        MyBase.InvokeAsync(Me.onBeginGetOfflineVehicleReportByCentersnDelegate, New Object() {csn, isTidLogin}, Me.onEndGetOfflineVehicleReportByCentersnDelegate, Me.onGetOfflineVehicleReportByCentersnCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Synchronous contract member: sends the caller's request as given and blocks until the
    ''' channel returns the reply or fails.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_ConvertIp2Coor(ByVal request As VoiceBoxService.MainService.ConvertIp2CoorRequest) As VoiceBoxService.MainService.ConvertIp2CoorResponse Implements VoiceBoxService.MainService.MainServiceSoap.ConvertIp2Coor
        Return MyBase.Channel.ConvertIp2Coor(request)
    End Function
    
    ''' <summary>
    ''' Blocking convenience call: wraps csn in a request, sends it through the contract member
    ''' above and returns only the result string from the reply body.
    ''' </summary>
    Public Function ConvertIp2Coor(ByVal csn As Integer) As String
        Dim inValue As ConvertIp2CoorRequest = New ConvertIp2CoorRequest()
        inValue.Body = New ConvertIp2CoorRequestBody()
        inValue.Body.csn = csn
        ' The cast reaches the request-taking member; Me.ConvertIp2Coor called with an Integer
        ' would resolve to this String-returning overload instead.
        Dim retVal As ConvertIp2CoorResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).ConvertIp2Coor(inValue)
        Return retVal.Body.ConvertIp2CoorResult
    End Function
    
    ''' <summary>
    ''' Contract member that starts the call with a caller-built request; its IAsyncResult must be
    ''' passed to EndConvertIp2Coor on this client.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_BeginConvertIp2Coor(ByVal request As VoiceBoxService.MainService.ConvertIp2CoorRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginConvertIp2Coor
        Return MyBase.Channel.BeginConvertIp2Coor(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts the call from a bare csn; callers use it directly, and OnBeginConvertIp2Coor uses it
    ''' on the event-based path.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginConvertIp2Coor(ByVal csn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As ConvertIp2CoorRequest = New ConvertIp2CoorRequest()
        inValue.Body = New ConvertIp2CoorRequestBody()
        inValue.Body.csn = csn
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginConvertIp2Coor(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Named differently from the contract's EndConvertIp2Coor because the class's own
    ''' EndConvertIp2Coor has the same parameter and returns String.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndConvertIp2Coor(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.ConvertIp2CoorResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndConvertIp2Coor
        Return MyBase.Channel.EndConvertIp2Coor(result)
    End Function
    
    ''' <summary>
    ''' Finishes a call begun by either BeginConvertIp2Coor overload; an exception from the remote
    ''' call is rethrown by the channel's End inside.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndConvertIp2Coor(ByVal result As System.IAsyncResult) As String
        ' As with the other End methods, the cast prevents this call from resolving back to this
        ' method.
        Dim retVal As VoiceBoxService.MainService.ConvertIp2CoorResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndConvertIp2Coor(result)
        Return retVal.Body.ConvertIp2CoorResult
    End Function
    
    ''' <summary>
    ''' Reads only index 0, because ConvertIp2CoorAsync packs the one-element array {csn}.
    ''' </summary>
    Private Function OnBeginConvertIp2Coor(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Return Me.BeginConvertIp2Coor(csn, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the result so InvokeAsync can expose it as the single element of Results.
    ''' </summary>
    Private Function OnEndConvertIp2Coor(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndConvertIp2Coor(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises ConvertIp2CoorCompleted only when at least one handler is attached; it runs on the
    ''' context captured by InvokeAsync.
    ''' </summary>
    Private Sub OnConvertIp2CoorCompleted(ByVal state As Object)
        If (Not (Me.ConvertIp2CoorCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent ConvertIp2CoorCompleted(Me, New ConvertIp2CoorCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Passes Nothing typed as Object so the two-argument overload below is chosen; the completion
    ''' event then reports a Nothing UserState.
    ''' </summary>
    Public Overloads Sub ConvertIp2CoorAsync(ByVal csn As Integer)
        Me.ConvertIp2CoorAsync(csn, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Caches the three delegates on first use, then queues the call; userState is handed back
    ''' unchanged in the completion event.
    ''' </summary>
    Public Overloads Sub ConvertIp2CoorAsync(ByVal csn As Integer, ByVal userState As Object)
        If (Me.onBeginConvertIp2CoorDelegate Is Nothing) Then
            Me.onBeginConvertIp2CoorDelegate = AddressOf Me.OnBeginConvertIp2Coor
        End If
        If (Me.onEndConvertIp2CoorDelegate Is Nothing) Then
            Me.onEndConvertIp2CoorDelegate = AddressOf Me.OnEndConvertIp2Coor
        End If
        If (Me.onConvertIp2CoorCompletedDelegate Is Nothing) Then
            Me.onConvertIp2CoorCompletedDelegate = AddressOf Me.OnConvertIp2CoorCompleted
        End If
        ' The one-element array {csn} must stay in step with OnBeginConvertIp2Coor, which reads
        ' index 0 only.
        MyBase.InvokeAsync(Me.onBeginConvertIp2CoorDelegate, New Object() {csn}, Me.onEndConvertIp2CoorDelegate, Me.onConvertIp2CoorCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Synchronous contract member: the caller builds the CmdQueryRequest, including tidList,
    ''' cmdSrc and subCmd, and receives the whole response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CmdQuery(ByVal request As VoiceBoxService.MainService.CmdQueryRequest) As VoiceBoxService.MainService.CmdQueryResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdQuery
        Return MyBase.Channel.CmdQuery(request)
    End Function
    
    ''' <summary>
    ''' Blocking convenience call: places csn, tidList, cmdSrc and subCmd in a new request body,
    ''' sends it through the contract member and returns CmdQueryResult from the reply.
    ''' </summary>
    Public Function CmdQuery(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal subCmd As VoiceBoxService.MainService.EnumQueryCommand) As String
        Dim inValue As CmdQueryRequest = New CmdQueryRequest()
        inValue.Body = New CmdQueryRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.subCmd = subCmd
        ' The cast selects the request-taking CmdQuery; calling it without the cast would need the
        ' request overload to be picked by argument type.
        Dim retVal As CmdQueryResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdQuery(inValue)
        Return retVal.Body.CmdQueryResult
    End Function
    
    ''' <summary>
    ''' Begins CmdQuery with a prepared request; pair it with an End call that receives the returned
    ''' IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdQuery(ByVal request As VoiceBoxService.MainService.CmdQueryRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdQuery
        Return MyBase.Channel.BeginCmdQuery(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts CmdQuery from flat arguments; OnBeginCmdQuery calls this overload with the values
    ''' unpacked from CmdQueryAsync's array.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdQuery(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal subCmd As VoiceBoxService.MainService.EnumQueryCommand, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As CmdQueryRequest = New CmdQueryRequest()
        inValue.Body = New CmdQueryRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.subCmd = subCmd
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdQuery(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed for the same reason as the other End members: the class's EndCmdQuery has the same
    ''' parameter and returns only a String.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndCmdQuery(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdQueryResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdQuery
        Return MyBase.Channel.EndCmdQuery(result)
    End Function
    
    ''' <summary>
    ''' Returns only CmdQueryResult; the full CmdQueryResponse is available through the contract's
    ''' End member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdQuery(ByVal result As System.IAsyncResult) As String
        ' The cast routes to the renamed contract member; a plain Me.EndCmdQuery would call this
        ' method again.
        Dim retVal As VoiceBoxService.MainService.CmdQueryResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdQuery(result)
        Return retVal.Body.CmdQueryResult
    End Function
    
    ''' <summary>
    ''' Index map from CmdQueryAsync's array: 0 csn, 1 tidList, 2 cmdSrc, 3 subCmd.
    ''' </summary>
    Private Function OnBeginCmdQuery(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        ' Converting Object to String turns a non-string value into text rather than failing, so
        ' if csn 7 ever landed in index 1, tidList would silently become "7".
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        Dim subCmd As VoiceBoxService.MainService.EnumQueryCommand = CType(inValues(3),VoiceBoxService.MainService.EnumQueryCommand)
        Return Me.BeginCmdQuery(csn, tidList, cmdSrc, subCmd, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps CmdQueryResult so InvokeAsync can report it through Results.
    ''' </summary>
    Private Function OnEndCmdQuery(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdQuery(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises CmdQueryCompleted with the completion data only when a handler is attached.
    ''' </summary>
    Private Sub OnCmdQueryCompleted(ByVal state As Object)
        If (Not (Me.CmdQueryCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdQueryCompleted(Me, New CmdQueryCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without user state; Nothing typed as Object selects the five-argument overload.
    ''' </summary>
    Public Overloads Sub CmdQueryAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal subCmd As VoiceBoxService.MainService.EnumQueryCommand)
        Me.CmdQueryAsync(csn, tidList, cmdSrc, subCmd, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Caches the CmdQuery delegates on first use and queues the call through InvokeAsync.
    ''' </summary>
    Public Overloads Sub CmdQueryAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal subCmd As VoiceBoxService.MainService.EnumQueryCommand, ByVal userState As Object)
        If (Me.onBeginCmdQueryDelegate Is Nothing) Then
            Me.onBeginCmdQueryDelegate = AddressOf Me.OnBeginCmdQuery
        End If
        If (Me.onEndCmdQueryDelegate Is Nothing) Then
            Me.onEndCmdQueryDelegate = AddressOf Me.OnEndCmdQuery
        End If
        If (Me.onCmdQueryCompletedDelegate Is Nothing) Then
            Me.onCmdQueryCompletedDelegate = AddressOf Me.OnCmdQueryCompleted
        End If
        ' For example {5, t, m, q} gives csn 5, tidList t, cmdSrc m and subCmd q in
        ' OnBeginCmdQuery; the array order and those indices must change together.
        MyBase.InvokeAsync(Me.onBeginCmdQueryDelegate, New Object() {csn, tidList, cmdSrc, subCmd}, Me.onEndCmdQueryDelegate, Me.onCmdQueryCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Synchronous contract member for CmdCut; it takes a complete request and returns the whole
    ''' response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CmdCut(ByVal request As VoiceBoxService.MainService.CmdCutRequest) As VoiceBoxService.MainService.CmdCutResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdCut
        Return MyBase.Channel.CmdCut(request)
    End Function
    
    ''' <summary>
    ''' Same shape as CmdQuery, but subCmd is an EnumCmdCutMode, which is why CmdCut keeps its own
    ''' overloads, delegates and completion event.
    ''' </summary>
    Public Function CmdCut(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal subCmd As VoiceBoxService.MainService.EnumCmdCutMode) As String
        Dim inValue As CmdCutRequest = New CmdCutRequest()
        inValue.Body = New CmdCutRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.subCmd = subCmd
        ' The cast selects the request-taking CmdCut, which blocks until the channel returns or
        ' fails.
        Dim retVal As CmdCutResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdCut(inValue)
        Return retVal.Body.CmdCutResult
    End Function
    
    ''' <summary>
    ''' Begins CmdCut with a prepared request; its IAsyncResult must be ended on this same client.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdCut(ByVal request As VoiceBoxService.MainService.CmdCutRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdCut
        Return MyBase.Channel.BeginCmdCut(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts CmdCut from flat arguments; OnBeginCmdCut calls this overload with values unpacked
    ''' from CmdCutAsync's array.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdCut(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal subCmd As VoiceBoxService.MainService.EnumCmdCutMode, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As CmdCutRequest = New CmdCutRequest()
        inValue.Body = New CmdCutRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.subCmd = subCmd
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdCut(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed contract End because the class's own EndCmdCut has the same parameter and returns
    ''' String.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndCmdCut(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdCutResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdCut
        Return MyBase.Channel.EndCmdCut(result)
    End Function
    
    ''' <summary>
    ''' Returns only CmdCutResult from the reply body; a failure from the remote call is rethrown
    ''' here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdCut(ByVal result As System.IAsyncResult) As String
        ' Without the cast, this call would resolve to EndCmdCut itself and recurse.
        Dim retVal As VoiceBoxService.MainService.CmdCutResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdCut(result)
        Return retVal.Body.CmdCutResult
    End Function
    
    ''' <summary>
    ''' Index map from CmdCutAsync: 0 csn, 1 tidList, 2 cmdSrc, 3 subCmd as EnumCmdCutMode.
    ''' </summary>
    Private Function OnBeginCmdCut(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        Dim subCmd As VoiceBoxService.MainService.EnumCmdCutMode = CType(inValues(3),VoiceBoxService.MainService.EnumCmdCutMode)
        Return Me.BeginCmdCut(csn, tidList, cmdSrc, subCmd, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the result string so InvokeAsync can store it in Results.
    ''' </summary>
    Private Function OnEndCmdCut(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdCut(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises CmdCutCompleted only when a handler is attached, on the context captured by
    ''' InvokeAsync.
    ''' </summary>
    Private Sub OnCmdCutCompleted(ByVal state As Object)
        If (Not (Me.CmdCutCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdCutCompleted(Me, New CmdCutCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without user state, which forwards Nothing as userState.
    ''' </summary>
    Public Overloads Sub CmdCutAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal subCmd As VoiceBoxService.MainService.EnumCmdCutMode)
        Me.CmdCutAsync(csn, tidList, cmdSrc, subCmd, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Caches the CmdCut delegates on first use; later calls reuse them.
    ''' </summary>
    Public Overloads Sub CmdCutAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal subCmd As VoiceBoxService.MainService.EnumCmdCutMode, ByVal userState As Object)
        If (Me.onBeginCmdCutDelegate Is Nothing) Then
            Me.onBeginCmdCutDelegate = AddressOf Me.OnBeginCmdCut
        End If
        If (Me.onEndCmdCutDelegate Is Nothing) Then
            Me.onEndCmdCutDelegate = AddressOf Me.OnEndCmdCut
        End If
        If (Me.onCmdCutCompletedDelegate Is Nothing) Then
            Me.onCmdCutCompletedDelegate = AddressOf Me.OnCmdCutCompleted
        End If
        ' Packing order csn, tidList, cmdSrc, subCmd must match the indices read in OnBeginCmdCut.
        MyBase.InvokeAsync(Me.onBeginCmdCutDelegate, New Object() {csn, tidList, cmdSrc, subCmd}, Me.onEndCmdCutDelegate, Me.onCmdCutCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Synchronous contract member for CmdOverSpeed; it sends the caller's request unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CmdOverSpeed(ByVal request As VoiceBoxService.MainService.CmdOverSpeedRequest) As VoiceBoxService.MainService.CmdOverSpeedResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdOverSpeed
        Return MyBase.Channel.CmdOverSpeed(request)
    End Function
    
    ''' <summary>
    ''' Blocking convenience call that adds speed and continueTime to the common csn, tidList and
    ''' cmdSrc, then returns CmdOverSpeedResult.
    ''' </summary>
    Public Function CmdOverSpeed(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal speed As Integer, ByVal continueTime As Integer) As String
        Dim inValue As CmdOverSpeedRequest = New CmdOverSpeedRequest()
        inValue.Body = New CmdOverSpeedRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.speed = speed
        inValue.Body.continueTime = continueTime
        ' The cast selects the request-taking CmdOverSpeed, which blocks until the reply arrives
        ' or the call fails.
        Dim retVal As CmdOverSpeedResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdOverSpeed(inValue)
        Return retVal.Body.CmdOverSpeedResult
    End Function
    
    ''' <summary>
    ''' Begins CmdOverSpeed with a caller-built request; the returned IAsyncResult goes to an End
    ''' call on this client.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdOverSpeed(ByVal request As VoiceBoxService.MainService.CmdOverSpeedRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdOverSpeed
        Return MyBase.Channel.BeginCmdOverSpeed(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat-argument Begin; speed and continueTime are both Integer, so swapping them at a call
    ''' site compiles and runs without error.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdOverSpeed(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal speed As Integer, ByVal continueTime As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As CmdOverSpeedRequest = New CmdOverSpeedRequest()
        inValue.Body = New CmdOverSpeedRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.speed = speed
        inValue.Body.continueTime = continueTime
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdOverSpeed(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed contract End because the class's EndCmdOverSpeed has the same parameter and returns
    ''' String.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndCmdOverSpeed(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdOverSpeedResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdOverSpeed
        Return MyBase.Channel.EndCmdOverSpeed(result)
    End Function
    
    ''' <summary>
    ''' Returns only CmdOverSpeedResult; an exception from the remote call surfaces from this call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdOverSpeed(ByVal result As System.IAsyncResult) As String
        ' The cast keeps this call from resolving back to this method.
        Dim retVal As VoiceBoxService.MainService.CmdOverSpeedResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdOverSpeed(result)
        Return retVal.Body.CmdOverSpeedResult
    End Function
    
    ''' <summary>
    ''' Index map from CmdOverSpeedAsync: 0 csn, 1 tidList, 2 cmdSrc, 3 speed, 4 continueTime.
    ''' </summary>
    Private Function OnBeginCmdOverSpeed(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        ' With the array {3, t, m, 80, 30}, speed is 80 and continueTime 30; exchanging the two
        ' slots in CmdOverSpeedAsync would send 30 and 80 with no error.
        Dim speed As Integer = CType(inValues(3),Integer)
        Dim continueTime As Integer = CType(inValues(4),Integer)
        Return Me.BeginCmdOverSpeed(csn, tidList, cmdSrc, speed, continueTime, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the result string so InvokeAsync can expose it as Results.
    ''' </summary>
    Private Function OnEndCmdOverSpeed(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdOverSpeed(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises CmdOverSpeedCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnCmdOverSpeedCompleted(ByVal state As Object)
        If (Not (Me.CmdOverSpeedCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdOverSpeedCompleted(Me, New CmdOverSpeedCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without user state; Nothing typed as Object picks the six-argument overload.
    ''' </summary>
    Public Overloads Sub CmdOverSpeedAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal speed As Integer, ByVal continueTime As Integer)
        Me.CmdOverSpeedAsync(csn, tidList, cmdSrc, speed, continueTime, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Caches the three CmdOverSpeed delegates on first use and then queues the call.
    ''' </summary>
    Public Overloads Sub CmdOverSpeedAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal speed As Integer, ByVal continueTime As Integer, ByVal userState As Object)
        If (Me.onBeginCmdOverSpeedDelegate Is Nothing) Then
            Me.onBeginCmdOverSpeedDelegate = AddressOf Me.OnBeginCmdOverSpeed
        End If
        If (Me.onEndCmdOverSpeedDelegate Is Nothing) Then
            Me.onEndCmdOverSpeedDelegate = AddressOf Me.OnEndCmdOverSpeed
        End If
        If (Me.onCmdOverSpeedCompletedDelegate Is Nothing) Then
            Me.onCmdOverSpeedCompletedDelegate = AddressOf Me.OnCmdOverSpeedCompleted
        End If
        ' The five-element array must keep the order that OnBeginCmdOverSpeed reads: csn, tidList,
        ' cmdSrc, speed, continueTime.
        MyBase.InvokeAsync(Me.onBeginCmdOverSpeedDelegate, New Object() {csn, tidList, cmdSrc, speed, continueTime}, Me.onEndCmdOverSpeedDelegate, Me.onCmdOverSpeedCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Synchronous contract member for CmdTimeInterval; the caller supplies a complete request.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CmdTimeInterval(ByVal request As VoiceBoxService.MainService.CmdTimeIntervalRequest) As VoiceBoxService.MainService.CmdTimeIntervalResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdTimeInterval
        Return MyBase.Channel.CmdTimeInterval(request)
    End Function
    
    ''' <summary>
    ''' Blocking call that sends csn, tidList and cmdSrc with six Integer settings, each copied to
    ''' the body field of the same name; because they share a type, arguments passed out of order,
    ''' such as 60 and 30 for powerOnInterval and powerOffInterval, reach the service unchanged and
    ''' with no error.
    ''' </summary>
    Public Function CmdTimeInterval(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal powerOnInterval As Integer, ByVal powerOffInterval As Integer, ByVal heartInterval As Integer, ByVal driverNotLoginInterval As Integer, ByVal emergencyInterval As Integer, ByVal batchNum As Integer) As String
        Dim inValue As CmdTimeIntervalRequest = New CmdTimeIntervalRequest()
        inValue.Body = New CmdTimeIntervalRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.powerOnInterval = powerOnInterval
        inValue.Body.powerOffInterval = powerOffInterval
        inValue.Body.heartInterval = heartInterval
        inValue.Body.driverNotLoginInterval = driverNotLoginInterval
        inValue.Body.emergencyInterval = emergencyInterval
        inValue.Body.batchNum = batchNum
        ' The cast selects the request-taking CmdTimeInterval, and only CmdTimeIntervalResult is
        ' returned to the caller.
        Dim retVal As CmdTimeIntervalResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdTimeInterval(inValue)
        Return retVal.Body.CmdTimeIntervalResult
    End Function
    
    ''' <summary>
    ''' Starts CmdTimeInterval with a caller-built request; the returned IAsyncResult goes to the
    ''' contract's matching End call on this client.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdTimeInterval(ByVal request As VoiceBoxService.MainService.CmdTimeIntervalRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdTimeInterval
        ' Forwards the request as given; nothing here fills or checks its Body, so every field
        ' must already be set.
        Return MyBase.Channel.BeginCmdTimeInterval(request, callback, asyncState)
    End Function
    
End Class

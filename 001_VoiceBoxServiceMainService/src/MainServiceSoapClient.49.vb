' Client proxy that sends vehicle-list queries and terminal or vehicle data queries to a SOAP
' service and returns each reply as a string. Most operations come in three forms that build on
' one another: a blocking call, a Begin/End pair for the IAsyncResult pattern, and an Async method
' that raises a Completed event. The flat-argument methods pack their arguments into a request
' message with a Body and route it through the contract interface that this class implements.
' Those interface methods then pass the message to the channel owned by ClientBase. The
' event-based path keeps its begin, end and completion callbacks in per-operation delegate fields,
' creates each one on first use and reuses it afterwards.
Imports System.ComponentModel
Imports System.ServiceModel


Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' This method implements the contract operation. The request message goes unchanged to
    ''' MyBase.Channel, the proxy ClientBase creates for the endpoint, and the whole response
    ''' message comes back, not just its string. EditorBrowsable Advanced hides the method from
    ''' default IntelliSense lists, which steers callers to the flat-argument overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_GetVehicleListNotBindForZenriRen(ByVal request As VoiceBoxService.MainService.GetVehicleListNotBindForZenriRenRequest) As VoiceBoxService.MainService.GetVehicleListNotBindForZenriRenResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetVehicleListNotBindForZenriRen
        Return MyBase.Channel.GetVehicleListNotBindForZenriRen(request)
    End Function
    
    ''' <summary>
    ''' This blocking call builds a request whose Body carries only csn and sends it through the
    ''' interface method above. It returns the reply's Body.GetVehicleListNotBindForZenriRenResult.
    ''' Any fault or communication exception from the channel reaches the caller, because nothing
    ''' here catches it.
    ''' </summary>
    Public Function GetVehicleListNotBindForZenriRen(ByVal csn As Integer) As String
        Dim inValue As VoiceBoxService.MainService.GetVehicleListNotBindForZenriRenRequest = New VoiceBoxService.MainService.GetVehicleListNotBindForZenriRenRequest()
        inValue.Body = New VoiceBoxService.MainService.GetVehicleListNotBindForZenriRenRequestBody()
        inValue.Body.csn = csn
        ' The cast reaches the implementing method through the interface, because that method is
        ' bound to the contract member rather than called by its own name.
        Dim retVal As VoiceBoxService.MainService.GetVehicleListNotBindForZenriRenResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetVehicleListNotBindForZenriRen(inValue)
        Return retVal.Body.GetVehicleListNotBindForZenriRenResult
    End Function
    
    ''' <summary>
    ''' Starts the operation on the channel without blocking. The callback runs when the reply
    ''' arrives, and asyncState travels with the returned IAsyncResult, which the matching End
    ''' method must receive.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_BeginGetVehicleListNotBindForZenriRen(ByVal request As VoiceBoxService.MainService.GetVehicleListNotBindForZenriRenRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetVehicleListNotBindForZenriRen
        Return MyBase.Channel.BeginGetVehicleListNotBindForZenriRen(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' This flat-argument start packs csn into a new request exactly as the blocking call does. It
    ''' passes callback and asyncState untouched to the interface Begin method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginGetVehicleListNotBindForZenriRen(ByVal csn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetVehicleListNotBindForZenriRenRequest = New VoiceBoxService.MainService.GetVehicleListNotBindForZenriRenRequest()
        inValue.Body = New VoiceBoxService.MainService.GetVehicleListNotBindForZenriRenRequestBody()
        inValue.Body.csn = csn
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetVehicleListNotBindForZenriRen(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes a call started by either Begin method by handing the IAsyncResult to the channel.
    ''' It blocks if the reply has not arrived yet, and a fault raised during the call surfaces here
    ''' rather than at Begin.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndGetVehicleListNotBindForZenriRen(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetVehicleListNotBindForZenriRenResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetVehicleListNotBindForZenriRen
        Return MyBase.Channel.EndGetVehicleListNotBindForZenriRen(result)
    End Function
    
    ''' <summary>
    ''' This caller-facing End unwraps the response message to its result string. Callers of
    ''' BeginGetVehicleListNotBindForZenriRen(csn, ...) pair it with this method rather than with
    ''' the message-level one.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndGetVehicleListNotBindForZenriRen(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetVehicleListNotBindForZenriRenResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetVehicleListNotBindForZenriRen(result)
        Return retVal.Body.GetVehicleListNotBindForZenriRenResult
    End Function
    
    ''' <summary>
    ''' Begin callback that InvokeAsync calls with the argument array plus its own callback and
    ''' state. It rebuilds the typed argument and starts the call through the flat-argument Begin
    ''' method.
    ''' </summary>
    Private Function OnBeginGetVehicleListNotBindForZenriRen(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Return Me.BeginGetVehicleListNotBindForZenriRen(csn, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The one-element array becomes e.Results for the
    ''' GetVehicleListNotBindForZenriRenCompleted event args.
    ''' </summary>
    Private Function OnEndGetVehicleListNotBindForZenriRen(ByVal result As System.IAsyncResult) As Object()
        ' InvokeAsync calls this once the channel signals completion. An exception thrown by End
        ' here is captured by ClientBase and arrives as the Error of the completed event args
        ' instead of being thrown.
        Dim retVal As String = Me.EndGetVehicleListNotBindForZenriRen(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback. It takes the InvokeAsyncCompletedEventArgs that ClientBase built and
    ''' copies Results, Error, Cancelled and UserState into the typed event args. If no handler is
    ''' attached to GetVehicleListNotBindForZenriRenCompleted, the result and any error are dropped.
    ''' </summary>
    Private Sub OnGetVehicleListNotBindForZenriRenCompleted(ByVal state As Object)
        ' GetVehicleListNotBindForZenriRenCompletedEvent is the backing delegate that VB declares
        ' for the event. Testing it avoids building event args that no handler would receive.
        If (Not (Me.GetVehicleListNotBindForZenriRenCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetVehicleListNotBindForZenriRenCompleted(Me, New GetVehicleListNotBindForZenriRenCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This overload has no user state, so the completed event's UserState is Nothing. Several
    ''' overlapping calls made this way cannot be told apart by state.
    ''' </summary>
    Public Overloads Sub GetVehicleListNotBindForZenriRenAsync(ByVal csn As Integer)
        Me.GetVehicleListNotBindForZenriRenAsync(csn, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based start. On first use it binds the three callbacks to fields, then hands them, the
    ''' argument array and userState to ClientBase.InvokeAsync, which returns at once. The result
    ''' arrives only through GetVehicleListNotBindForZenriRenCompleted, never as a return value.
    ''' </summary>
    Public Overloads Sub GetVehicleListNotBindForZenriRenAsync(ByVal csn As Integer, ByVal userState As Object)
        ' Each delegate is created once per client instance and reused by later calls. The null
        ' checks take no lock, so concurrent first calls may each assign a delegate, but every
        ' copy points at the same method.
        If (Me.onBeginGetVehicleListNotBindForZenriRenDelegate Is Nothing) Then
            Me.onBeginGetVehicleListNotBindForZenriRenDelegate = AddressOf Me.OnBeginGetVehicleListNotBindForZenriRen
        End If
        If (Me.onEndGetVehicleListNotBindForZenriRenDelegate Is Nothing) Then
            Me.onEndGetVehicleListNotBindForZenriRenDelegate = AddressOf Me.OnEndGetVehicleListNotBindForZenriRen
        End If
        If (Me.onGetVehicleListNotBindForZenriRenCompletedDelegate Is Nothing) Then
            Me.onGetVehicleListNotBindForZenriRenCompletedDelegate = AddressOf Me.OnGetVehicleListNotBindForZenriRenCompleted
        End If
        ' csn is boxed as an Integer at index 0 and unboxed by
        ' OnBeginGetVehicleListNotBindForZenriRen.
        MyBase.InvokeAsync(Me.onBeginGetVehicleListNotBindForZenriRenDelegate, New Object() {csn}, Me.onEndGetVehicleListNotBindForZenriRenDelegate, Me.onGetVehicleListNotBindForZenriRenCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Contract-level operation that shares its name with the flat overload below. The parameter
    ''' types keep the two apart, and the request message goes to the channel as is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function GetVehicleListByUsername(ByVal request As VoiceBoxService.MainService.GetVehicleListByUsernameRequest) As VoiceBoxService.MainService.GetVehicleListByUsernameResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetVehicleListByUsername
        Return MyBase.Channel.GetVehicleListByUsername(request)
    End Function
    
    ''' <summary>
    ''' Blocking lookup by user name and password. Both strings go into the request body unchanged,
    ''' userName and then pass, and the reply's result string is returned. Nothing arguments are
    ''' passed on as they are.
    ''' </summary>
    Public Function GetVehicleListByUsername(ByVal userName As String, ByVal pass As String) As String
        Dim inValue As VoiceBoxService.MainService.GetVehicleListByUsernameRequest = New VoiceBoxService.MainService.GetVehicleListByUsernameRequest()
        inValue.Body = New VoiceBoxService.MainService.GetVehicleListByUsernameRequestBody()
        inValue.Body.userName = userName
        inValue.Body.pass = pass
        Dim retVal As VoiceBoxService.MainService.GetVehicleListByUsernameResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetVehicleListByUsername(inValue)
        Return retVal.Body.GetVehicleListByUsernameResult
    End Function
    
    ''' <summary>
    ''' Message-level Begin. It keeps the contract name, so the choice between it and the next
    ''' overload rests only on the type of the first parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginGetVehicleListByUsername(ByVal request As VoiceBoxService.MainService.GetVehicleListByUsernameRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetVehicleListByUsername
        Return MyBase.Channel.BeginGetVehicleListByUsername(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat start for the user-name lookup. It builds the same body as the blocking call and
    ''' returns the channel's IAsyncResult, which must later go to EndGetVehicleListByUsername.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginGetVehicleListByUsername(ByVal userName As String, ByVal pass As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetVehicleListByUsernameRequest = New VoiceBoxService.MainService.GetVehicleListByUsernameRequest()
        inValue.Body = New VoiceBoxService.MainService.GetVehicleListByUsernameRequestBody()
        inValue.Body.userName = userName
        inValue.Body.pass = pass
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetVehicleListByUsername(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Message-level End. It accepts the IAsyncResult from either Begin overload, because both
    ''' reach the same channel call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndGetVehicleListByUsername(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetVehicleListByUsernameResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetVehicleListByUsername
        Return MyBase.Channel.EndGetVehicleListByUsername(result)
    End Function
    
    ''' <summary>
    ''' Returns Body.GetVehicleListByUsernameResult from the reply, the same string the blocking
    ''' call gives.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndGetVehicleListByUsername(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetVehicleListByUsernameResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetVehicleListByUsername(result)
        Return retVal.Body.GetVehicleListByUsernameResult
    End Function
    
    ''' <summary>
    ''' Slot 0 holds userName and slot 1 holds pass, matching the two-element array built in
    ''' GetVehicleListByUsernameAsync. Swapping either side would send the password as the user
    ''' name.
    ''' </summary>
    Private Function OnBeginGetVehicleListByUsername(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim userName As String = CType(inValues(0),String)
        Dim pass As String = CType(inValues(1),String)
        Return Me.BeginGetVehicleListByUsername(userName, pass, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the result string as the single element that becomes Results in
    ''' GetVehicleListByUsernameCompletedEventArgs.
    ''' </summary>
    Private Function OnEndGetVehicleListByUsername(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetVehicleListByUsername(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetVehicleListByUsernameCompleted only when a handler is attached. A failed call
    ''' still arrives here, carried in e.Error rather than thrown.
    ''' </summary>
    Private Sub OnGetVehicleListByUsernameCompleted(ByVal state As Object)
        If (Not (Me.GetVehicleListByUsernameCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetVehicleListByUsernameCompleted(Me, New GetVehicleListByUsernameCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the lookup with userState set to Nothing.
    ''' </summary>
    Public Overloads Sub GetVehicleListByUsernameAsync(ByVal userName As String, ByVal pass As String)
        Me.GetVehicleListByUsernameAsync(userName, pass, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses the same lazy delegate setup as the other Async methods. The array {userName, pass} is
    ''' the only link between these arguments and OnBeginGetVehicleListByUsername.
    ''' </summary>
    Public Overloads Sub GetVehicleListByUsernameAsync(ByVal userName As String, ByVal pass As String, ByVal userState As Object)
        If (Me.onBeginGetVehicleListByUsernameDelegate Is Nothing) Then
            Me.onBeginGetVehicleListByUsernameDelegate = AddressOf Me.OnBeginGetVehicleListByUsername
        End If
        If (Me.onEndGetVehicleListByUsernameDelegate Is Nothing) Then
            Me.onEndGetVehicleListByUsernameDelegate = AddressOf Me.OnEndGetVehicleListByUsername
        End If
        If (Me.onGetVehicleListByUsernameCompletedDelegate Is Nothing) Then
            Me.onGetVehicleListByUsernameCompletedDelegate = AddressOf Me.OnGetVehicleListByUsernameCompleted
        End If
        ' For example, GetVehicleListByUsernameAsync("a", "b", 5) sends userName "a" and pass "b",
        ' and the completed event later carries UserState 5.
        MyBase.InvokeAsync(Me.onBeginGetVehicleListByUsernameDelegate, New Object() {userName, pass}, Me.onEndGetVehicleListByUsernameDelegate, Me.onGetVehicleListByUsernameCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Contract operation for terminal data. It forwards the request message to the channel
    ''' unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function GetPlanetDataByTerminalidNoZip(ByVal request As VoiceBoxService.MainService.GetPlanetDataByTerminalidNoZipRequest) As VoiceBoxService.MainService.GetPlanetDataByTerminalidNoZipResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetPlanetDataByTerminalidNoZip
        Return MyBase.Channel.GetPlanetDataByTerminalidNoZip(request)
    End Function
    
    ''' <summary>
    ''' Blocking query by terminal id over the span from statTime to endTime, plus four flags. Each
    ''' argument is copied into the body field of the same name, and the reply string is returned.
    ''' The times are ULong, so negative values cannot be passed, and no ordering of start and end
    ''' is checked here.
    ''' </summary>
    Public Function GetPlanetDataByTerminalidNoZip(ByVal terminalid As String, ByVal statTime As ULong, ByVal endTime As ULong, ByVal downloadZero As Boolean, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.GetPlanetDataByTerminalidNoZipRequest = New VoiceBoxService.MainService.GetPlanetDataByTerminalidNoZipRequest()
        inValue.Body = New VoiceBoxService.MainService.GetPlanetDataByTerminalidNoZipRequestBody()
        inValue.Body.terminalid = terminalid
        inValue.Body.statTime = statTime
        inValue.Body.endTime = endTime
        inValue.Body.downloadZero = downloadZero
        inValue.Body.isReal = isReal
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.isContainsInvalid = isContainsInvalid
        Dim retVal As VoiceBoxService.MainService.GetPlanetDataByTerminalidNoZipResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetPlanetDataByTerminalidNoZip(inValue)
        Return retVal.Body.GetPlanetDataByTerminalidNoZipResult
    End Function
    
    ''' <summary>
    ''' Message-level Begin for the terminal query. The IAsyncResult it returns belongs to the
    ''' channel and must be completed through an EndGetPlanetDataByTerminalidNoZip method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginGetPlanetDataByTerminalidNoZip(ByVal request As VoiceBoxService.MainService.GetPlanetDataByTerminalidNoZipRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetPlanetDataByTerminalidNoZip
        Return MyBase.Channel.BeginGetPlanetDataByTerminalidNoZip(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat start that takes the seven query arguments in the same order as the blocking call,
    ''' followed by callback and asyncState.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginGetPlanetDataByTerminalidNoZip(ByVal terminalid As String, ByVal statTime As ULong, ByVal endTime As ULong, ByVal downloadZero As Boolean, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetPlanetDataByTerminalidNoZipRequest = New VoiceBoxService.MainService.GetPlanetDataByTerminalidNoZipRequest()
        inValue.Body = New VoiceBoxService.MainService.GetPlanetDataByTerminalidNoZipRequestBody()
        inValue.Body.terminalid = terminalid
        inValue.Body.statTime = statTime
        inValue.Body.endTime = endTime
        inValue.Body.downloadZero = downloadZero
        inValue.Body.isReal = isReal
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.isContainsInvalid = isContainsInvalid
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetPlanetDataByTerminalidNoZip(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Message-level End. It blocks until the reply arrives and rethrows any fault from the call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndGetPlanetDataByTerminalidNoZip(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetPlanetDataByTerminalidNoZipResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetPlanetDataByTerminalidNoZip
        Return MyBase.Channel.EndGetPlanetDataByTerminalidNoZip(result)
    End Function
    
    ''' <summary>
    ''' Unwraps the reply to Body.GetPlanetDataByTerminalidNoZipResult, the same string the blocking
    ''' call returns.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndGetPlanetDataByTerminalidNoZip(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetPlanetDataByTerminalidNoZipResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetPlanetDataByTerminalidNoZip(result)
        Return retVal.Body.GetPlanetDataByTerminalidNoZipResult
    End Function
    
    ''' <summary>
    ''' Reads the seven values back by position: 0 terminalid, 1 statTime, 2 endTime, 3
    ''' downloadZero, 4 isReal, 5 isTidLogin, 6 isContainsInvalid. Adding or reordering a parameter
    ''' means changing this method and the array in GetPlanetDataByTerminalidNoZipAsync together.
    ''' </summary>
    Private Function OnBeginGetPlanetDataByTerminalidNoZip(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim terminalid As String = CType(inValues(0),String)
        ' The times were stored as ULong when the array was built, so converting them back keeps
        ' the full 64-bit range.
        Dim statTime As ULong = CType(inValues(1),ULong)
        Dim endTime As ULong = CType(inValues(2),ULong)
        Dim downloadZero As Boolean = CType(inValues(3),Boolean)
        Dim isReal As Boolean = CType(inValues(4),Boolean)
        Dim isTidLogin As Boolean = CType(inValues(5),Boolean)
        Dim isContainsInvalid As Boolean = CType(inValues(6),Boolean)
        Return Me.BeginGetPlanetDataByTerminalidNoZip(terminalid, statTime, endTime, downloadZero, isReal, isTidLogin, isContainsInvalid, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the result string in the single-element array that ClientBase places in Results.
    ''' </summary>
    Private Function OnEndGetPlanetDataByTerminalidNoZip(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetPlanetDataByTerminalidNoZip(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Copies the ClientBase event args into GetPlanetDataByTerminalidNoZipCompletedEventArgs. It
    ''' does nothing when no handler is attached.
    ''' </summary>
    Private Sub OnGetPlanetDataByTerminalidNoZipCompleted(ByVal state As Object)
        If (Not (Me.GetPlanetDataByTerminalidNoZipCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetPlanetDataByTerminalidNoZipCompleted(Me, New GetPlanetDataByTerminalidNoZipCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the terminal query with userState set to Nothing.
    ''' </summary>
    Public Overloads Sub GetPlanetDataByTerminalidNoZipAsync(ByVal terminalid As String, ByVal statTime As ULong, ByVal endTime As ULong, ByVal downloadZero As Boolean, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean)
        Me.GetPlanetDataByTerminalidNoZipAsync(terminalid, statTime, endTime, downloadZero, isReal, isTidLogin, isContainsInvalid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily binds the three callbacks, as the other Async methods do, then starts the call
    ''' through InvokeAsync and returns before the reply.
    ''' </summary>
    Public Overloads Sub GetPlanetDataByTerminalidNoZipAsync(ByVal terminalid As String, ByVal statTime As ULong, ByVal endTime As ULong, ByVal downloadZero As Boolean, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean, ByVal userState As Object)
        If (Me.onBeginGetPlanetDataByTerminalidNoZipDelegate Is Nothing) Then
            Me.onBeginGetPlanetDataByTerminalidNoZipDelegate = AddressOf Me.OnBeginGetPlanetDataByTerminalidNoZip
        End If
        If (Me.onEndGetPlanetDataByTerminalidNoZipDelegate Is Nothing) Then
            Me.onEndGetPlanetDataByTerminalidNoZipDelegate = AddressOf Me.OnEndGetPlanetDataByTerminalidNoZip
        End If
        If (Me.onGetPlanetDataByTerminalidNoZipCompletedDelegate Is Nothing) Then
            Me.onGetPlanetDataByTerminalidNoZipCompletedDelegate = AddressOf Me.OnGetPlanetDataByTerminalidNoZipCompleted
        End If
        ' The four Boolean flags sit in slots 3 to 6. Because they share one type, putting two in
        ' the wrong order would still compile and run, silently swapping their meanings.
        MyBase.InvokeAsync(Me.onBeginGetPlanetDataByTerminalidNoZipDelegate, New Object() {terminalid, statTime, endTime, downloadZero, isReal, isTidLogin, isContainsInvalid}, Me.onEndGetPlanetDataByTerminalidNoZipDelegate, Me.onGetPlanetDataByTerminalidNoZipCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Takes the same arguments as the NoZip operation but is a separate contract operation with
    ''' its own request and response types.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function GetPlanetDataByTerminalid(ByVal request As VoiceBoxService.MainService.GetPlanetDataByTerminalidRequest) As VoiceBoxService.MainService.GetPlanetDataByTerminalidResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetPlanetDataByTerminalid
        Return MyBase.Channel.GetPlanetDataByTerminalid(request)
    End Function
    
    ''' <summary>
    ''' Blocking counterpart of GetPlanetDataByTerminalidNoZip, with identical parameters and body
    ''' fields. Only the operation called and the result field read differ.
    ''' </summary>
    Public Function GetPlanetDataByTerminalid(ByVal terminalid As String, ByVal statTime As ULong, ByVal endTime As ULong, ByVal downloadZero As Boolean, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.GetPlanetDataByTerminalidRequest = New VoiceBoxService.MainService.GetPlanetDataByTerminalidRequest()
        inValue.Body = New VoiceBoxService.MainService.GetPlanetDataByTerminalidRequestBody()
        inValue.Body.terminalid = terminalid
        inValue.Body.statTime = statTime
        inValue.Body.endTime = endTime
        inValue.Body.downloadZero = downloadZero
        inValue.Body.isReal = isReal
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.isContainsInvalid = isContainsInvalid
        Dim retVal As VoiceBoxService.MainService.GetPlanetDataByTerminalidResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetPlanetDataByTerminalid(inValue)
        Return retVal.Body.GetPlanetDataByTerminalidResult
    End Function
    
    ''' <summary>
    ''' Message-level Begin for this operation. It passes callback and asyncState straight to the
    ''' channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginGetPlanetDataByTerminalid(ByVal request As VoiceBoxService.MainService.GetPlanetDataByTerminalidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetPlanetDataByTerminalid
        Return MyBase.Channel.BeginGetPlanetDataByTerminalid(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat start that fills the same seven body fields as the blocking call before handing the
    ''' request to the interface Begin method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginGetPlanetDataByTerminalid(ByVal terminalid As String, ByVal statTime As ULong, ByVal endTime As ULong, ByVal downloadZero As Boolean, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetPlanetDataByTerminalidRequest = New VoiceBoxService.MainService.GetPlanetDataByTerminalidRequest()
        inValue.Body = New VoiceBoxService.MainService.GetPlanetDataByTerminalidRequestBody()
        inValue.Body.terminalid = terminalid
        inValue.Body.statTime = statTime
        inValue.Body.endTime = endTime
        inValue.Body.downloadZero = downloadZero
        inValue.Body.isReal = isReal
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.isContainsInvalid = isContainsInvalid
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetPlanetDataByTerminalid(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Message-level End. A fault raised during the call is thrown from here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndGetPlanetDataByTerminalid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetPlanetDataByTerminalidResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetPlanetDataByTerminalid
        Return MyBase.Channel.EndGetPlanetDataByTerminalid(result)
    End Function
    
    ''' <summary>
    ''' Returns Body.GetPlanetDataByTerminalidResult from the reply message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndGetPlanetDataByTerminalid(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetPlanetDataByTerminalidResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetPlanetDataByTerminalid(result)
        Return retVal.Body.GetPlanetDataByTerminalidResult
    End Function
    
    ''' <summary>
    ''' Slot order must match the array built in GetPlanetDataByTerminalidAsync: terminalid,
    ''' statTime, endTime, then the four flags in parameter order.
    ''' </summary>
    Private Function OnBeginGetPlanetDataByTerminalid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim terminalid As String = CType(inValues(0),String)
        Dim statTime As ULong = CType(inValues(1),ULong)
        Dim endTime As ULong = CType(inValues(2),ULong)
        Dim downloadZero As Boolean = CType(inValues(3),Boolean)
        Dim isReal As Boolean = CType(inValues(4),Boolean)
        Dim isTidLogin As Boolean = CType(inValues(5),Boolean)
        Dim isContainsInvalid As Boolean = CType(inValues(6),Boolean)
        Return Me.BeginGetPlanetDataByTerminalid(terminalid, statTime, endTime, downloadZero, isReal, isTidLogin, isContainsInvalid, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packs the result string as the only element that later becomes Results.
    ''' </summary>
    Private Function OnEndGetPlanetDataByTerminalid(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetPlanetDataByTerminalid(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Forwards Results, Error, Cancelled and UserState to GetPlanetDataByTerminalidCompleted
    ''' handlers, if any are attached.
    ''' </summary>
    Private Sub OnGetPlanetDataByTerminalidCompleted(ByVal state As Object)
        If (Not (Me.GetPlanetDataByTerminalidCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetPlanetDataByTerminalidCompleted(Me, New GetPlanetDataByTerminalidCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the call with userState set to Nothing.
    ''' </summary>
    Public Overloads Sub GetPlanetDataByTerminalidAsync(ByVal terminalid As String, ByVal statTime As ULong, ByVal endTime As ULong, ByVal downloadZero As Boolean, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean)
        Me.GetPlanetDataByTerminalidAsync(terminalid, statTime, endTime, downloadZero, isReal, isTidLogin, isContainsInvalid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same delegate caching and InvokeAsync hand-off as GetPlanetDataByTerminalidNoZipAsync, but
    ''' it targets this operation's own callbacks.
    ''' </summary>
    Public Overloads Sub GetPlanetDataByTerminalidAsync(ByVal terminalid As String, ByVal statTime As ULong, ByVal endTime As ULong, ByVal downloadZero As Boolean, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean, ByVal userState As Object)
        If (Me.onBeginGetPlanetDataByTerminalidDelegate Is Nothing) Then
            Me.onBeginGetPlanetDataByTerminalidDelegate = AddressOf Me.OnBeginGetPlanetDataByTerminalid
        End If
        If (Me.onEndGetPlanetDataByTerminalidDelegate Is Nothing) Then
            Me.onEndGetPlanetDataByTerminalidDelegate = AddressOf Me.OnEndGetPlanetDataByTerminalid
        End If
        If (Me.onGetPlanetDataByTerminalidCompletedDelegate Is Nothing) Then
            Me.onGetPlanetDataByTerminalidCompletedDelegate = AddressOf Me.OnGetPlanetDataByTerminalidCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginGetPlanetDataByTerminalidDelegate, New Object() {terminalid, statTime, endTime, downloadZero, isReal, isTidLogin, isContainsInvalid}, Me.onEndGetPlanetDataByTerminalidDelegate, Me.onGetPlanetDataByTerminalidCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Contract operation that selects data by centersn and vehicleSn instead of a terminal id.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function GetPlanetDataByCenterSNVehicleSN(ByVal request As VoiceBoxService.MainService.GetPlanetDataByCenterSNVehicleSNRequest) As VoiceBoxService.MainService.GetPlanetDataByCenterSNVehicleSNResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetPlanetDataByCenterSNVehicleSN
        Return MyBase.Channel.GetPlanetDataByCenterSNVehicleSN(request)
    End Function
    
    ''' <summary>
    ''' Blocking query keyed by two Integer serial numbers plus the same time span and flags as the
    ''' terminal-id queries. Eight body fields are filled, then the result string is returned.
    ''' </summary>
    Public Function GetPlanetDataByCenterSNVehicleSN(ByVal centersn As Integer, ByVal vehicleSn As Integer, ByVal statTime As ULong, ByVal endTime As ULong, ByVal downloadZero As Boolean, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.GetPlanetDataByCenterSNVehicleSNRequest = New VoiceBoxService.MainService.GetPlanetDataByCenterSNVehicleSNRequest()
        inValue.Body = New VoiceBoxService.MainService.GetPlanetDataByCenterSNVehicleSNRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.vehicleSn = vehicleSn
        inValue.Body.statTime = statTime
        inValue.Body.endTime = endTime
        inValue.Body.downloadZero = downloadZero
        inValue.Body.isReal = isReal
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.isContainsInvalid = isContainsInvalid
        Dim retVal As VoiceBoxService.MainService.GetPlanetDataByCenterSNVehicleSNResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetPlanetDataByCenterSNVehicleSN(inValue)
        Return retVal.Body.GetPlanetDataByCenterSNVehicleSNResult
    End Function
    
    ''' <summary>
    ''' Message-level Begin that passes the serial-number request straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginGetPlanetDataByCenterSNVehicleSN(ByVal request As VoiceBoxService.MainService.GetPlanetDataByCenterSNVehicleSNRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetPlanetDataByCenterSNVehicleSN
        Return MyBase.Channel.BeginGetPlanetDataByCenterSNVehicleSN(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat start for the serial-number query. Callback and asyncState follow the eight query
    ''' arguments, and the IAsyncResult returned is the one the channel produced.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginGetPlanetDataByCenterSNVehicleSN(ByVal centersn As Integer, ByVal vehicleSn As Integer, ByVal statTime As ULong, ByVal endTime As ULong, ByVal downloadZero As Boolean, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetPlanetDataByCenterSNVehicleSNRequest = New VoiceBoxService.MainService.GetPlanetDataByCenterSNVehicleSNRequest()
        inValue.Body = New VoiceBoxService.MainService.GetPlanetDataByCenterSNVehicleSNRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.vehicleSn = vehicleSn
        inValue.Body.statTime = statTime
        inValue.Body.endTime = endTime
        inValue.Body.downloadZero = downloadZero
        inValue.Body.isReal = isReal
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.isContainsInvalid = isContainsInvalid
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetPlanetDataByCenterSNVehicleSN(inValue, callback, asyncState)
    End Function
    
End Class

' Wraps six SOAP operations on a WCF channel in typed and plain-argument calls. Each operation has
' layers that call down to the one below: a member implementing the MainServiceSoap interface
' forwards a request message to MyBase.Channel, a plain-argument overload builds that message and
' returns the reply's string field, and a Begin/End pair supports the IAsyncResult pattern. Five
' operations also have an event-based XAsync method. It hands ClientBase.InvokeAsync a positional
' Object array and three lazily cached delegates. These delegates unpack the array, wrap the reply
' in a one-element array and raise the matching XCompleted event. Plain-argument members reach the
' message-level members by casting Me to MainServiceSoap, so they dispatch through the interface
' whatever the implementing method is called.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel


Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Implements the interface operation at message level: the request goes to the channel exactly
    ''' as the caller built it, and the whole response message comes back. EditorBrowsable Advanced
    ''' keeps it out of default IntelliSense member lists.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetOilOmSetByVsn(ByVal request As VoiceBoxService.MainService.GetOilOmSetByVsnRequest) As VoiceBoxService.MainService.GetOilOmSetByVsnResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetOilOmSetByVsn
        Return MyBase.Channel.GetOilOmSetByVsn(request)
    End Function
    
    ''' <summary>
    ''' Synchronous plain-argument overload. It blocks until the service replies or the channel
    ''' throws, and returns only the string result field of the response body.
    ''' </summary>
    Public Function GetOilOmSetByVsn(ByVal csn As Integer, ByVal vsn As Integer, ByVal isTidLogin As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.GetOilOmSetByVsnRequest = New VoiceBoxService.MainService.GetOilOmSetByVsnRequest()
        ' The body must be created before its fields are set, because a freshly constructed
        ' request message has no body attached here.
        inValue.Body = New VoiceBoxService.MainService.GetOilOmSetByVsnRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsn = vsn
        inValue.Body.isTidLogin = isTidLogin
        ' Casting to the interface dispatches to whichever method implements
        ' MainServiceSoap.GetOilOmSetByVsn. Every plain-argument overload in this class follows
        ' the same pattern, which also reaches implementations carrying prefixed names such as
        ' MainService_MainServiceSoap_GetOilOmSampleList.
        Dim retVal As VoiceBoxService.MainService.GetOilOmSetByVsnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetOilOmSetByVsn(inValue)
        Return retVal.Body.GetOilOmSetByVsnResult
    End Function
    
    ''' <summary>
    ''' Starts the call on the channel and returns at once. The caller must later pass the same
    ''' IAsyncResult to the End member to get the response, or the exception if the call failed.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetOilOmSetByVsn(ByVal request As VoiceBoxService.MainService.GetOilOmSetByVsnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetOilOmSetByVsn
        Return MyBase.Channel.BeginGetOilOmSetByVsn(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the same request as the synchronous overload but starts it asynchronously.
    ''' OnBeginGetOilOmSetByVsn also calls this overload, so its parameter order must stay in step
    ''' with that helper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetOilOmSetByVsn(ByVal csn As Integer, ByVal vsn As Integer, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetOilOmSetByVsnRequest = New VoiceBoxService.MainService.GetOilOmSetByVsnRequest()
        inValue.Body = New VoiceBoxService.MainService.GetOilOmSetByVsnRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsn = vsn
        inValue.Body.isTidLogin = isTidLogin
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetOilOmSetByVsn(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Uses a prefixed name because the string-returning EndGetOilOmSetByVsn below has the same
    ''' parameter list, and Visual Basic cannot overload on return type alone. The Implements clause
    ''' still binds this method to the interface's End member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetOilOmSetByVsn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetOilOmSetByVsnResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetOilOmSetByVsn
        Return MyBase.Channel.EndGetOilOmSetByVsn(result)
    End Function
    
    ''' <summary>
    ''' Completes a call started by either Begin overload and blocks if the reply has not arrived
    ''' yet. A fault from the service surfaces here as an exception rather than as a result string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetOilOmSetByVsn(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetOilOmSetByVsnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetOilOmSetByVsn(result)
        Return retVal.Body.GetOilOmSetByVsnResult
    End Function
    
    ''' <summary>
    ''' Begin delegate used by InvokeAsync. It unpacks the array built in GetOilOmSetByVsnAsync by
    ''' position: for example, {12, 34, True} gives csn 12, vsn 34 and isTidLogin True. The indexes
    ''' here and the array order there must change together.
    ''' </summary>
    Private Function OnBeginGetOilOmSetByVsn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim vsn As Integer = CType(inValues(1),Integer)
        Dim isTidLogin As Boolean = CType(inValues(2),Boolean)
        Return Me.BeginGetOilOmSetByVsn(csn, vsn, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End delegate. ClientBase hands this one-element array back as Results in the completion
    ''' args, so a handler finds the reply string at Results(0).
    ''' </summary>
    Private Function OnEndGetOilOmSetByVsn(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetOilOmSetByVsn(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback for InvokeAsync. ClientBase posts it through the AsyncOperation captured
    ''' when the call started, so a caller on a UI thread receives the event on that thread.
    ''' </summary>
    Private Sub OnGetOilOmSetByVsnCompleted(ByVal state As Object)
        ' GetOilOmSetByVsnCompletedEvent is the hidden delegate field Visual Basic creates for the
        ' event. When no handler is attached it is Nothing, and the typed event args are never
        ' built.
        If (Not (Me.GetOilOmSetByVsnCompletedEvent) Is Nothing) Then
            ' If the End delegate threw, ClientBase sets Error on these args and supplies no
            ' results; the typed args pass that state on unchanged.
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetOilOmSetByVsnCompleted(Me, New GetOilOmSetByVsnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without user state. It passes Nothing as userState, so handlers of
    ''' GetOilOmSetByVsnCompleted see Nothing in UserState.
    ''' </summary>
    Public Overloads Sub GetOilOmSetByVsnAsync(ByVal csn As Integer, ByVal vsn As Integer, ByVal isTidLogin As Boolean)
        Me.GetOilOmSetByVsnAsync(csn, vsn, isTidLogin, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Creates each delegate on first use and keeps it in a field, so later calls reuse the same
    ''' instances. userState returns unchanged as UserState on the completed event, which lets one
    ''' handler tell overlapping calls apart.
    ''' </summary>
    Public Overloads Sub GetOilOmSetByVsnAsync(ByVal csn As Integer, ByVal vsn As Integer, ByVal isTidLogin As Boolean, ByVal userState As Object)
        If (Me.onBeginGetOilOmSetByVsnDelegate Is Nothing) Then
            Me.onBeginGetOilOmSetByVsnDelegate = AddressOf Me.OnBeginGetOilOmSetByVsn
        End If
        If (Me.onEndGetOilOmSetByVsnDelegate Is Nothing) Then
            Me.onEndGetOilOmSetByVsnDelegate = AddressOf Me.OnEndGetOilOmSetByVsn
        End If
        If (Me.onGetOilOmSetByVsnCompletedDelegate Is Nothing) Then
            Me.onGetOilOmSetByVsnCompletedDelegate = AddressOf Me.OnGetOilOmSetByVsnCompleted
        End If
        ' InvokeAsync calls the begin delegate with the boxed arguments, then the end delegate
        ' when the channel completes, and finally the completed delegate with the results or the
        ' error.
        MyBase.InvokeAsync(Me.onBeginGetOilOmSetByVsnDelegate, New Object() {csn, vsn, isTidLogin}, Me.onEndGetOilOmSetByVsnDelegate, Me.onGetOilOmSetByVsnCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level implementation for updating the set; it forwards the request to the channel
    ''' unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateOilOmSetByVsn(ByVal request As VoiceBoxService.MainService.UpdateOilOmSetByVsnRequest) As VoiceBoxService.MainService.UpdateOilOmSetByVsnResponse Implements VoiceBoxService.MainService.MainServiceSoap.UpdateOilOmSetByVsn
        Return MyBase.Channel.UpdateOilOmSetByVsn(request)
    End Function
    
    ''' <summary>
    ''' Places all six values in the request body as given, with no checks here on the two strings
    ''' or sensorType. It returns the service's string reply once the call finishes.
    ''' </summary>
    Public Function UpdateOilOmSetByVsn(ByVal csn As Integer, ByVal vsn As Integer, ByVal isTidLogin As Boolean, ByVal oilOmStr As String, ByVal vehicleType As String, ByVal sensorType As Integer) As String
        Dim inValue As VoiceBoxService.MainService.UpdateOilOmSetByVsnRequest = New VoiceBoxService.MainService.UpdateOilOmSetByVsnRequest()
        inValue.Body = New VoiceBoxService.MainService.UpdateOilOmSetByVsnRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsn = vsn
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.oilOmStr = oilOmStr
        inValue.Body.vehicleType = vehicleType
        inValue.Body.sensorType = sensorType
        ' Goes through the interface cast, so the reply is the message returned by the member that
        ' implements UpdateOilOmSetByVsn.
        Dim retVal As VoiceBoxService.MainService.UpdateOilOmSetByVsnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).UpdateOilOmSetByVsn(inValue)
        Return retVal.Body.UpdateOilOmSetByVsnResult
    End Function
    
    ''' <summary>
    ''' Starts the update on the channel. The matching End member must receive this IAsyncResult to
    ''' finish the call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUpdateOilOmSetByVsn(ByVal request As VoiceBoxService.MainService.UpdateOilOmSetByVsnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginUpdateOilOmSetByVsn
        Return MyBase.Channel.BeginUpdateOilOmSetByVsn(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart of the six-argument overload. OnBeginUpdateOilOmSetByVsn calls it
    ''' with values taken from the InvokeAsync array.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUpdateOilOmSetByVsn(ByVal csn As Integer, ByVal vsn As Integer, ByVal isTidLogin As Boolean, ByVal oilOmStr As String, ByVal vehicleType As String, ByVal sensorType As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.UpdateOilOmSetByVsnRequest = New VoiceBoxService.MainService.UpdateOilOmSetByVsnRequest()
        inValue.Body = New VoiceBoxService.MainService.UpdateOilOmSetByVsnRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsn = vsn
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.oilOmStr = oilOmStr
        inValue.Body.vehicleType = vehicleType
        inValue.Body.sensorType = sensorType
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginUpdateOilOmSetByVsn(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Gets a prefixed name so the string-returning EndUpdateOilOmSetByVsn can keep the plain name
    ''' with the same parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndUpdateOilOmSetByVsn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateOilOmSetByVsnResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndUpdateOilOmSetByVsn
        Return MyBase.Channel.EndUpdateOilOmSetByVsn(result)
    End Function
    
    ''' <summary>
    ''' Finishes the update started by either Begin overload and extracts UpdateOilOmSetByVsnResult
    ''' from the response body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndUpdateOilOmSetByVsn(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.UpdateOilOmSetByVsnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndUpdateOilOmSetByVsn(result)
        Return retVal.Body.UpdateOilOmSetByVsnResult
    End Function
    
    ''' <summary>
    ''' Indexes 0 to 5 follow the array built in UpdateOilOmSetByVsnAsync: csn, vsn, isTidLogin,
    ''' oilOmStr, vehicleType, sensorType. Inserting a parameter means renumbering both places.
    ''' </summary>
    Private Function OnBeginUpdateOilOmSetByVsn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim vsn As Integer = CType(inValues(1),Integer)
        Dim isTidLogin As Boolean = CType(inValues(2),Boolean)
        Dim oilOmStr As String = CType(inValues(3),String)
        Dim vehicleType As String = CType(inValues(4),String)
        Dim sensorType As Integer = CType(inValues(5),Integer)
        Return Me.BeginUpdateOilOmSetByVsn(csn, vsn, isTidLogin, oilOmStr, vehicleType, sensorType, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the update's string reply as the single element of Results for the completion
    ''' callback.
    ''' </summary>
    Private Function OnEndUpdateOilOmSetByVsn(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndUpdateOilOmSetByVsn(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Converts ClientBase's untyped completion args into UpdateOilOmSetByVsnCompletedEventArgs. It
    ''' only does so when at least one handler is subscribed.
    ''' </summary>
    Private Sub OnUpdateOilOmSetByVsnCompleted(ByVal state As Object)
        If (Not (Me.UpdateOilOmSetByVsnCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent UpdateOilOmSetByVsnCompleted(Me, New UpdateOilOmSetByVsnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Delegates to the full overload with Nothing as user state.
    ''' </summary>
    Public Overloads Sub UpdateOilOmSetByVsnAsync(ByVal csn As Integer, ByVal vsn As Integer, ByVal isTidLogin As Boolean, ByVal oilOmStr As String, ByVal vehicleType As String, ByVal sensorType As Integer)
        Me.UpdateOilOmSetByVsnAsync(csn, vsn, isTidLogin, oilOmStr, vehicleType, sensorType, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Uses the same lazy delegate caching as the other XAsync methods. The boxed array must list
    ''' the six values in the order OnBeginUpdateOilOmSetByVsn reads them.
    ''' </summary>
    Public Overloads Sub UpdateOilOmSetByVsnAsync(ByVal csn As Integer, ByVal vsn As Integer, ByVal isTidLogin As Boolean, ByVal oilOmStr As String, ByVal vehicleType As String, ByVal sensorType As Integer, ByVal userState As Object)
        If (Me.onBeginUpdateOilOmSetByVsnDelegate Is Nothing) Then
            Me.onBeginUpdateOilOmSetByVsnDelegate = AddressOf Me.OnBeginUpdateOilOmSetByVsn
        End If
        If (Me.onEndUpdateOilOmSetByVsnDelegate Is Nothing) Then
            Me.onEndUpdateOilOmSetByVsnDelegate = AddressOf Me.OnEndUpdateOilOmSetByVsn
        End If
        If (Me.onUpdateOilOmSetByVsnCompletedDelegate Is Nothing) Then
            Me.onUpdateOilOmSetByVsnCompletedDelegate = AddressOf Me.OnUpdateOilOmSetByVsnCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginUpdateOilOmSetByVsnDelegate, New Object() {csn, vsn, isTidLogin, oilOmStr, vehicleType, sensorType}, Me.onEndUpdateOilOmSetByVsnDelegate, Me.onUpdateOilOmSetByVsnCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level import call; it forwards the request to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ImportOilOmSample(ByVal request As VoiceBoxService.MainService.ImportOilOmSampleRequest) As VoiceBoxService.MainService.ImportOilOmSampleResponse Implements VoiceBoxService.MainService.MainServiceSoap.ImportOilOmSample
        Return MyBase.Channel.ImportOilOmSample(request)
    End Function
    
    ''' <summary>
    ''' Sends csn and urlStr as plain body fields; this client only passes urlStr on as text and
    ''' neither parses nor fetches it. It returns the service's string reply.
    ''' </summary>
    Public Function ImportOilOmSample(ByVal csn As Integer, ByVal urlStr As String) As String
        Dim inValue As VoiceBoxService.MainService.ImportOilOmSampleRequest = New VoiceBoxService.MainService.ImportOilOmSampleRequest()
        inValue.Body = New VoiceBoxService.MainService.ImportOilOmSampleRequestBody()
        inValue.Body.csn = csn
        inValue.Body.urlStr = urlStr
        Dim retVal As VoiceBoxService.MainService.ImportOilOmSampleResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).ImportOilOmSample(inValue)
        Return retVal.Body.ImportOilOmSampleResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginImportOilOmSample(ByVal request As VoiceBoxService.MainService.ImportOilOmSampleRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginImportOilOmSample
        Return MyBase.Channel.BeginImportOilOmSample(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of the two-argument import. OnBeginImportOilOmSample calls it when the
    ''' call comes through ImportOilOmSampleAsync.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginImportOilOmSample(ByVal csn As Integer, ByVal urlStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.ImportOilOmSampleRequest = New VoiceBoxService.MainService.ImportOilOmSampleRequest()
        inValue.Body = New VoiceBoxService.MainService.ImportOilOmSampleRequestBody()
        inValue.Body.csn = csn
        inValue.Body.urlStr = urlStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginImportOilOmSample(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed so the plain EndImportOilOmSample name can return the unwrapped string for the same
    ''' IAsyncResult parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndImportOilOmSample(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.ImportOilOmSampleResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndImportOilOmSample
        Return MyBase.Channel.EndImportOilOmSample(result)
    End Function
    
    ''' <summary>
    ''' Blocks until the import reply is available and returns ImportOilOmSampleResult from its
    ''' body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndImportOilOmSample(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.ImportOilOmSampleResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndImportOilOmSample(result)
        Return retVal.Body.ImportOilOmSampleResult
    End Function
    
    ''' <summary>
    ''' Reads a two-element array in the order ImportOilOmSampleAsync builds it: csn at index 0 and
    ''' urlStr at index 1.
    ''' </summary>
    Private Function OnBeginImportOilOmSample(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim urlStr As String = CType(inValues(1),String)
        Return Me.BeginImportOilOmSample(csn, urlStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packs the import reply so ClientBase can deliver it as Results(0) on the completed event.
    ''' </summary>
    Private Function OnEndImportOilOmSample(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndImportOilOmSample(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises ImportOilOmSampleCompleted with results, error, cancellation flag and user state
    ''' copied from ClientBase's args.
    ''' </summary>
    Private Sub OnImportOilOmSampleCompleted(ByVal state As Object)
        If (Not (Me.ImportOilOmSampleCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent ImportOilOmSampleCompleted(Me, New ImportOilOmSampleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the import with no user state; completion is reported only through the
    ''' ImportOilOmSampleCompleted event.
    ''' </summary>
    Public Overloads Sub ImportOilOmSampleAsync(ByVal csn As Integer, ByVal urlStr As String)
        Me.ImportOilOmSampleAsync(csn, urlStr, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Caches the import's three delegates on first use, then hands {csn, urlStr} to InvokeAsync.
    ''' </summary>
    Public Overloads Sub ImportOilOmSampleAsync(ByVal csn As Integer, ByVal urlStr As String, ByVal userState As Object)
        If (Me.onBeginImportOilOmSampleDelegate Is Nothing) Then
            Me.onBeginImportOilOmSampleDelegate = AddressOf Me.OnBeginImportOilOmSample
        End If
        If (Me.onEndImportOilOmSampleDelegate Is Nothing) Then
            Me.onEndImportOilOmSampleDelegate = AddressOf Me.OnEndImportOilOmSample
        End If
        If (Me.onImportOilOmSampleCompletedDelegate Is Nothing) Then
            Me.onImportOilOmSampleCompletedDelegate = AddressOf Me.OnImportOilOmSampleCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginImportOilOmSampleDelegate, New Object() {csn, urlStr}, Me.onEndImportOilOmSampleDelegate, Me.onImportOilOmSampleCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Implements the interface's GetOilOmSampleList under a prefixed name, while the plain name
    ''' belongs to the csn-only overload below. That overload reaches this method through the
    ''' interface cast, not by name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_GetOilOmSampleList(ByVal request As VoiceBoxService.MainService.GetOilOmSampleListRequest) As VoiceBoxService.MainService.GetOilOmSampleListResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetOilOmSampleList
        Return MyBase.Channel.GetOilOmSampleList(request)
    End Function
    
    ''' <summary>
    ''' Requests the list for one csn and returns GetOilOmSampleListResult from the response body.
    ''' </summary>
    Public Function GetOilOmSampleList(ByVal csn As Integer) As String
        Dim inValue As VoiceBoxService.MainService.GetOilOmSampleListRequest = New VoiceBoxService.MainService.GetOilOmSampleListRequest()
        inValue.Body = New VoiceBoxService.MainService.GetOilOmSampleListRequestBody()
        inValue.Body.csn = csn
        Dim retVal As VoiceBoxService.MainService.GetOilOmSampleListResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetOilOmSampleList(inValue)
        Return retVal.Body.GetOilOmSampleListResult
    End Function
    
    ''' <summary>
    ''' Also carries a prefixed name. BeginGetOilOmSampleList(csn, ...) reaches it only through the
    ''' interface cast.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_BeginGetOilOmSampleList(ByVal request As VoiceBoxService.MainService.GetOilOmSampleListRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetOilOmSampleList
        Return MyBase.Channel.BeginGetOilOmSampleList(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds a request holding only csn and starts it through the interface's
    ''' BeginGetOilOmSampleList.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetOilOmSampleList(ByVal csn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetOilOmSampleListRequest = New VoiceBoxService.MainService.GetOilOmSampleListRequest()
        inValue.Body = New VoiceBoxService.MainService.GetOilOmSampleListRequestBody()
        inValue.Body.csn = csn
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetOilOmSampleList(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Interface End member for the list call; it returns the full response message from the
    ''' channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetOilOmSampleList(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetOilOmSampleListResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetOilOmSampleList
        Return MyBase.Channel.EndGetOilOmSampleList(result)
    End Function
    
    ''' <summary>
    ''' Finishes a list call started by either Begin form and unwraps the string result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetOilOmSampleList(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetOilOmSampleListResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetOilOmSampleList(result)
        Return retVal.Body.GetOilOmSampleListResult
    End Function
    
    ''' <summary>
    ''' The list call has a single argument, so the InvokeAsync array holds only csn at index 0.
    ''' </summary>
    Private Function OnBeginGetOilOmSampleList(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Return Me.BeginGetOilOmSampleList(csn, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the list string as the sole element of the results array.
    ''' </summary>
    Private Function OnEndGetOilOmSampleList(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetOilOmSampleList(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetOilOmSampleListCompleted only when a handler is attached. Otherwise it drops the
    ''' completion args.
    ''' </summary>
    Private Sub OnGetOilOmSampleListCompleted(ByVal state As Object)
        If (Not (Me.GetOilOmSampleListCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetOilOmSampleListCompleted(Me, New GetOilOmSampleListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as user state.
    ''' </summary>
    Public Overloads Sub GetOilOmSampleListAsync(ByVal csn As Integer)
        Me.GetOilOmSampleListAsync(csn, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Stores the list call's three delegates on first use and sends a one-element array {csn}
    ''' through InvokeAsync.
    ''' </summary>
    Public Overloads Sub GetOilOmSampleListAsync(ByVal csn As Integer, ByVal userState As Object)
        If (Me.onBeginGetOilOmSampleListDelegate Is Nothing) Then
            Me.onBeginGetOilOmSampleListDelegate = AddressOf Me.OnBeginGetOilOmSampleList
        End If
        If (Me.onEndGetOilOmSampleListDelegate Is Nothing) Then
            Me.onEndGetOilOmSampleListDelegate = AddressOf Me.OnEndGetOilOmSampleList
        End If
        If (Me.onGetOilOmSampleListCompletedDelegate Is Nothing) Then
            Me.onGetOilOmSampleListCompletedDelegate = AddressOf Me.OnGetOilOmSampleListCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginGetOilOmSampleListDelegate, New Object() {csn}, Me.onEndGetOilOmSampleListDelegate, Me.onGetOilOmSampleListCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level driver import; it forwards the request to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ImportDrivers(ByVal request As VoiceBoxService.MainService.ImportDriversRequest) As VoiceBoxService.MainService.ImportDriversResponse Implements VoiceBoxService.MainService.MainServiceSoap.ImportDrivers
        Return MyBase.Channel.ImportDrivers(request)
    End Function
    
    ''' <summary>
    ''' Takes the same argument shape as ImportOilOmSample, csn and urlStr, but builds an
    ''' ImportDriversRequest and returns ImportDriversResult.
    ''' </summary>
    Public Function ImportDrivers(ByVal csn As Integer, ByVal urlStr As String) As String
        Dim inValue As VoiceBoxService.MainService.ImportDriversRequest = New VoiceBoxService.MainService.ImportDriversRequest()
        inValue.Body = New VoiceBoxService.MainService.ImportDriversRequestBody()
        inValue.Body.csn = csn
        inValue.Body.urlStr = urlStr
        Dim retVal As VoiceBoxService.MainService.ImportDriversResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).ImportDrivers(inValue)
        Return retVal.Body.ImportDriversResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginImportDrivers(ByVal request As VoiceBoxService.MainService.ImportDriversRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginImportDrivers
        Return MyBase.Channel.BeginImportDrivers(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of the two-argument driver import, called by OnBeginImportDrivers.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginImportDrivers(ByVal csn As Integer, ByVal urlStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.ImportDriversRequest = New VoiceBoxService.MainService.ImportDriversRequest()
        inValue.Body = New VoiceBoxService.MainService.ImportDriversRequestBody()
        inValue.Body.csn = csn
        inValue.Body.urlStr = urlStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginImportDrivers(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed so the plain EndImportDrivers can return the unwrapped string for the same
    ''' IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndImportDrivers(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.ImportDriversResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndImportDrivers
        Return MyBase.Channel.EndImportDrivers(result)
    End Function
    
    ''' <summary>
    ''' Blocks until the driver import finishes and returns the string result. Service faults are
    ''' thrown here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndImportDrivers(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.ImportDriversResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndImportDrivers(result)
        Return retVal.Body.ImportDriversResult
    End Function
    
    ''' <summary>
    ''' Reads csn from index 0 and urlStr from index 1, matching the array in ImportDriversAsync.
    ''' </summary>
    Private Function OnBeginImportDrivers(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim urlStr As String = CType(inValues(1),String)
        Return Me.BeginImportDrivers(csn, urlStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Puts the driver import reply in a one-element results array.
    ''' </summary>
    Private Function OnEndImportDrivers(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndImportDrivers(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Converts ClientBase's completion args to ImportDriversCompletedEventArgs and raises the
    ''' event when handlers exist.
    ''' </summary>
    Private Sub OnImportDriversCompleted(ByVal state As Object)
        If (Not (Me.ImportDriversCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent ImportDriversCompleted(Me, New ImportDriversCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the driver import with Nothing as user state.
    ''' </summary>
    Public Overloads Sub ImportDriversAsync(ByVal csn As Integer, ByVal urlStr As String)
        Me.ImportDriversAsync(csn, urlStr, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Caches the driver import delegates on first use and passes {csn, urlStr} and userState to
    ''' InvokeAsync.
    ''' </summary>
    Public Overloads Sub ImportDriversAsync(ByVal csn As Integer, ByVal urlStr As String, ByVal userState As Object)
        If (Me.onBeginImportDriversDelegate Is Nothing) Then
            Me.onBeginImportDriversDelegate = AddressOf Me.OnBeginImportDrivers
        End If
        If (Me.onEndImportDriversDelegate Is Nothing) Then
            Me.onEndImportDriversDelegate = AddressOf Me.OnEndImportDrivers
        End If
        If (Me.onImportDriversCompletedDelegate Is Nothing) Then
            Me.onImportDriversCompletedDelegate = AddressOf Me.OnImportDriversCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginImportDriversDelegate, New Object() {csn, urlStr}, Me.onEndImportDriversDelegate, Me.onImportDriversCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level sample update; it forwards the request to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateOilOmSample(ByVal request As VoiceBoxService.MainService.UpdateOilOmSampleRequest) As VoiceBoxService.MainService.UpdateOilOmSampleResponse Implements VoiceBoxService.MainService.MainServiceSoap.UpdateOilOmSample
        Return MyBase.Channel.UpdateOilOmSample(request)
    End Function
    
    ''' <summary>
    ''' Sends csn and ooStr in one request body and returns UpdateOilOmSampleResult once the call
    ''' completes.
    ''' </summary>
    Public Function UpdateOilOmSample(ByVal csn As Integer, ByVal ooStr As String) As String
        Dim inValue As VoiceBoxService.MainService.UpdateOilOmSampleRequest = New VoiceBoxService.MainService.UpdateOilOmSampleRequest()
        inValue.Body = New VoiceBoxService.MainService.UpdateOilOmSampleRequestBody()
        inValue.Body.csn = csn
        inValue.Body.ooStr = ooStr
        Dim retVal As VoiceBoxService.MainService.UpdateOilOmSampleResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).UpdateOilOmSample(inValue)
        Return retVal.Body.UpdateOilOmSampleResult
    End Function
    
    ''' <summary>
    ''' Starts the sample update on the channel and returns the IAsyncResult that must later be
    ''' passed to its End member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUpdateOilOmSample(ByVal request As VoiceBoxService.MainService.UpdateOilOmSampleRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginUpdateOilOmSample
        Return MyBase.Channel.BeginUpdateOilOmSample(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the {csn, ooStr} request body and starts it through the interface's
    ''' BeginUpdateOilOmSample.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUpdateOilOmSample(ByVal csn As Integer, ByVal ooStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.UpdateOilOmSampleRequest = New VoiceBoxService.MainService.UpdateOilOmSampleRequest()
        inValue.Body = New VoiceBoxService.MainService.UpdateOilOmSampleRequestBody()
        inValue.Body.csn = csn
        inValue.Body.ooStr = ooStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginUpdateOilOmSample(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes a sample update and returns the whole response message. Callers who want the
    ''' string read Body.UpdateOilOmSampleResult from it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndUpdateOilOmSample(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateOilOmSampleResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndUpdateOilOmSample
        Return MyBase.Channel.EndUpdateOilOmSample(result)
    End Function
    
End Class

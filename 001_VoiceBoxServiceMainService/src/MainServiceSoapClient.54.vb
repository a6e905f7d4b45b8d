' Exposes the SOAP operations of a WCF client built on ClientBase in several calling styles that
' all end at MyBase.Channel. Flat-parameter methods pack their arguments into a request message's
' Body and call through a cast to the MainServiceSoap interface, which reaches the explicit
' implementation that forwards to the channel; the reply's Body result string is returned.
' Begin/End pairs do the same under the IAsyncResult pattern. The event-based *Async methods give
' ClientBase.InvokeAsync an argument array and three lazily cached delegates: OnBegin unpacks the
' array by position, OnEnd wraps the string, and OnCompleted raises the operation's Completed
' event.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Builds a CmdDailyReportRequest from the flat arguments and starts it asynchronously. The
    ''' returned IAsyncResult must later be passed to EndCmdDailyReport to obtain the reply string.
    ''' EditorBrowsable Advanced only hides this overload from IntelliSense by default; it stays
    ''' fully callable.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function BeginCmdDailyReport(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnStrList As String, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' A fresh request and Body are created per call, so concurrent calls never share a message
        ' object.
        Dim inValue As VoiceBoxService.MainService.CmdDailyReportRequest = New VoiceBoxService.MainService.CmdDailyReportRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdDailyReportRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.vsnStrList = vsnStrList
        inValue.Body.isTidLogin = isTidLogin
        ' Casting Me to the interface routes through the Implements member,
        ' BeginCmdDailyReport(request, ...), declared for the typed message, and not back into
        ' this overload, so there is no recursion.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdDailyReport(inValue,callback,asyncState)
    End Function
    
    ''' <summary>
    ''' Explicit interface implementation that only forwards the completion to the channel and
    ''' returns the whole response message. The public name differs from EndCmdDailyReport so the
    ''' string-returning overload below can keep the short name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndCmdDailyReport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdDailyReportResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdDailyReport
        Return MyBase.Channel.EndCmdDailyReport(result)
    End Function
    
    ''' <summary>
    ''' Finishes a call started by either BeginCmdDailyReport overload and unwraps the payload.
    ''' Faults raised by the service or transport surface here, when the channel's End is called,
    ''' not at Begin.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdDailyReport(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.CmdDailyReportResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdDailyReport(result)
        ' Relies on the response always carrying a Body; the string itself may be Nothing if the
        ' reply held no result element.
        Return retVal.Body.CmdDailyReportResult
    End Function
    
    ''' <summary>
    ''' Adapter used as InvokeAsync's begin delegate. It unpacks the argument array by position. The
    ''' order here (centersn, startTime, endTime, vsnStrList, isTidLogin) must match the array built
    ''' in CmdDailyReportAsync, or values land in the wrong fields or fail to convert.
    ''' </summary>
    Private Function OnBeginCmdDailyReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim startTime As ULong = CType(inValues(1),ULong)
        Dim endTime As ULong = CType(inValues(2),ULong)
        Dim vsnStrList As String = CType(inValues(3),String)
        Dim isTidLogin As Boolean = CType(inValues(4),Boolean)
        Return Me.BeginCmdDailyReport(centersn, startTime, endTime, vsnStrList, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End delegate for InvokeAsync. It returns a one-element array holding the reply string, which
    ''' ClientBase later exposes as e.Results on the completion arguments.
    ''' </summary>
    Private Function OnEndCmdDailyReport(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdDailyReport(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback that InvokeAsync runs once the call finishes, whether it succeeded,
    ''' failed or was cancelled. The error, cancel flag and user state are copied into the typed
    ''' event arguments.
    ''' </summary>
    Private Sub OnCmdDailyReportCompleted(ByVal state As Object)
        ' CmdDailyReportCompletedEvent is the backing field VB generates for the event. Testing it
        ' first skips building the event arguments when no handler is attached.
        If (Not (Me.CmdDailyReportCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdDailyReportCompleted(Me, New VoiceBoxService.MainService.CmdDailyReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as userState, so handlers cannot tell concurrent
    ''' calls apart by e.UserState.
    ''' </summary>
    Public Overloads Sub CmdDailyReportAsync(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnStrList As String, ByVal isTidLogin As Boolean)
        Me.CmdDailyReportAsync(centersn, startTime, endTime, vsnStrList, isTidLogin, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Each of the three delegates is created on the first call and stored in a field. Later calls
    ''' reuse the same instances instead of allocating new ones each time.
    ''' </summary>
    Public Overloads Sub CmdDailyReportAsync(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnStrList As String, ByVal isTidLogin As Boolean, ByVal userState As Object)
        If (Me.onBeginCmdDailyReportDelegate Is Nothing) Then
            Me.onBeginCmdDailyReportDelegate = AddressOf Me.OnBeginCmdDailyReport
        End If
        If (Me.onEndCmdDailyReportDelegate Is Nothing) Then
            Me.onEndCmdDailyReportDelegate = AddressOf Me.OnEndCmdDailyReport
        End If
        If (Me.onCmdDailyReportCompletedDelegate Is Nothing) Then
            Me.onCmdDailyReportCompletedDelegate = AddressOf Me.OnCmdDailyReportCompleted
        End If
        ' The boxed array carries the arguments to OnBeginCmdDailyReport. userState travels
        ' separately and comes back untouched as e.UserState.
        MyBase.InvokeAsync(Me.onBeginCmdDailyReportDelegate, New Object() {centersn, startTime, endTime, vsnStrList, isTidLogin}, Me.onEndCmdDailyReportDelegate, Me.onCmdDailyReportCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Typed-message implementation of the interface operation. Every flat CmdPhotoReport overload
    ''' funnels into this member, or into its Begin/End counterparts, through the interface cast.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CmdPhotoReport(ByVal request As VoiceBoxService.MainService.CmdPhotoReportRequest) As VoiceBoxService.MainService.CmdPhotoReportResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdPhotoReport
        Return MyBase.Channel.CmdPhotoReport(request)
    End Function
    
    ''' <summary>
    ''' Synchronous form. It blocks the calling thread until the channel returns the
    ''' CmdPhotoReportResponse, then hands back just its result string.
    ''' </summary>
    Public Function CmdPhotoReport(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnGroup As String, ByVal cameraNum As Integer, ByVal isTidLogin As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.CmdPhotoReportRequest = New VoiceBoxService.MainService.CmdPhotoReportRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdPhotoReportRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.vsnGroup = vsnGroup
        inValue.Body.cameraNum = cameraNum
        inValue.Body.isTidLogin = isTidLogin
        ' Exceptions from the channel, such as faults or timeouts, propagate out of this call
        ' unchanged. Nothing here catches them.
        Dim retVal As VoiceBoxService.MainService.CmdPhotoReportResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdPhotoReport(inValue)
        Return retVal.Body.CmdPhotoReportResult
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart of the typed CmdPhotoReport. The callback and asyncState are passed
    ''' straight to the channel, which invokes the callback when the reply arrives.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdPhotoReport(ByVal request As VoiceBoxService.MainService.CmdPhotoReportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdPhotoReport
        Return MyBase.Channel.BeginCmdPhotoReport(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Same packing as the synchronous CmdPhotoReport, but it returns at once with an IAsyncResult.
    ''' That result is what EndCmdPhotoReport needs to retrieve the string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdPhotoReport(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnGroup As String, ByVal cameraNum As Integer, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdPhotoReportRequest = New VoiceBoxService.MainService.CmdPhotoReportRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdPhotoReportRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.vsnGroup = vsnGroup
        inValue.Body.cameraNum = cameraNum
        inValue.Body.isTidLogin = isTidLogin
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdPhotoReport(inValue,callback,asyncState)
    End Function
    
    ''' <summary>
    ''' Forwards the completion of the typed call to the channel, which returns the full
    ''' CmdPhotoReportResponse message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndCmdPhotoReport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdPhotoReportResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdPhotoReport
        Return MyBase.Channel.EndCmdPhotoReport(result)
    End Function
    
    ''' <summary>
    ''' Pairs with either BeginCmdPhotoReport overload. The IAsyncResult must be the one that call
    ''' returned, because the channel uses it to locate the pending reply.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdPhotoReport(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.CmdPhotoReportResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdPhotoReport(result)
        Return retVal.Body.CmdPhotoReportResult
    End Function
    
    ''' <summary>
    ''' Positions 0 to 5 hold centersn, startTime, endTime, vsnGroup, cameraNum and isTidLogin, the
    ''' same order as the array in CmdPhotoReportAsync. Because Option Strict is Off, each CType
    ''' converts at run time.
    ''' </summary>
    Private Function OnBeginCmdPhotoReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim startTime As ULong = CType(inValues(1),ULong)
        Dim endTime As ULong = CType(inValues(2),ULong)
        Dim vsnGroup As String = CType(inValues(3),String)
        ' cameraNum sits at index 4 and isTidLogin at 5. Inserting a new parameter means shifting
        ' both this list and the array in CmdPhotoReportAsync together.
        Dim cameraNum As Integer = CType(inValues(4),Integer)
        Dim isTidLogin As Boolean = CType(inValues(5),Boolean)
        Return Me.BeginCmdPhotoReport(centersn, startTime, endTime, vsnGroup, cameraNum, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The reply string is wrapped so that InvokeAsync receives the Object() shape its end delegate
    ''' must return.
    ''' </summary>
    Private Function OnEndCmdPhotoReport(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdPhotoReport(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Runs for CmdPhotoReportAsync calls only. Callers using Begin/End are notified through their
    ''' own callback and never trigger this event.
    ''' </summary>
    Private Sub OnCmdPhotoReportCompleted(ByVal state As Object)
        If (Not (Me.CmdPhotoReportCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdPhotoReportCompleted(Me, New VoiceBoxService.MainService.CmdPhotoReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Delegates to the userState overload with Nothing as the state.
    ''' </summary>
    Public Overloads Sub CmdPhotoReportAsync(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnGroup As String, ByVal cameraNum As Integer, ByVal isTidLogin As Boolean)
        Me.CmdPhotoReportAsync(centersn, startTime, endTime, vsnGroup, cameraNum, isTidLogin, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Lazily binds the begin, end and completed adapters for CmdPhotoReport, then starts the call
    ''' without blocking.
    ''' </summary>
    Public Overloads Sub CmdPhotoReportAsync(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnGroup As String, ByVal cameraNum As Integer, ByVal isTidLogin As Boolean, ByVal userState As Object)
        If (Me.onBeginCmdPhotoReportDelegate Is Nothing) Then
            Me.onBeginCmdPhotoReportDelegate = AddressOf Me.OnBeginCmdPhotoReport
        End If
        If (Me.onEndCmdPhotoReportDelegate Is Nothing) Then
            Me.onEndCmdPhotoReportDelegate = AddressOf Me.OnEndCmdPhotoReport
        End If
        If (Me.onCmdPhotoReportCompletedDelegate Is Nothing) Then
            Me.onCmdPhotoReportCompletedDelegate = AddressOf Me.OnCmdPhotoReportCompleted
        End If
        ' Six arguments are boxed in the order OnBeginCmdPhotoReport reads them back, with indices
        ' 0 through 5.
        MyBase.InvokeAsync(Me.onBeginCmdPhotoReportDelegate, New Object() {centersn, startTime, endTime, vsnGroup, cameraNum, isTidLogin}, Me.onEndCmdPhotoReportDelegate, Me.onCmdPhotoReportCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Typed-message implementation of CmdPhotoDelete. It is a pure pass-through to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CmdPhotoDelete(ByVal request As VoiceBoxService.MainService.CmdPhotoDeleteRequest) As VoiceBoxService.MainService.CmdPhotoDeleteResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdPhotoDelete
        Return MyBase.Channel.CmdPhotoDelete(request)
    End Function
    
    ''' <summary>
    ''' Takes the center serial and a single photoDeleteStr, and returns the service's result
    ''' string. The format of photoDeleteStr is left entirely to the service.
    ''' </summary>
    Public Function CmdPhotoDelete(ByVal centersn As Integer, ByVal photoDeleteStr As String, ByVal isTidLogin As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.CmdPhotoDeleteRequest = New VoiceBoxService.MainService.CmdPhotoDeleteRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdPhotoDeleteRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.photoDeleteStr = photoDeleteStr
        inValue.Body.isTidLogin = isTidLogin
        ' The call goes through the interface so it uses the same path as the Begin/End and
        ' event-based forms.
        Dim retVal As VoiceBoxService.MainService.CmdPhotoDeleteResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdPhotoDelete(inValue)
        Return retVal.Body.CmdPhotoDeleteResult
    End Function
    
    ''' <summary>
    ''' Starts the typed CmdPhotoDelete on the channel, which runs the callback when the call
    ''' completes.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdPhotoDelete(ByVal request As VoiceBoxService.MainService.CmdPhotoDeleteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdPhotoDelete
        Return MyBase.Channel.BeginCmdPhotoDelete(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the three-field request Body, with centersn, photoDeleteStr and isTidLogin, then
    ''' starts the call asynchronously.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCmdPhotoDelete(ByVal centersn As Integer, ByVal photoDeleteStr As String, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdPhotoDeleteRequest = New VoiceBoxService.MainService.CmdPhotoDeleteRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdPhotoDeleteRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.photoDeleteStr = photoDeleteStr
        inValue.Body.isTidLogin = isTidLogin
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdPhotoDelete(inValue,callback,asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the typed call and returns the whole CmdPhotoDeleteResponse.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndCmdPhotoDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdPhotoDeleteResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdPhotoDelete
        Return MyBase.Channel.EndCmdPhotoDelete(result)
    End Function
    
    ''' <summary>
    ''' Unwraps CmdPhotoDeleteResult from the response. It must receive the IAsyncResult returned by
    ''' BeginCmdPhotoDelete.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCmdPhotoDelete(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.CmdPhotoDeleteResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdPhotoDelete(result)
        Return retVal.Body.CmdPhotoDeleteResult
    End Function
    
    ''' <summary>
    ''' Reads three positional arguments. For example, the array {7, "x", True} becomes centersn 7,
    ''' photoDeleteStr "x" and isTidLogin True.
    ''' </summary>
    Private Function OnBeginCmdPhotoDelete(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim photoDeleteStr As String = CType(inValues(1),String)
        Dim isTidLogin As Boolean = CType(inValues(2),Boolean)
        Return Me.BeginCmdPhotoDelete(centersn, photoDeleteStr, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' One-element result array that InvokeAsync passes on to the completion arguments.
    ''' </summary>
    Private Function OnEndCmdPhotoDelete(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdPhotoDelete(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Converts the InvokeAsync state into typed CmdPhotoDeleteCompletedEventArgs and raises
    ''' CmdPhotoDeleteCompleted. This is skipped when no handler is subscribed.
    ''' </summary>
    Private Sub OnCmdPhotoDeleteCompleted(ByVal state As Object)
        If (Not (Me.CmdPhotoDeleteCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdPhotoDeleteCompleted(Me, New VoiceBoxService.MainService.CmdPhotoDeleteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shorthand that starts the delete with a Nothing userState.
    ''' </summary>
    Public Overloads Sub CmdPhotoDeleteAsync(ByVal centersn As Integer, ByVal photoDeleteStr As String, ByVal isTidLogin As Boolean)
        Me.CmdPhotoDeleteAsync(centersn, photoDeleteStr, isTidLogin, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based delete. It returns immediately, and the outcome, including any error, arrives
    ''' only through CmdPhotoDeleteCompleted.
    ''' </summary>
    Public Overloads Sub CmdPhotoDeleteAsync(ByVal centersn As Integer, ByVal photoDeleteStr As String, ByVal isTidLogin As Boolean, ByVal userState As Object)
        If (Me.onBeginCmdPhotoDeleteDelegate Is Nothing) Then
            Me.onBeginCmdPhotoDeleteDelegate = AddressOf Me.OnBeginCmdPhotoDelete
        End If
        If (Me.onEndCmdPhotoDeleteDelegate Is Nothing) Then
            Me.onEndCmdPhotoDeleteDelegate = AddressOf Me.OnEndCmdPhotoDelete
        End If
        If (Me.onCmdPhotoDeleteCompletedDelegate Is Nothing) Then
            Me.onCmdPhotoDeleteCompletedDelegate = AddressOf Me.OnCmdPhotoDeleteCompleted
        End If
        ' The argument order {centersn, photoDeleteStr, isTidLogin} is the order
        ' OnBeginCmdPhotoDelete unpacks.
        MyBase.InvokeAsync(Me.onBeginCmdPhotoDeleteDelegate, New Object() {centersn, photoDeleteStr, isTidLogin}, Me.onEndCmdPhotoDeleteDelegate, Me.onCmdPhotoDeleteCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Typed pass-through for GetLastPlanetDataByCenterSNMultiVsn on the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetLastPlanetDataByCenterSNMultiVsn(ByVal request As VoiceBoxService.MainService.GetLastPlanetDataByCenterSNMultiVsnRequest) As VoiceBoxService.MainService.GetLastPlanetDataByCenterSNMultiVsnResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetLastPlanetDataByCenterSNMultiVsn
        Return MyBase.Channel.GetLastPlanetDataByCenterSNMultiVsn(request)
    End Function
    
    ''' <summary>
    ''' Synchronous query. The vsnStr value and the three flags go into the request Body exactly as
    ''' given, and the result string is returned unparsed.
    ''' </summary>
    Public Function GetLastPlanetDataByCenterSNMultiVsn(ByVal centersn As Integer, ByVal vsnStr As String, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.GetLastPlanetDataByCenterSNMultiVsnRequest = New VoiceBoxService.MainService.GetLastPlanetDataByCenterSNMultiVsnRequest()
        inValue.Body = New VoiceBoxService.MainService.GetLastPlanetDataByCenterSNMultiVsnRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.vsnStr = vsnStr
        inValue.Body.isReal = isReal
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.isContainsInvalid = isContainsInvalid
        ' Blocks until the service replies, then the Body's result string is taken out on the next
        ' line.
        Dim retVal As VoiceBoxService.MainService.GetLastPlanetDataByCenterSNMultiVsnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetLastPlanetDataByCenterSNMultiVsn(inValue)
        Return retVal.Body.GetLastPlanetDataByCenterSNMultiVsnResult
    End Function
    
    ''' <summary>
    ''' Starts the typed query on the channel using the caller's callback and state.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetLastPlanetDataByCenterSNMultiVsn(ByVal request As VoiceBoxService.MainService.GetLastPlanetDataByCenterSNMultiVsnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetLastPlanetDataByCenterSNMultiVsn
        Return MyBase.Channel.BeginGetLastPlanetDataByCenterSNMultiVsn(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of the flat query. Field assignment mirrors the synchronous overload, so
    ''' both send identical request bodies.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetLastPlanetDataByCenterSNMultiVsn(ByVal centersn As Integer, ByVal vsnStr As String, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetLastPlanetDataByCenterSNMultiVsnRequest = New VoiceBoxService.MainService.GetLastPlanetDataByCenterSNMultiVsnRequest()
        inValue.Body = New VoiceBoxService.MainService.GetLastPlanetDataByCenterSNMultiVsnRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.vsnStr = vsnStr
        inValue.Body.isReal = isReal
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.isContainsInvalid = isContainsInvalid
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetLastPlanetDataByCenterSNMultiVsn(inValue,callback,asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the typed query and returns the full response message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetLastPlanetDataByCenterSNMultiVsn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetLastPlanetDataByCenterSNMultiVsnResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetLastPlanetDataByCenterSNMultiVsn
        Return MyBase.Channel.EndGetLastPlanetDataByCenterSNMultiVsn(result)
    End Function
    
    ''' <summary>
    ''' Unwraps the result string. Any service fault for this query is thrown from this call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetLastPlanetDataByCenterSNMultiVsn(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetLastPlanetDataByCenterSNMultiVsnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetLastPlanetDataByCenterSNMultiVsn(result)
        Return retVal.Body.GetLastPlanetDataByCenterSNMultiVsnResult
    End Function
    
    ''' <summary>
    ''' Unpacks five positional arguments; three of them are Booleans at indices 2, 3 and 4.
    ''' Swapping two of these in either the array or here would not fail to convert. It would
    ''' silently send the wrong flags.
    ''' </summary>
    Private Function OnBeginGetLastPlanetDataByCenterSNMultiVsn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim vsnStr As String = CType(inValues(1),String)
        Dim isReal As Boolean = CType(inValues(2),Boolean)
        Dim isTidLogin As Boolean = CType(inValues(3),Boolean)
        ' isContainsInvalid is the last element, index 4, matching the array in
        ' GetLastPlanetDataByCenterSNMultiVsnAsync.
        Dim isContainsInvalid As Boolean = CType(inValues(4),Boolean)
        Return Me.BeginGetLastPlanetDataByCenterSNMultiVsn(centersn, vsnStr, isReal, isTidLogin, isContainsInvalid, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the reply string for InvokeAsync as a one-element array.
    ''' </summary>
    Private Function OnEndGetLastPlanetDataByCenterSNMultiVsn(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetLastPlanetDataByCenterSNMultiVsn(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetLastPlanetDataByCenterSNMultiVsnCompleted with the results, error, cancel flag and
    ''' user state taken from the InvokeAsync arguments.
    ''' </summary>
    Private Sub OnGetLastPlanetDataByCenterSNMultiVsnCompleted(ByVal state As Object)
        If (Not (Me.GetLastPlanetDataByCenterSNMultiVsnCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetLastPlanetDataByCenterSNMultiVsnCompleted(Me, New VoiceBoxService.MainService.GetLastPlanetDataByCenterSNMultiVsnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the query with a Nothing userState.
    ''' </summary>
    Public Overloads Sub GetLastPlanetDataByCenterSNMultiVsnAsync(ByVal centersn As Integer, ByVal vsnStr As String, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean)
        Me.GetLastPlanetDataByCenterSNMultiVsnAsync(centersn, vsnStr, isReal, isTidLogin, isContainsInvalid, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Caches the three adapter delegates on first use, then launches the query through
    ''' InvokeAsync.
    ''' </summary>
    Public Overloads Sub GetLastPlanetDataByCenterSNMultiVsnAsync(ByVal centersn As Integer, ByVal vsnStr As String, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean, ByVal userState As Object)
        If (Me.onBeginGetLastPlanetDataByCenterSNMultiVsnDelegate Is Nothing) Then
            Me.onBeginGetLastPlanetDataByCenterSNMultiVsnDelegate = AddressOf Me.OnBeginGetLastPlanetDataByCenterSNMultiVsn
        End If
        If (Me.onEndGetLastPlanetDataByCenterSNMultiVsnDelegate Is Nothing) Then
            Me.onEndGetLastPlanetDataByCenterSNMultiVsnDelegate = AddressOf Me.OnEndGetLastPlanetDataByCenterSNMultiVsn
        End If
        If (Me.onGetLastPlanetDataByCenterSNMultiVsnCompletedDelegate Is Nothing) Then
            Me.onGetLastPlanetDataByCenterSNMultiVsnCompletedDelegate = AddressOf Me.OnGetLastPlanetDataByCenterSNMultiVsnCompleted
        End If
        ' Array order {centersn, vsnStr, isReal, isTidLogin, isContainsInvalid} must stay aligned
        ' with OnBeginGetLastPlanetDataByCenterSNMultiVsn.
        MyBase.InvokeAsync(Me.onBeginGetLastPlanetDataByCenterSNMultiVsnDelegate, New Object() {centersn, vsnStr, isReal, isTidLogin, isContainsInvalid}, Me.onEndGetLastPlanetDataByCenterSNMultiVsnDelegate, Me.onGetLastPlanetDataByCenterSNMultiVsnCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Typed pass-through for GetAllLastPlanetDataByCenterSN. Unlike the multi-vsn variant, its
    ''' request carries no vsn string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetAllLastPlanetDataByCenterSN(ByVal request As VoiceBoxService.MainService.GetAllLastPlanetDataByCenterSNRequest) As VoiceBoxService.MainService.GetAllLastPlanetDataByCenterSNResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetAllLastPlanetDataByCenterSN
        Return MyBase.Channel.GetAllLastPlanetDataByCenterSN(request)
    End Function
    
    ''' <summary>
    ''' Synchronous query by centersn and three flags only. It returns the service's result string
    ''' unchanged.
    ''' </summary>
    Public Function GetAllLastPlanetDataByCenterSN(ByVal centersn As Integer, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.GetAllLastPlanetDataByCenterSNRequest = New VoiceBoxService.MainService.GetAllLastPlanetDataByCenterSNRequest()
        inValue.Body = New VoiceBoxService.MainService.GetAllLastPlanetDataByCenterSNRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.isReal = isReal
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.isContainsInvalid = isContainsInvalid
        ' Blocks for the reply. Channel exceptions propagate to the caller.
        Dim retVal As VoiceBoxService.MainService.GetAllLastPlanetDataByCenterSNResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetAllLastPlanetDataByCenterSN(inValue)
        Return retVal.Body.GetAllLastPlanetDataByCenterSNResult
    End Function
    
    ''' <summary>
    ''' Starts the typed GetAllLastPlanetDataByCenterSN on the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetAllLastPlanetDataByCenterSN(ByVal request As VoiceBoxService.MainService.GetAllLastPlanetDataByCenterSNRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetAllLastPlanetDataByCenterSN
        Return MyBase.Channel.BeginGetAllLastPlanetDataByCenterSN(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the four-field Body and starts the call. The IAsyncResult must be passed to
    ''' EndGetAllLastPlanetDataByCenterSN.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetAllLastPlanetDataByCenterSN(ByVal centersn As Integer, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetAllLastPlanetDataByCenterSNRequest = New VoiceBoxService.MainService.GetAllLastPlanetDataByCenterSNRequest()
        inValue.Body = New VoiceBoxService.MainService.GetAllLastPlanetDataByCenterSNRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.isReal = isReal
        inValue.Body.isTidLogin = isTidLogin
        inValue.Body.isContainsInvalid = isContainsInvalid
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetAllLastPlanetDataByCenterSN(inValue,callback,asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the typed call and returns the whole response message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetAllLastPlanetDataByCenterSN(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetAllLastPlanetDataByCenterSNResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetAllLastPlanetDataByCenterSN
        Return MyBase.Channel.EndGetAllLastPlanetDataByCenterSN(result)
    End Function
    
    ''' <summary>
    ''' Unwraps GetAllLastPlanetDataByCenterSNResult from the completed response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetAllLastPlanetDataByCenterSN(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetAllLastPlanetDataByCenterSNResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetAllLastPlanetDataByCenterSN(result)
        Return retVal.Body.GetAllLastPlanetDataByCenterSNResult
    End Function
    
    ''' <summary>
    ''' Indices 0 to 3 map to centersn, isReal, isTidLogin and isContainsInvalid; adding a parameter
    ''' shifts every index after it.
    ''' </summary>
    Private Function OnBeginGetAllLastPlanetDataByCenterSN(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim isReal As Boolean = CType(inValues(1),Boolean)
        Dim isTidLogin As Boolean = CType(inValues(2),Boolean)
        Dim isContainsInvalid As Boolean = CType(inValues(3),Boolean)
        Return Me.BeginGetAllLastPlanetDataByCenterSN(centersn, isReal, isTidLogin, isContainsInvalid, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' One-element array that InvokeAsync hands on as the completion arguments' Results.
    ''' </summary>
    Private Function OnEndGetAllLastPlanetDataByCenterSN(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetAllLastPlanetDataByCenterSN(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetAllLastPlanetDataByCenterSNCompleted when a handler is attached, with the typed
    ''' arguments built from the InvokeAsync state.
    ''' </summary>
    Private Sub OnGetAllLastPlanetDataByCenterSNCompleted(ByVal state As Object)
        If (Not (Me.GetAllLastPlanetDataByCenterSNCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetAllLastPlanetDataByCenterSNCompleted(Me, New VoiceBoxService.MainService.GetAllLastPlanetDataByCenterSNCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards to the userState overload with Nothing, so the completion event's UserState is
    ''' Nothing for calls started this way.
    ''' </summary>
    Public Overloads Sub GetAllLastPlanetDataByCenterSNAsync(ByVal centersn As Integer, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean)
        Me.GetAllLastPlanetDataByCenterSNAsync(centersn, isReal, isTidLogin, isContainsInvalid, CType(Nothing,Object))
    End Sub
    
End Class

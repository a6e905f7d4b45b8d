' Exposes several remote SOAP operations as ordinary .NET calls, each in three forms: a blocking
' call, a Begin/End pair and an event-based Async method. Plain parameters are copied into a new
' request message and its Body, the message goes out through the WCF channel held by ClientBase,
' and the result string is read back from the response Body. The Begin/End forms use the same
' packing, and the Async form is built on them: InvokeAsync calls an OnBegin helper that unpacks
' an Object array, an OnEnd helper that repacks the result, and an OnCompleted helper that raises
' the matching event. Each operation keeps its three helper delegates in fields, created on its
' first Async call. Every Begin call must be matched by the End of the same operation, given the
' IAsyncResult that Begin returned.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Message-level form of the interface member: the whole request message goes straight to the
    ''' channel and the whole response comes back. EditorBrowsable Advanced hides it from default
    ''' IntelliSense lists, so callers mostly see the flat overload that follows.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function DeleteMapAddtionalsLine(ByVal request As VoiceBoxService.MainService.DeleteMapAddtionalsLineRequest) As VoiceBoxService.MainService.DeleteMapAddtionalsLineResponse Implements VoiceBoxService.MainService.MainServiceSoap.DeleteMapAddtionalsLine
        Return MyBase.Channel.DeleteMapAddtionalsLine(request)
    End Function
    
    ''' <summary>
    ''' Convenience form: builds the request from three plain values and returns only the result
    ''' string. It blocks until the reply arrives, and any channel or fault exception passes
    ''' straight out to the caller.
    ''' </summary>
    Public Overloads Function DeleteMapAddtionalsLine(ByVal csn As Integer, ByVal mmlZipStr As String, ByVal isTidLogin As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.DeleteMapAddtionalsLineRequest = New VoiceBoxService.MainService.DeleteMapAddtionalsLineRequest()
        ' A fresh body object is created for every call, so two requests never share field values.
        inValue.Body = New VoiceBoxService.MainService.DeleteMapAddtionalsLineRequestBody()
        inValue.Body.csn = csn
        inValue.Body.mmlZipStr = mmlZipStr
        inValue.Body.isTidLogin = isTidLogin
        ' Casting Me to the interface binds the call to the Implements member above, which
        ' forwards the message to the channel.
        Dim retVal As VoiceBoxService.MainService.DeleteMapAddtionalsLineResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).DeleteMapAddtionalsLine(inValue)
        ' Only the result string is returned; the rest of the response message is discarded.
        Return retVal.Body.DeleteMapAddtionalsLineResult
    End Function
    
    ''' <summary>
    ''' Starts the operation on the channel without waiting; callback runs when the reply is ready,
    ''' and asyncState comes back through the returned IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDeleteMapAddtionalsLine(ByVal request As VoiceBoxService.MainService.DeleteMapAddtionalsLineRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginDeleteMapAddtionalsLine
        Return MyBase.Channel.BeginDeleteMapAddtionalsLine(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Uses the same packing as the blocking overload but returns the IAsyncResult at once. The
    ''' caller must later pass that result to EndDeleteMapAddtionalsLine to get the string, or the
    ''' exception if the call failed.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDeleteMapAddtionalsLine(ByVal csn As Integer, ByVal mmlZipStr As String, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.DeleteMapAddtionalsLineRequest = New VoiceBoxService.MainService.DeleteMapAddtionalsLineRequest()
        inValue.Body = New VoiceBoxService.MainService.DeleteMapAddtionalsLineRequestBody()
        inValue.Body.csn = csn
        inValue.Body.mmlZipStr = mmlZipStr
        inValue.Body.isTidLogin = isTidLogin
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginDeleteMapAddtionalsLine(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Implements the interface End under a different name because the public name
    ''' EndDeleteMapAddtionalsLine belongs to the String overload. That overload has the same
    ''' IAsyncResult parameter, and VB cannot overload by return type alone.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndDeleteMapAddtionalsLine(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DeleteMapAddtionalsLineResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndDeleteMapAddtionalsLine
        Return MyBase.Channel.EndDeleteMapAddtionalsLine(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function EndDeleteMapAddtionalsLine(ByVal result As System.IAsyncResult) As String
        ' The cast is required here. A plain Me.EndDeleteMapAddtionalsLine(result) would bind to
        ' this same method and recurse without end. The interface call instead reaches the renamed
        ' implementation above.
        Dim retVal As VoiceBoxService.MainService.DeleteMapAddtionalsLineResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndDeleteMapAddtionalsLine(result)
        Return retVal.Body.DeleteMapAddtionalsLineResult
    End Function
    
    ''' <summary>
    ''' Adapter called by InvokeAsync. It reads the Object array built in
    ''' DeleteMapAddtionalsLineAsync by position: index 0 is csn, 1 is mmlZipStr and 2 is
    ''' isTidLogin, so the two places must keep the same order.
    ''' </summary>
    Private Function OnBeginDeleteMapAddtionalsLine(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Option Strict On forbids implicit narrowing from Object, so each element is converted
        ' with CType. An element of the wrong type throws InvalidCastException before anything is
        ' sent.
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim mmlZipStr As String = CType(inValues(1),String)
        Dim isTidLogin As Boolean = CType(inValues(2),Boolean)
        Return Me.BeginDeleteMapAddtionalsLine(csn, mmlZipStr, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the End result in the one-element Object array that InvokeAsync stores as Results for
    ''' the completion step.
    ''' </summary>
    Private Function OnEndDeleteMapAddtionalsLine(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndDeleteMapAddtionalsLine(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback that InvokeAsync posts back when the call ends, whether it succeeded,
    ''' failed or was cancelled.
    ''' </summary>
    Private Sub OnDeleteMapAddtionalsLineCompleted(ByVal state As Object)
        ' DeleteMapAddtionalsLineCompletedEvent is the backing delegate VB generates for the
        ' event. With no handler attached, no event args are built and nothing is raised.
        If (Not (Me.DeleteMapAddtionalsLineCompletedEvent) Is Nothing) Then
            ' state is the InvokeAsyncCompletedEventArgs produced by ClientBase. It carries the
            ' Results array from OnEnd, any exception in Error, the Cancelled flag and the
            ' caller's userState.
            Dim e As System.ServiceModel.ClientBase(Of MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent DeleteMapAddtionalsLineCompleted(Me, New DeleteMapAddtionalsLineCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without user state: it passes Nothing, so handlers cannot tell overlapping calls
    ''' apart by UserState.
    ''' </summary>
    Public Overloads Sub DeleteMapAddtionalsLineAsync(ByVal csn As Integer, ByVal mmlZipStr As String, ByVal isTidLogin As Boolean)
        Me.DeleteMapAddtionalsLineAsync(csn, mmlZipStr, isTidLogin, Nothing)
    End Sub
    
    Public Overloads Sub DeleteMapAddtionalsLineAsync(ByVal csn As Integer, ByVal mmlZipStr As String, ByVal isTidLogin As Boolean, ByVal userState As Object)
        ' Each helper delegate is created on the first Async call and kept in its field, so later
        ' calls reuse the same delegate instances.
        If (Me.onBeginDeleteMapAddtionalsLineDelegate Is Nothing) Then
            Me.onBeginDeleteMapAddtionalsLineDelegate = AddressOf Me.OnBeginDeleteMapAddtionalsLine
        End If
        If (Me.onEndDeleteMapAddtionalsLineDelegate Is Nothing) Then
            Me.onEndDeleteMapAddtionalsLineDelegate = AddressOf Me.OnEndDeleteMapAddtionalsLine
        End If
        If (Me.onDeleteMapAddtionalsLineCompletedDelegate Is Nothing) Then
            Me.onDeleteMapAddtionalsLineCompletedDelegate = AddressOf Me.OnDeleteMapAddtionalsLineCompleted
        End If
        ' InvokeAsync runs OnBegin with this array, calls OnEnd when the reply arrives, then posts
        ' OnCompleted. For example, (12, "z", False) becomes {12, "z", False} and is read back as
        ' csn 12, mmlZipStr "z", isTidLogin False.
        MyBase.InvokeAsync(Me.onBeginDeleteMapAddtionalsLineDelegate, New Object() {csn, mmlZipStr, isTidLogin}, Me.onEndDeleteMapAddtionalsLineDelegate, Me.onDeleteMapAddtionalsLineCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level form of an operation that takes no parameters; the request message still wraps
    ''' a body object.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function GetAndroidUpdateFile(ByVal request As VoiceBoxService.MainService.GetAndroidUpdateFileRequest) As VoiceBoxService.MainService.GetAndroidUpdateFileResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetAndroidUpdateFile
        Return MyBase.Channel.GetAndroidUpdateFile(request)
    End Function
    
    ''' <summary>
    ''' Takes no arguments: it sends a request whose body has no fields set and returns the result
    ''' string.
    ''' </summary>
    Public Overloads Function GetAndroidUpdateFile() As String
        Dim inValue As VoiceBoxService.MainService.GetAndroidUpdateFileRequest = New VoiceBoxService.MainService.GetAndroidUpdateFileRequest()
        inValue.Body = New VoiceBoxService.MainService.GetAndroidUpdateFileRequestBody()
        ' Dispatches through the interface so the call reaches the Implements member that forwards
        ' to the channel.
        Dim retVal As VoiceBoxService.MainService.GetAndroidUpdateFileResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetAndroidUpdateFile(inValue)
        Return retVal.Body.GetAndroidUpdateFileResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetAndroidUpdateFile(ByVal request As VoiceBoxService.MainService.GetAndroidUpdateFileRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetAndroidUpdateFile
        Return MyBase.Channel.BeginGetAndroidUpdateFile(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Parameterless Begin overload: only callback and asyncState are needed to start the call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetAndroidUpdateFile(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetAndroidUpdateFileRequest = New VoiceBoxService.MainService.GetAndroidUpdateFileRequest()
        inValue.Body = New VoiceBoxService.MainService.GetAndroidUpdateFileRequestBody()
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetAndroidUpdateFile(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed for the same reason as the other End implementations: the public name is taken by
    ''' the String overload with the same parameter list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetAndroidUpdateFile(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetAndroidUpdateFileResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetAndroidUpdateFile
        Return MyBase.Channel.EndGetAndroidUpdateFile(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function EndGetAndroidUpdateFile(ByVal result As System.IAsyncResult) As String
        ' Casting to the interface avoids binding back to this method, which would recurse without
        ' end.
        Dim retVal As VoiceBoxService.MainService.GetAndroidUpdateFileResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetAndroidUpdateFile(result)
        Return retVal.Body.GetAndroidUpdateFileResult
    End Function
    
    ''' <summary>
    ''' inValues is ignored because GetAndroidUpdateFileAsync passes Nothing in its place; indexing
    ''' it here would throw.
    ''' </summary>
    Private Function OnBeginGetAndroidUpdateFile(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginGetAndroidUpdateFile(callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packs the single result string for InvokeAsync, in the same shape as the other OnEnd
    ''' helpers.
    ''' </summary>
    Private Function OnEndGetAndroidUpdateFile(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetAndroidUpdateFile(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnGetAndroidUpdateFileCompleted(ByVal state As Object)
        ' Skips all work when no handler is attached to GetAndroidUpdateFileCompleted.
        If (Not (Me.GetAndroidUpdateFileCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetAndroidUpdateFileCompleted(Me, New GetAndroidUpdateFileCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the call with no user state.
    ''' </summary>
    Public Overloads Sub GetAndroidUpdateFileAsync()
        Me.GetAndroidUpdateFileAsync(Nothing)
    End Sub
    
    Public Overloads Sub GetAndroidUpdateFileAsync(ByVal userState As Object)
        ' The delegates are built once and cached, as for the other operations.
        If (Me.onBeginGetAndroidUpdateFileDelegate Is Nothing) Then
            Me.onBeginGetAndroidUpdateFileDelegate = AddressOf Me.OnBeginGetAndroidUpdateFile
        End If
        If (Me.onEndGetAndroidUpdateFileDelegate Is Nothing) Then
            Me.onEndGetAndroidUpdateFileDelegate = AddressOf Me.OnEndGetAndroidUpdateFile
        End If
        If (Me.onGetAndroidUpdateFileCompletedDelegate Is Nothing) Then
            Me.onGetAndroidUpdateFileCompletedDelegate = AddressOf Me.OnGetAndroidUpdateFileCompleted
        End If
        ' Nothing is passed as the argument array because the operation has no inputs, and
        ' OnBeginGetAndroidUpdateFile never reads it.
        MyBase.InvokeAsync(Me.onBeginGetAndroidUpdateFileDelegate, Nothing, Me.onEndGetAndroidUpdateFileDelegate, Me.onGetAndroidUpdateFileCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level form of DeleteMapAddtionalsRegion; the caller builds and reads the whole
    ''' messages.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function DeleteMapAddtionalsRegion(ByVal request As VoiceBoxService.MainService.DeleteMapAddtionalsRegionRequest) As VoiceBoxService.MainService.DeleteMapAddtionalsRegionResponse Implements VoiceBoxService.MainService.MainServiceSoap.DeleteMapAddtionalsRegion
        Return MyBase.Channel.DeleteMapAddtionalsRegion(request)
    End Function
    
    ''' <summary>
    ''' Same shape as DeleteMapAddtionalsLine, but the string goes into mmlStr instead of mmlZipStr,
    ''' and the request and response are separate types.
    ''' </summary>
    Public Overloads Function DeleteMapAddtionalsRegion(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.DeleteMapAddtionalsRegionRequest = New VoiceBoxService.MainService.DeleteMapAddtionalsRegionRequest()
        inValue.Body = New VoiceBoxService.MainService.DeleteMapAddtionalsRegionRequestBody()
        inValue.Body.csn = csn
        inValue.Body.mmlStr = mmlStr
        inValue.Body.isTidLogin = isTidLogin
        ' The interface cast makes the call reach the Implements member, which forwards the
        ' message to the channel.
        Dim retVal As VoiceBoxService.MainService.DeleteMapAddtionalsRegionResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).DeleteMapAddtionalsRegion(inValue)
        Return retVal.Body.DeleteMapAddtionalsRegionResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDeleteMapAddtionalsRegion(ByVal request As VoiceBoxService.MainService.DeleteMapAddtionalsRegionRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginDeleteMapAddtionalsRegion
        Return MyBase.Channel.BeginDeleteMapAddtionalsRegion(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packs the three values exactly as the blocking overload does, then starts the call and
    ''' returns without waiting.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDeleteMapAddtionalsRegion(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.DeleteMapAddtionalsRegionRequest = New VoiceBoxService.MainService.DeleteMapAddtionalsRegionRequest()
        inValue.Body = New VoiceBoxService.MainService.DeleteMapAddtionalsRegionRequestBody()
        inValue.Body.csn = csn
        inValue.Body.mmlStr = mmlStr
        inValue.Body.isTidLogin = isTidLogin
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginDeleteMapAddtionalsRegion(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed implementation; the public EndDeleteMapAddtionalsRegion name belongs to the String
    ''' overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndDeleteMapAddtionalsRegion(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DeleteMapAddtionalsRegionResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndDeleteMapAddtionalsRegion
        Return MyBase.Channel.EndDeleteMapAddtionalsRegion(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function EndDeleteMapAddtionalsRegion(ByVal result As System.IAsyncResult) As String
        ' Calling through the interface avoids recursing into this same overload.
        Dim retVal As VoiceBoxService.MainService.DeleteMapAddtionalsRegionResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndDeleteMapAddtionalsRegion(result)
        Return retVal.Body.DeleteMapAddtionalsRegionResult
    End Function
    
    ''' <summary>
    ''' Index order must match DeleteMapAddtionalsRegionAsync: 0 is csn, 1 is mmlStr and 2 is
    ''' isTidLogin.
    ''' </summary>
    Private Function OnBeginDeleteMapAddtionalsRegion(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim mmlStr As String = CType(inValues(1),String)
        Dim isTidLogin As Boolean = CType(inValues(2),Boolean)
        Return Me.BeginDeleteMapAddtionalsRegion(csn, mmlStr, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packs the result string as the single element of Results.
    ''' </summary>
    Private Function OnEndDeleteMapAddtionalsRegion(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndDeleteMapAddtionalsRegion(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnDeleteMapAddtionalsRegionCompleted(ByVal state As Object)
        ' Builds event args only when a DeleteMapAddtionalsRegionCompleted handler is attached.
        If (Not (Me.DeleteMapAddtionalsRegionCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Error, Cancelled and UserState are copied from the ClientBase args, so a handler
            ' must check Error before using the result.
            RaiseEvent DeleteMapAddtionalsRegionCompleted(Me, New DeleteMapAddtionalsRegionCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the call with Nothing as user state.
    ''' </summary>
    Public Overloads Sub DeleteMapAddtionalsRegionAsync(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean)
        Me.DeleteMapAddtionalsRegionAsync(csn, mmlStr, isTidLogin, Nothing)
    End Sub
    
    Public Overloads Sub DeleteMapAddtionalsRegionAsync(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean, ByVal userState As Object)
        ' The helper delegates are cached per instance after the first Async call.
        If (Me.onBeginDeleteMapAddtionalsRegionDelegate Is Nothing) Then
            Me.onBeginDeleteMapAddtionalsRegionDelegate = AddressOf Me.OnBeginDeleteMapAddtionalsRegion
        End If
        If (Me.onEndDeleteMapAddtionalsRegionDelegate Is Nothing) Then
            Me.onEndDeleteMapAddtionalsRegionDelegate = AddressOf Me.OnEndDeleteMapAddtionalsRegion
        End If
        If (Me.onDeleteMapAddtionalsRegionCompletedDelegate Is Nothing) Then
            Me.onDeleteMapAddtionalsRegionCompletedDelegate = AddressOf Me.OnDeleteMapAddtionalsRegionCompleted
        End If
        ' Example: (4, "m", True) is boxed into {4, "m", True}, and
        ' OnBeginDeleteMapAddtionalsRegion reads csn 4, mmlStr "m" and isTidLogin True.
        MyBase.InvokeAsync(Me.onBeginDeleteMapAddtionalsRegionDelegate, New Object() {csn, mmlStr, isTidLogin}, Me.onEndDeleteMapAddtionalsRegionDelegate, Me.onDeleteMapAddtionalsRegionCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level form of GetOnlineVehicleReportByCentersn, forwarded unchanged to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function GetOnlineVehicleReportByCentersn(ByVal request As VoiceBoxService.MainService.GetOnlineVehicleReportByCentersnRequest) As VoiceBoxService.MainService.GetOnlineVehicleReportByCentersnResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetOnlineVehicleReportByCentersn
        Return MyBase.Channel.GetOnlineVehicleReportByCentersn(request)
    End Function
    
    ''' <summary>
    ''' Sends csn and isTidLogin and returns the result string. The call blocks the current thread
    ''' until the reply or an exception arrives.
    ''' </summary>
    Public Overloads Function GetOnlineVehicleReportByCentersn(ByVal csn As Integer, ByVal isTidLogin As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.GetOnlineVehicleReportByCentersnRequest = New VoiceBoxService.MainService.GetOnlineVehicleReportByCentersnRequest()
        inValue.Body = New VoiceBoxService.MainService.GetOnlineVehicleReportByCentersnRequestBody()
        inValue.Body.csn = csn
        inValue.Body.isTidLogin = isTidLogin
        ' Dispatches through the interface to the Implements member above.
        Dim retVal As VoiceBoxService.MainService.GetOnlineVehicleReportByCentersnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetOnlineVehicleReportByCentersn(inValue)
        Return retVal.Body.GetOnlineVehicleReportByCentersnResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetOnlineVehicleReportByCentersn(ByVal request As VoiceBoxService.MainService.GetOnlineVehicleReportByCentersnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetOnlineVehicleReportByCentersn
        Return MyBase.Channel.BeginGetOnlineVehicleReportByCentersn(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packs the two values and starts the call; the IAsyncResult must go to
    ''' EndGetOnlineVehicleReportByCentersn.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetOnlineVehicleReportByCentersn(ByVal csn As Integer, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetOnlineVehicleReportByCentersnRequest = New VoiceBoxService.MainService.GetOnlineVehicleReportByCentersnRequest()
        inValue.Body = New VoiceBoxService.MainService.GetOnlineVehicleReportByCentersnRequestBody()
        inValue.Body.csn = csn
        inValue.Body.isTidLogin = isTidLogin
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetOnlineVehicleReportByCentersn(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed because the public End name is used by the String overload with the same parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetOnlineVehicleReportByCentersn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetOnlineVehicleReportByCentersnResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetOnlineVehicleReportByCentersn
        Return MyBase.Channel.EndGetOnlineVehicleReportByCentersn(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function EndGetOnlineVehicleReportByCentersn(ByVal result As System.IAsyncResult) As String
        ' The interface cast prevents this overload from calling itself.
        Dim retVal As VoiceBoxService.MainService.GetOnlineVehicleReportByCentersnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetOnlineVehicleReportByCentersn(result)
        Return retVal.Body.GetOnlineVehicleReportByCentersnResult
    End Function
    
    ''' <summary>
    ''' Reads the two-element array from GetOnlineVehicleReportByCentersnAsync: index 0 is csn and
    ''' index 1 is isTidLogin.
    ''' </summary>
    Private Function OnBeginGetOnlineVehicleReportByCentersn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim isTidLogin As Boolean = CType(inValues(1),Boolean)
        Return Me.BeginGetOnlineVehicleReportByCentersn(csn, isTidLogin, callback, asyncState)
    End Function
    
    Private Function OnEndGetOnlineVehicleReportByCentersn(ByVal result As System.IAsyncResult) As Object()
        ' The End call rethrows any failure from the remote call; ClientBase then reports it
        ' through Error in the completed event.
        Dim retVal As String = Me.EndGetOnlineVehicleReportByCentersn(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnGetOnlineVehicleReportByCentersnCompleted(ByVal state As Object)
        ' No event args are built unless GetOnlineVehicleReportByCentersnCompleted has a handler.
        If (Not (Me.GetOnlineVehicleReportByCentersnCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetOnlineVehicleReportByCentersnCompleted(Me, New GetOnlineVehicleReportByCentersnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the call with no user state.
    ''' </summary>
    Public Overloads Sub GetOnlineVehicleReportByCentersnAsync(ByVal csn As Integer, ByVal isTidLogin As Boolean)
        Me.GetOnlineVehicleReportByCentersnAsync(csn, isTidLogin, Nothing)
    End Sub
    
    Public Overloads Sub GetOnlineVehicleReportByCentersnAsync(ByVal csn As Integer, ByVal isTidLogin As Boolean, ByVal userState As Object)
        ' The helper delegates are created lazily and then reused.
        If (Me.onBeginGetOnlineVehicleReportByCentersnDelegate Is Nothing) Then
            Me.onBeginGetOnlineVehicleReportByCentersnDelegate = AddressOf Me.OnBeginGetOnlineVehicleReportByCentersn
        End If
        If (Me.onEndGetOnlineVehicleReportByCentersnDelegate Is Nothing) Then
            Me.onEndGetOnlineVehicleReportByCentersnDelegate = AddressOf Me.OnEndGetOnlineVehicleReportByCentersn
        End If
        If (Me.onGetOnlineVehicleReportByCentersnCompletedDelegate Is Nothing) Then
            Me.onGetOnlineVehicleReportByCentersnCompletedDelegate = AddressOf Me.OnGetOnlineVehicleReportByCentersnCompleted
        End If
        ' Example: (3, True) becomes {3, True} and is read back as csn 3 and isTidLogin True.
        MyBase.InvokeAsync(Me.onBeginGetOnlineVehicleReportByCentersnDelegate, New Object() {csn, isTidLogin}, Me.onEndGetOnlineVehicleReportByCentersnDelegate, Me.onGetOnlineVehicleReportByCentersnCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level form of GetWorkStateReport, forwarded to the channel as given.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function GetWorkStateReport(ByVal request As VoiceBoxService.MainService.GetWorkStateReportRequest) As VoiceBoxService.MainService.GetWorkStateReportResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetWorkStateReport
        Return MyBase.Channel.GetWorkStateReport(request)
    End Function
    
    ''' <summary>
    ''' startDateNum and endDateNum are unsigned 64-bit values copied unchanged, with no range or
    ''' order check in this method. tidListStr is passed through as one string.
    ''' </summary>
    Public Overloads Function GetWorkStateReport(ByVal csn As Integer, ByVal tidListStr As String, ByVal startDateNum As ULong, ByVal endDateNum As ULong, ByVal isTidLogin As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.GetWorkStateReportRequest = New VoiceBoxService.MainService.GetWorkStateReportRequest()
        inValue.Body = New VoiceBoxService.MainService.GetWorkStateReportRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidListStr = tidListStr
        inValue.Body.startDateNum = startDateNum
        inValue.Body.endDateNum = endDateNum
        inValue.Body.isTidLogin = isTidLogin
        ' The interface cast routes the call to the Implements member, which sends it over the
        ' channel.
        Dim retVal As VoiceBoxService.MainService.GetWorkStateReportResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetWorkStateReport(inValue)
        Return retVal.Body.GetWorkStateReportResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetWorkStateReport(ByVal request As VoiceBoxService.MainService.GetWorkStateReportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetWorkStateReport
        Return MyBase.Channel.BeginGetWorkStateReport(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Same five-field packing as the blocking overload, followed by an immediate return of the
    ''' IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetWorkStateReport(ByVal csn As Integer, ByVal tidListStr As String, ByVal startDateNum As ULong, ByVal endDateNum As ULong, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetWorkStateReportRequest = New VoiceBoxService.MainService.GetWorkStateReportRequest()
        inValue.Body = New VoiceBoxService.MainService.GetWorkStateReportRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidListStr = tidListStr
        inValue.Body.startDateNum = startDateNum
        inValue.Body.endDateNum = endDateNum
        inValue.Body.isTidLogin = isTidLogin
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetWorkStateReport(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed implementation; the String overload owns the public End name with the same
    ''' parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetWorkStateReport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetWorkStateReportResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetWorkStateReport
        Return MyBase.Channel.EndGetWorkStateReport(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function EndGetWorkStateReport(ByVal result As System.IAsyncResult) As String
        ' Calling through the interface avoids recursion into this overload.
        Dim retVal As VoiceBoxService.MainService.GetWorkStateReportResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetWorkStateReport(result)
        Return retVal.Body.GetWorkStateReportResult
    End Function
    
    ''' <summary>
    ''' Unpacks five positions in the order GetWorkStateReportAsync writes them: csn, tidListStr,
    ''' startDateNum, endDateNum, isTidLogin.
    ''' </summary>
    Private Function OnBeginGetWorkStateReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidListStr As String = CType(inValues(1),String)
        ' The values arrive boxed as ULong from the Async overload, so CType unboxes them without
        ' losing range.
        Dim startDateNum As ULong = CType(inValues(2),ULong)
        Dim endDateNum As ULong = CType(inValues(3),ULong)
        Dim isTidLogin As Boolean = CType(inValues(4),Boolean)
        Return Me.BeginGetWorkStateReport(csn, tidListStr, startDateNum, endDateNum, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the result string for InvokeAsync.
    ''' </summary>
    Private Function OnEndGetWorkStateReport(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetWorkStateReport(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnGetWorkStateReportCompleted(ByVal state As Object)
        ' Raises GetWorkStateReportCompleted only when a handler is attached.
        If (Not (Me.GetWorkStateReportCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetWorkStateReportCompleted(Me, New GetWorkStateReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the report request with no user state.
    ''' </summary>
    Public Overloads Sub GetWorkStateReportAsync(ByVal csn As Integer, ByVal tidListStr As String, ByVal startDateNum As ULong, ByVal endDateNum As ULong, ByVal isTidLogin As Boolean)
        Me.GetWorkStateReportAsync(csn, tidListStr, startDateNum, endDateNum, isTidLogin, Nothing)
    End Sub
    
    Public Overloads Sub GetWorkStateReportAsync(ByVal csn As Integer, ByVal tidListStr As String, ByVal startDateNum As ULong, ByVal endDateNum As ULong, ByVal isTidLogin As Boolean, ByVal userState As Object)
        ' Delegates are created on the first GetWorkStateReportAsync call and cached.
        If (Me.onBeginGetWorkStateReportDelegate Is Nothing) Then
            Me.onBeginGetWorkStateReportDelegate = AddressOf Me.OnBeginGetWorkStateReport
        End If
        If (Me.onEndGetWorkStateReportDelegate Is Nothing) Then
            Me.onEndGetWorkStateReportDelegate = AddressOf Me.OnEndGetWorkStateReport
        End If
        If (Me.onGetWorkStateReportCompletedDelegate Is Nothing) Then
            Me.onGetWorkStateReportCompletedDelegate = AddressOf Me.OnGetWorkStateReportCompleted
        End If
        ' Example: (5, "a", 100UL, 200UL, True) becomes {5, "a", 100UL, 200UL, True}, and
        ' OnBeginGetWorkStateReport reads startDateNum 100 from index 2 and endDateNum 200 from
        ' index 3.
        MyBase.InvokeAsync(Me.onBeginGetWorkStateReportDelegate, New Object() {csn, tidListStr, startDateNum, endDateNum, isTidLogin}, Me.onEndGetWorkStateReportDelegate, Me.onGetWorkStateReportCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level form of GetOfflineVehicleReportByCentersn, forwarded straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function GetOfflineVehicleReportByCentersn(ByVal request As VoiceBoxService.MainService.GetOfflineVehicleReportByCentersnRequest) As VoiceBoxService.MainService.GetOfflineVehicleReportByCentersnResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetOfflineVehicleReportByCentersn
        Return MyBase.Channel.GetOfflineVehicleReportByCentersn(request)
    End Function
    
    ''' <summary>
    ''' Takes the same two values as GetOnlineVehicleReportByCentersn but builds this operation's
    ''' own request and body types.
    ''' </summary>
    Public Overloads Function GetOfflineVehicleReportByCentersn(ByVal csn As Integer, ByVal isTidLogin As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.GetOfflineVehicleReportByCentersnRequest = New VoiceBoxService.MainService.GetOfflineVehicleReportByCentersnRequest()
        inValue.Body = New VoiceBoxService.MainService.GetOfflineVehicleReportByCentersnRequestBody()
        inValue.Body.csn = csn
        inValue.Body.isTidLogin = isTidLogin
        ' Dispatches through the interface so the Implements member sends the message.
        Dim retVal As VoiceBoxService.MainService.GetOfflineVehicleReportByCentersnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetOfflineVehicleReportByCentersn(inValue)
        ' Returns only the result string from the response body.
        Return retVal.Body.GetOfflineVehicleReportByCentersnResult
    End Function
    
End Class

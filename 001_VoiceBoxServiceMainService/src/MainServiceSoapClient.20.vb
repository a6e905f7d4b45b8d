' Exposes a SOAP service contract to callers through a WCF ClientBase channel. It covers road
' order modify and delete, driver work log queries by tid list or by driver name, and the trans
' orders query by road order number, plus the event-based entry points of TangCiInfoAdd. Each
' operation is reachable four ways: a message-contract method that forwards to Channel, a
' flattened synchronous method that builds the request body and unwraps the result string, a
' Begin/End pair, and an event-based Async method. The Async path packs arguments into an Object
' array, OnBegin unpacks it by index into the flattened Begin, and OnEnd turns the flattened End
' result into a one-element array. OnCompleted then raises the typed completed event. The Async
' methods create their begin, end and completed delegates on first use and store them in instance
' fields, which every later call of the same operation reuses.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Passes Nothing as userState, so the TangCiInfoAddCompleted event later reports UserState as
    ''' Nothing and cannot tell overlapping calls apart.
    ''' </summary>
    Public Sub TangCiInfoAddAsync(ByVal csn As Integer, ByVal tangCiListStr As String)
        Me.TangCiInfoAddAsync(csn, tangCiListStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Each of the three delegates is created only when its field is still Nothing, so repeated
    ''' calls on one client reuse the same delegate instances instead of allocating new ones.
    ''' </summary>
    Public Sub TangCiInfoAddAsync(ByVal csn As Integer, ByVal tangCiListStr As String, ByVal userState As Object)
        If (Me.onBeginTangCiInfoAddDelegate Is Nothing) Then
            Me.onBeginTangCiInfoAddDelegate = AddressOf Me.OnBeginTangCiInfoAdd
        End If
        If (Me.onEndTangCiInfoAddDelegate Is Nothing) Then
            Me.onEndTangCiInfoAddDelegate = AddressOf Me.OnEndTangCiInfoAdd
        End If
        If (Me.onTangCiInfoAddCompletedDelegate Is Nothing) Then
            Me.onTangCiInfoAddCompletedDelegate = AddressOf Me.OnTangCiInfoAddCompleted
        End If
        ' InvokeAsync calls the begin delegate with the Object array as its inValues and the end
        ' delegate when the channel operation finishes. It then passes an
        ' InvokeAsyncCompletedEventArgs carrying the results, error, cancel flag and userState to
        ' the completed delegate, posted through the AsyncOperation created for this call.
        MyBase.InvokeAsync(Me.onBeginTangCiInfoAddDelegate, New Object() {csn, tangCiListStr}, Me.onEndTangCiInfoAddDelegate, Me.onTangCiInfoAddCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-contract entry point and the class's implementation of the interface member. It
    ''' hands the whole request wrapper to the WCF channel, which serializes it as the SOAP message.
    ''' EditorBrowsable Advanced hides it from default IntelliSense so callers see the flattened
    ''' overload first.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RoadOrdersModify(ByVal request As VoiceBoxService.MainService.RoadOrdersModifyRequest) As VoiceBoxService.MainService.RoadOrdersModifyResponse Implements VoiceBoxService.MainService.MainServiceSoap.RoadOrdersModify
        Return MyBase.Channel.RoadOrdersModify(request)
    End Function
    
    ''' <summary>
    ''' Flattened synchronous call that takes plain arguments, builds a RoadOrdersModifyRequest with
    ''' a fresh body, and sends it. It returns only Body.RoadOrdersModifyResult, so a response whose
    ''' Body is Nothing would throw here rather than return Nothing.
    ''' </summary>
    Public Function RoadOrdersModify(ByVal csn As Integer, ByVal roadOrderStr As String, ByVal avoideZoneListStr As String) As String
        Dim inValue As VoiceBoxService.MainService.RoadOrdersModifyRequest = New VoiceBoxService.MainService.RoadOrdersModifyRequest()
        ' The body must be created before its fields are set; a new request leaves Body unset, and
        ' assigning csn to it first would dereference Nothing.
        inValue.Body = New VoiceBoxService.MainService.RoadOrdersModifyRequestBody()
        inValue.Body.csn = csn
        inValue.Body.roadOrderStr = roadOrderStr
        inValue.Body.avoideZoneListStr = avoideZoneListStr
        ' Casting Me to the contract interface dispatches to the member marked Implements
        ' RoadOrdersModify, which forwards the request to Channel; faults or communication errors
        ' from the channel surface here as exceptions.
        Dim retVal As VoiceBoxService.MainService.RoadOrdersModifyResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).RoadOrdersModify(inValue)
        Return retVal.Body.RoadOrdersModifyResult
    End Function
    
    ''' <summary>
    ''' Starts the operation from a ready request wrapper. The callback and asyncState go to the
    ''' channel unchanged, and the returned IAsyncResult must later be passed to an End method for
    ''' this same operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginRoadOrdersModify(ByVal request As VoiceBoxService.MainService.RoadOrdersModifyRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginRoadOrdersModify
        Return MyBase.Channel.BeginRoadOrdersModify(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flattened Begin that builds the request exactly as the synchronous overload does, then
    ''' starts it through the interface. OnBeginRoadOrdersModify calls this overload on the
    ''' event-based path.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginRoadOrdersModify(ByVal csn As Integer, ByVal roadOrderStr As String, ByVal avoideZoneListStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.RoadOrdersModifyRequest = New VoiceBoxService.MainService.RoadOrdersModifyRequest()
        inValue.Body = New VoiceBoxService.MainService.RoadOrdersModifyRequestBody()
        inValue.Body.csn = csn
        inValue.Body.roadOrderStr = roadOrderStr
        inValue.Body.avoideZoneListStr = avoideZoneListStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginRoadOrdersModify(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the whole response message. It carries a long distinct name because the
    ''' String-returning EndRoadOrdersModify already takes a single IAsyncResult, and Visual Basic
    ''' overloads cannot differ only in return type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndRoadOrdersModify(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.RoadOrdersModifyResponse
        Return MyBase.Channel.EndRoadOrdersModify(result)
    End Function
    
    ''' <summary>
    ''' Private, so the interface's EndRoadOrdersModify is reachable only through a cast to the
    ''' contract. Callers holding the class itself see just the String-returning End.
    ''' </summary>
    Private Function VoiceBoxService_MainService_MainServiceSoap_EndRoadOrdersModify(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.RoadOrdersModifyResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndRoadOrdersModify
        Return Me.MainService_MainServiceSoap_EndRoadOrdersModify(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndRoadOrdersModify(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.RoadOrdersModifyResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndRoadOrdersModify(result)
        Return retVal.Body.RoadOrdersModifyResult
    End Function
    
    ''' <summary>
    ''' Begin delegate for InvokeAsync. It reads inValues by position, in the order
    ''' RoadOrdersModifyAsync packs them: index 0 is csn, 1 is roadOrderStr, 2 is avoideZoneListStr.
    ''' Adding or reordering a parameter means changing both places together.
    ''' </summary>
    Private Function OnBeginRoadOrdersModify(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim roadOrderStr As String = CType(inValues(1),String)
        Dim avoideZoneListStr As String = CType(inValues(2),String)
        Return Me.BeginRoadOrdersModify(csn, roadOrderStr, avoideZoneListStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End delegate for InvokeAsync. It wraps the result string in a one-element array, which the
    ''' base class exposes as Results on the completion args handed to OnRoadOrdersModifyCompleted.
    ''' </summary>
    Private Function OnEndRoadOrdersModify(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndRoadOrdersModify(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completed delegate. RoadOrdersModifyCompletedEvent is the event's backing field, so the
    ''' check skips building event args when no handler is attached. The state object is the
    ''' InvokeAsyncCompletedEventArgs supplied by the base class, and its Results, Error, Cancelled
    ''' and UserState are copied into the typed args.
    ''' </summary>
    Private Sub OnRoadOrdersModifyCompleted(ByVal state As Object)
        If (Not (Me.RoadOrdersModifyCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent RoadOrdersModifyCompleted(Me, New VoiceBoxService.MainService.RoadOrdersModifyCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without userState; it forwards Nothing, so handlers of RoadOrdersModifyCompleted
    ''' receive UserState as Nothing.
    ''' </summary>
    Public Sub RoadOrdersModifyAsync(ByVal csn As Integer, ByVal roadOrderStr As String, ByVal avoideZoneListStr As String)
        Me.RoadOrdersModifyAsync(csn, roadOrderStr, avoideZoneListStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based start. The delegates are cached on first use, and the three arguments go into an
    ''' Object array whose order OnBeginRoadOrdersModify relies on. The result arrives through the
    ''' RoadOrdersModifyCompleted event rather than a return value.
    ''' </summary>
    Public Sub RoadOrdersModifyAsync(ByVal csn As Integer, ByVal roadOrderStr As String, ByVal avoideZoneListStr As String, ByVal userState As Object)
        If (Me.onBeginRoadOrdersModifyDelegate Is Nothing) Then
            Me.onBeginRoadOrdersModifyDelegate = AddressOf Me.OnBeginRoadOrdersModify
        End If
        If (Me.onEndRoadOrdersModifyDelegate Is Nothing) Then
            Me.onEndRoadOrdersModifyDelegate = AddressOf Me.OnEndRoadOrdersModify
        End If
        If (Me.onRoadOrdersModifyCompletedDelegate Is Nothing) Then
            Me.onRoadOrdersModifyCompletedDelegate = AddressOf Me.OnRoadOrdersModifyCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginRoadOrdersModifyDelegate, New Object() {csn, roadOrderStr, avoideZoneListStr}, Me.onEndRoadOrdersModifyDelegate, Me.onRoadOrdersModifyCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-contract delete entry point implementing the interface member; the request wrapper
    ''' goes straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RoadOrdersDelete(ByVal request As VoiceBoxService.MainService.RoadOrdersDeleteRequest) As VoiceBoxService.MainService.RoadOrdersDeleteResponse Implements VoiceBoxService.MainService.MainServiceSoap.RoadOrdersDelete
        Return MyBase.Channel.RoadOrdersDelete(request)
    End Function
    
    ''' <summary>
    ''' Builds a delete request from csn and roadOrderStr, sends it synchronously through the
    ''' interface, and returns Body.RoadOrdersDeleteResult as a plain string.
    ''' </summary>
    Public Function RoadOrdersDelete(ByVal csn As Integer, ByVal roadOrderStr As String) As String
        Dim inValue As VoiceBoxService.MainService.RoadOrdersDeleteRequest = New VoiceBoxService.MainService.RoadOrdersDeleteRequest()
        inValue.Body = New VoiceBoxService.MainService.RoadOrdersDeleteRequestBody()
        inValue.Body.csn = csn
        inValue.Body.roadOrderStr = roadOrderStr
        Dim retVal As VoiceBoxService.MainService.RoadOrdersDeleteResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).RoadOrdersDelete(inValue)
        Return retVal.Body.RoadOrdersDeleteResult
    End Function
    
    ''' <summary>
    ''' Begins the delete from a prepared request; the returned IAsyncResult pairs with
    ''' EndRoadOrdersDelete or its message-level counterpart.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginRoadOrdersDelete(ByVal request As VoiceBoxService.MainService.RoadOrdersDeleteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginRoadOrdersDelete
        Return MyBase.Channel.BeginRoadOrdersDelete(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flattened Begin for delete, used by OnBeginRoadOrdersDelete. It fills only csn and
    ''' roadOrderStr, because the delete body has no zone list field.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginRoadOrdersDelete(ByVal csn As Integer, ByVal roadOrderStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.RoadOrdersDeleteRequest = New VoiceBoxService.MainService.RoadOrdersDeleteRequest()
        inValue.Body = New VoiceBoxService.MainService.RoadOrdersDeleteRequestBody()
        inValue.Body.csn = csn
        inValue.Body.roadOrderStr = roadOrderStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginRoadOrdersDelete(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Public End that returns the whole delete response; the name differs from EndRoadOrdersDelete
    ''' because both take only an IAsyncResult and differ only in return type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndRoadOrdersDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.RoadOrdersDeleteResponse
        Return MyBase.Channel.EndRoadOrdersDelete(result)
    End Function
    
    ''' <summary>
    ''' Private interface implementation that routes the contract's EndRoadOrdersDelete to the
    ''' public message-level helper above.
    ''' </summary>
    Private Function VoiceBoxService_MainService_MainServiceSoap_EndRoadOrdersDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.RoadOrdersDeleteResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndRoadOrdersDelete
        Return Me.MainService_MainServiceSoap_EndRoadOrdersDelete(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndRoadOrdersDelete(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.RoadOrdersDeleteResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndRoadOrdersDelete(result)
        Return retVal.Body.RoadOrdersDeleteResult
    End Function
    
    ''' <summary>
    ''' Reads the two packed values by position: index 0 is csn and index 1 is roadOrderStr,
    ''' matching the array built in RoadOrdersDeleteAsync.
    ''' </summary>
    Private Function OnBeginRoadOrdersDelete(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim roadOrderStr As String = CType(inValues(1),String)
        Return Me.BeginRoadOrdersDelete(csn, roadOrderStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packs the delete result string as the single Results element for the completion args.
    ''' </summary>
    Private Function OnEndRoadOrdersDelete(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndRoadOrdersDelete(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises RoadOrdersDeleteCompleted only when a handler is attached. It converts the base
    ''' InvokeAsyncCompletedEventArgs into RoadOrdersDeleteCompletedEventArgs, keeping the error,
    ''' cancel flag and userState.
    ''' </summary>
    Private Sub OnRoadOrdersDeleteCompleted(ByVal state As Object)
        If (Not (Me.RoadOrdersDeleteCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent RoadOrdersDeleteCompleted(Me, New VoiceBoxService.MainService.RoadOrdersDeleteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards with userState Nothing.
    ''' </summary>
    Public Sub RoadOrdersDeleteAsync(ByVal csn As Integer, ByVal roadOrderStr As String)
        Me.RoadOrdersDeleteAsync(csn, roadOrderStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the three delete delegates on first use, then starts the call with {csn,
    ''' roadOrderStr}. The result is delivered only through the RoadOrdersDeleteCompleted event.
    ''' </summary>
    Public Sub RoadOrdersDeleteAsync(ByVal csn As Integer, ByVal roadOrderStr As String, ByVal userState As Object)
        If (Me.onBeginRoadOrdersDeleteDelegate Is Nothing) Then
            Me.onBeginRoadOrdersDeleteDelegate = AddressOf Me.OnBeginRoadOrdersDelete
        End If
        If (Me.onEndRoadOrdersDeleteDelegate Is Nothing) Then
            Me.onEndRoadOrdersDeleteDelegate = AddressOf Me.OnEndRoadOrdersDelete
        End If
        If (Me.onRoadOrdersDeleteCompletedDelegate Is Nothing) Then
            Me.onRoadOrdersDeleteCompletedDelegate = AddressOf Me.OnRoadOrdersDeleteCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginRoadOrdersDeleteDelegate, New Object() {csn, roadOrderStr}, Me.onEndRoadOrdersDeleteDelegate, Me.onRoadOrdersDeleteCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-contract query for driver work logs selected by a tid list; it forwards the request
    ''' to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetDriversWorkLogByTidList(ByVal request As VoiceBoxService.MainService.GetDriversWorkLogByTidListRequest) As VoiceBoxService.MainService.GetDriversWorkLogByTidListResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetDriversWorkLogByTidList
        Return MyBase.Channel.GetDriversWorkLogByTidList(request)
    End Function
    
    ''' <summary>
    ''' Synchronous work log query by tid list. It copies csn, tidList and the two ULong bounds
    ''' stUlong and etUlong into the body as given, with no check that stUlong is not greater than
    ''' etUlong, and returns Body.GetDriversWorkLogByTidListResult.
    ''' </summary>
    Public Function GetDriversWorkLogByTidList(ByVal csn As Integer, ByVal tidList As String, ByVal stUlong As ULong, ByVal etUlong As ULong) As String
        Dim inValue As VoiceBoxService.MainService.GetDriversWorkLogByTidListRequest = New VoiceBoxService.MainService.GetDriversWorkLogByTidListRequest()
        inValue.Body = New VoiceBoxService.MainService.GetDriversWorkLogByTidListRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.stUlong = stUlong
        inValue.Body.etUlong = etUlong
        Dim retVal As VoiceBoxService.MainService.GetDriversWorkLogByTidListResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetDriversWorkLogByTidList(inValue)
        Return retVal.Body.GetDriversWorkLogByTidListResult
    End Function
    
    ''' <summary>
    ''' Begins the tid-list query from a prepared request, passing callback and asyncState to the
    ''' channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetDriversWorkLogByTidList(ByVal request As VoiceBoxService.MainService.GetDriversWorkLogByTidListRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetDriversWorkLogByTidList
        Return MyBase.Channel.BeginGetDriversWorkLogByTidList(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flattened Begin for the tid-list query, called from OnBeginGetDriversWorkLogByTidList with
    ''' the four unpacked values.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetDriversWorkLogByTidList(ByVal csn As Integer, ByVal tidList As String, ByVal stUlong As ULong, ByVal etUlong As ULong, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetDriversWorkLogByTidListRequest = New VoiceBoxService.MainService.GetDriversWorkLogByTidListRequest()
        inValue.Body = New VoiceBoxService.MainService.GetDriversWorkLogByTidListRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.stUlong = stUlong
        inValue.Body.etUlong = etUlong
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetDriversWorkLogByTidList(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Message-level End under a separate name, since the String-returning
    ''' EndGetDriversWorkLogByTidList has the same single IAsyncResult parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetDriversWorkLogByTidList(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetDriversWorkLogByTidListResponse
        Return MyBase.Channel.EndGetDriversWorkLogByTidList(result)
    End Function
    
    ''' <summary>
    ''' Private implementation of the contract's End; it delegates to the public message-level
    ''' helper so both paths reach Channel through one method.
    ''' </summary>
    Private Function VoiceBoxService_MainService_MainServiceSoap_EndGetDriversWorkLogByTidList(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetDriversWorkLogByTidListResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetDriversWorkLogByTidList
        Return Me.MainService_MainServiceSoap_EndGetDriversWorkLogByTidList(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetDriversWorkLogByTidList(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetDriversWorkLogByTidListResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetDriversWorkLogByTidList(result)
        Return retVal.Body.GetDriversWorkLogByTidListResult
    End Function
    
    ''' <summary>
    ''' Unpacks four positional values. For example, GetDriversWorkLogByTidListAsync(7, tids, 100UL,
    ''' 200UL) packs {7, tids, 100UL, 200UL}, so index 2 yields stUlong = 100 and index 3 yields
    ''' etUlong = 200. Swapping the two bounds in either place would silently swap the range sent to
    ''' the service.
    ''' </summary>
    Private Function OnBeginGetDriversWorkLogByTidList(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim stUlong As ULong = CType(inValues(2),ULong)
        Dim etUlong As ULong = CType(inValues(3),ULong)
        Return Me.BeginGetDriversWorkLogByTidList(csn, tidList, stUlong, etUlong, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the query result string as a one-element array for the base class to place in
    ''' Results.
    ''' </summary>
    Private Function OnEndGetDriversWorkLogByTidList(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetDriversWorkLogByTidList(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Converts the base completion args into GetDriversWorkLogByTidListCompletedEventArgs and
    ''' raises the event only when at least one handler is attached.
    ''' </summary>
    Private Sub OnGetDriversWorkLogByTidListCompleted(ByVal state As Object)
        If (Not (Me.GetDriversWorkLogByTidListCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetDriversWorkLogByTidListCompleted(Me, New VoiceBoxService.MainService.GetDriversWorkLogByTidListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards with userState Nothing, so the completed event cannot identify which call it
    ''' belongs to.
    ''' </summary>
    Public Sub GetDriversWorkLogByTidListAsync(ByVal csn As Integer, ByVal tidList As String, ByVal stUlong As ULong, ByVal etUlong As ULong)
        Me.GetDriversWorkLogByTidListAsync(csn, tidList, stUlong, etUlong, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the delegates on first use and starts the query with {csn, tidList, stUlong,
    ''' etUlong}. The ULong values are boxed into the Object array and converted back in
    ''' OnBeginGetDriversWorkLogByTidList.
    ''' </summary>
    Public Sub GetDriversWorkLogByTidListAsync(ByVal csn As Integer, ByVal tidList As String, ByVal stUlong As ULong, ByVal etUlong As ULong, ByVal userState As Object)
        If (Me.onBeginGetDriversWorkLogByTidListDelegate Is Nothing) Then
            Me.onBeginGetDriversWorkLogByTidListDelegate = AddressOf Me.OnBeginGetDriversWorkLogByTidList
        End If
        If (Me.onEndGetDriversWorkLogByTidListDelegate Is Nothing) Then
            Me.onEndGetDriversWorkLogByTidListDelegate = AddressOf Me.OnEndGetDriversWorkLogByTidList
        End If
        If (Me.onGetDriversWorkLogByTidListCompletedDelegate Is Nothing) Then
            Me.onGetDriversWorkLogByTidListCompletedDelegate = AddressOf Me.OnGetDriversWorkLogByTidListCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginGetDriversWorkLogByTidListDelegate, New Object() {csn, tidList, stUlong, etUlong}, Me.onEndGetDriversWorkLogByTidListDelegate, Me.onGetDriversWorkLogByTidListCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-contract query for work logs selected by driver names; it forwards the request
    ''' wrapper to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetDriversWorkLogByDriver(ByVal request As VoiceBoxService.MainService.GetDriversWorkLogByDriverRequest) As VoiceBoxService.MainService.GetDriversWorkLogByDriverResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetDriversWorkLogByDriver
        Return MyBase.Channel.GetDriversWorkLogByDriver(request)
    End Function
    
    ''' <summary>
    ''' Same shape as the tid-list query, but the body carries driverNameList instead of tidList.
    ''' The string is passed through as given, and the method returns
    ''' Body.GetDriversWorkLogByDriverResult.
    ''' </summary>
    Public Function GetDriversWorkLogByDriver(ByVal csn As Integer, ByVal driverNameList As String, ByVal stUlong As ULong, ByVal etUlong As ULong) As String
        Dim inValue As VoiceBoxService.MainService.GetDriversWorkLogByDriverRequest = New VoiceBoxService.MainService.GetDriversWorkLogByDriverRequest()
        inValue.Body = New VoiceBoxService.MainService.GetDriversWorkLogByDriverRequestBody()
        inValue.Body.csn = csn
        inValue.Body.driverNameList = driverNameList
        inValue.Body.stUlong = stUlong
        inValue.Body.etUlong = etUlong
        Dim retVal As VoiceBoxService.MainService.GetDriversWorkLogByDriverResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetDriversWorkLogByDriver(inValue)
        Return retVal.Body.GetDriversWorkLogByDriverResult
    End Function
    
    ''' <summary>
    ''' Begins the driver-name query from a prepared request; the IAsyncResult pairs with an End for
    ''' this operation only.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetDriversWorkLogByDriver(ByVal request As VoiceBoxService.MainService.GetDriversWorkLogByDriverRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetDriversWorkLogByDriver
        Return MyBase.Channel.BeginGetDriversWorkLogByDriver(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flattened Begin for the driver-name query, used by OnBeginGetDriversWorkLogByDriver after it
    ''' unpacks the arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetDriversWorkLogByDriver(ByVal csn As Integer, ByVal driverNameList As String, ByVal stUlong As ULong, ByVal etUlong As ULong, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetDriversWorkLogByDriverRequest = New VoiceBoxService.MainService.GetDriversWorkLogByDriverRequest()
        inValue.Body = New VoiceBoxService.MainService.GetDriversWorkLogByDriverRequestBody()
        inValue.Body.csn = csn
        inValue.Body.driverNameList = driverNameList
        inValue.Body.stUlong = stUlong
        inValue.Body.etUlong = etUlong
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetDriversWorkLogByDriver(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Message-level End under a distinct name, because EndGetDriversWorkLogByDriver already takes
    ''' one IAsyncResult and returns String.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetDriversWorkLogByDriver(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetDriversWorkLogByDriverResponse
        Return MyBase.Channel.EndGetDriversWorkLogByDriver(result)
    End Function
    
    ''' <summary>
    ''' Private interface implementation that forwards to the public message-level End helper.
    ''' </summary>
    Private Function VoiceBoxService_MainService_MainServiceSoap_EndGetDriversWorkLogByDriver(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetDriversWorkLogByDriverResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetDriversWorkLogByDriver
        Return Me.MainService_MainServiceSoap_EndGetDriversWorkLogByDriver(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetDriversWorkLogByDriver(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetDriversWorkLogByDriverResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetDriversWorkLogByDriver(result)
        Return retVal.Body.GetDriversWorkLogByDriverResult
    End Function
    
    ''' <summary>
    ''' Index order is csn, driverNameList, stUlong, etUlong, the same order
    ''' GetDriversWorkLogByDriverAsync uses when it builds the array.
    ''' </summary>
    Private Function OnBeginGetDriversWorkLogByDriver(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim driverNameList As String = CType(inValues(1),String)
        Dim stUlong As ULong = CType(inValues(2),ULong)
        Dim etUlong As ULong = CType(inValues(3),ULong)
        Return Me.BeginGetDriversWorkLogByDriver(csn, driverNameList, stUlong, etUlong, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the driver-name query result as the single Results entry.
    ''' </summary>
    Private Function OnEndGetDriversWorkLogByDriver(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetDriversWorkLogByDriver(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetDriversWorkLogByDriverCompleted with typed args built from the base completion
    ''' state, only if a handler is subscribed.
    ''' </summary>
    Private Sub OnGetDriversWorkLogByDriverCompleted(ByVal state As Object)
        If (Not (Me.GetDriversWorkLogByDriverCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetDriversWorkLogByDriverCompleted(Me, New VoiceBoxService.MainService.GetDriversWorkLogByDriverCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards with userState Nothing.
    ''' </summary>
    Public Sub GetDriversWorkLogByDriverAsync(ByVal csn As Integer, ByVal driverNameList As String, ByVal stUlong As ULong, ByVal etUlong As ULong)
        Me.GetDriversWorkLogByDriverAsync(csn, driverNameList, stUlong, etUlong, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the three delegates on first use and starts the driver-name query asynchronously with
    ''' its four arguments in the order OnBeginGetDriversWorkLogByDriver reads them.
    ''' </summary>
    Public Sub GetDriversWorkLogByDriverAsync(ByVal csn As Integer, ByVal driverNameList As String, ByVal stUlong As ULong, ByVal etUlong As ULong, ByVal userState As Object)
        If (Me.onBeginGetDriversWorkLogByDriverDelegate Is Nothing) Then
            Me.onBeginGetDriversWorkLogByDriverDelegate = AddressOf Me.OnBeginGetDriversWorkLogByDriver
        End If
        If (Me.onEndGetDriversWorkLogByDriverDelegate Is Nothing) Then
            Me.onEndGetDriversWorkLogByDriverDelegate = AddressOf Me.OnEndGetDriversWorkLogByDriver
        End If
        If (Me.onGetDriversWorkLogByDriverCompletedDelegate Is Nothing) Then
            Me.onGetDriversWorkLogByDriverCompletedDelegate = AddressOf Me.OnGetDriversWorkLogByDriverCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginGetDriversWorkLogByDriverDelegate, New Object() {csn, driverNameList, stUlong, etUlong}, Me.onEndGetDriversWorkLogByDriverDelegate, Me.onGetDriversWorkLogByDriverCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-contract query for trans orders by road order number; it forwards the request to the
    ''' channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TransOrdersQueryByRoadOrdersn(ByVal request As VoiceBoxService.MainService.TransOrdersQueryByRoadOrdersnRequest) As VoiceBoxService.MainService.TransOrdersQueryByRoadOrdersnResponse Implements VoiceBoxService.MainService.MainServiceSoap.TransOrdersQueryByRoadOrdersn
        Return MyBase.Channel.TransOrdersQueryByRoadOrdersn(request)
    End Function
    
    ''' <summary>
    ''' Both inputs are Integers here, unlike the string-based operations above. The method builds
    ''' the body with csn and ordersn and returns Body.TransOrdersQueryByRoadOrdersnResult.
    ''' </summary>
    Public Function TransOrdersQueryByRoadOrdersn(ByVal csn As Integer, ByVal ordersn As Integer) As String
        Dim inValue As VoiceBoxService.MainService.TransOrdersQueryByRoadOrdersnRequest = New VoiceBoxService.MainService.TransOrdersQueryByRoadOrdersnRequest()
        inValue.Body = New VoiceBoxService.MainService.TransOrdersQueryByRoadOrdersnRequestBody()
        inValue.Body.csn = csn
        inValue.Body.ordersn = ordersn
        Dim retVal As VoiceBoxService.MainService.TransOrdersQueryByRoadOrdersnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TransOrdersQueryByRoadOrdersn(inValue)
        Return retVal.Body.TransOrdersQueryByRoadOrdersnResult
    End Function
    
    ''' <summary>
    ''' Begins the trans orders query from a prepared request, passing the callback and state to the
    ''' channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTransOrdersQueryByRoadOrdersn(ByVal request As VoiceBoxService.MainService.TransOrdersQueryByRoadOrdersnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTransOrdersQueryByRoadOrdersn
        Return MyBase.Channel.BeginTransOrdersQueryByRoadOrdersn(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flattened Begin taking csn and ordersn, called from OnBeginTransOrdersQueryByRoadOrdersn.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTransOrdersQueryByRoadOrdersn(ByVal csn As Integer, ByVal ordersn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TransOrdersQueryByRoadOrdersnRequest = New VoiceBoxService.MainService.TransOrdersQueryByRoadOrdersnRequest()
        inValue.Body = New VoiceBoxService.MainService.TransOrdersQueryByRoadOrdersnRequestBody()
        inValue.Body.csn = csn
        inValue.Body.ordersn = ordersn
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTransOrdersQueryByRoadOrdersn(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Message-level End with a distinct name, since the String-returning End has the same
    ''' parameter list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndTransOrdersQueryByRoadOrdersn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TransOrdersQueryByRoadOrdersnResponse
        Return MyBase.Channel.EndTransOrdersQueryByRoadOrdersn(result)
    End Function
    
    ''' <summary>
    ''' Private implementation of the contract's End; it routes to the public message-level helper.
    ''' </summary>
    Private Function VoiceBoxService_MainService_MainServiceSoap_EndTransOrdersQueryByRoadOrdersn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TransOrdersQueryByRoadOrdersnResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTransOrdersQueryByRoadOrdersn
        Return Me.MainService_MainServiceSoap_EndTransOrdersQueryByRoadOrdersn(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTransOrdersQueryByRoadOrdersn(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TransOrdersQueryByRoadOrdersnResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTransOrdersQueryByRoadOrdersn(result)
        Return retVal.Body.TransOrdersQueryByRoadOrdersnResult
    End Function
    
    ''' <summary>
    ''' Index 0 is csn and index 1 is ordersn. Both are boxed Integers, so swapping their order
    ''' would swap the values sent with no conversion error.
    ''' </summary>
    Private Function OnBeginTransOrdersQueryByRoadOrdersn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim ordersn As Integer = CType(inValues(1),Integer)
        Return Me.BeginTransOrdersQueryByRoadOrdersn(csn, ordersn, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packs the query result string as a one-element array for the completion args.
    ''' </summary>
    Private Function OnEndTransOrdersQueryByRoadOrdersn(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTransOrdersQueryByRoadOrdersn(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Builds TransOrdersQueryByRoadOrdersnCompletedEventArgs from the base state and raises the
    ''' event, but only when a handler is attached.
    ''' </summary>
    Private Sub OnTransOrdersQueryByRoadOrdersnCompleted(ByVal state As Object)
        If (Not (Me.TransOrdersQueryByRoadOrdersnCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TransOrdersQueryByRoadOrdersnCompleted(Me, New VoiceBoxService.MainService.TransOrdersQueryByRoadOrdersnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as userState, so completion handlers see UserState as Nothing.
    ''' </summary>
    Public Sub TransOrdersQueryByRoadOrdersnAsync(ByVal csn As Integer, ByVal ordersn As Integer)
        Me.TransOrdersQueryByRoadOrdersnAsync(csn, ordersn, Nothing)
    End Sub
    
End Class

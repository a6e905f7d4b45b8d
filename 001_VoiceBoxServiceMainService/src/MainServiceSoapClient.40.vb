' Client-side WCF proxy members for a SOAP service's yearly and monthly report operations, each
' offered in three calling styles: synchronous, Begin/End asynchronous, and event-based
' asynchronous. The plain-argument methods put their arguments into a request message's Body and
' call the matching MainServiceSoap member on this same object, which forwards to the base class
' Channel. The reply is then unwrapped to the single String in the response Body. The event-based
' methods give ClientBase.InvokeAsync three delegates, each created once and cached in an instance
' field: one unpacks an Object array into a Begin call, one wraps the End result in an array, and
' one raises the matching Completed event. The order of values in each Object array binds the
' Async method that builds it to the OnBegin method that reads it back by index.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Convenience overload that starts the yearly search with no user state. The Completed event
    ''' then reports a null UserState, so callers running several searches at once cannot tell the
    ''' results apart by state.
    ''' </summary>
    Public Sub FiveDataYearReportSearchAsync(ByVal csn As Integer, ByVal projName As String, ByVal bladeModel As String, ByVal yearStr As String)
        Me.FiveDataYearReportSearchAsync(csn, projName, bladeModel, yearStr, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based entry point that returns at once; the result arrives later through the Completed
    ''' event. The four arguments are boxed into an Object array in the order csn, projName,
    ''' bladeModel, yearStr, and the begin handler must read them back by those same indexes.
    ''' </summary>
    Public Sub FiveDataYearReportSearchAsync(ByVal csn As Integer, ByVal projName As String, ByVal bladeModel As String, ByVal yearStr As String, ByVal userState As Object)
        ' Each delegate is created on first use and kept in an instance field, so later calls
        ' reuse the same delegate instead of allocating a new one.
        If (Me.onBeginFiveDataYearReportSearchDelegate Is Nothing) Then
            Me.onBeginFiveDataYearReportSearchDelegate = AddressOf Me.OnBeginFiveDataYearReportSearch
        End If
        If (Me.onEndFiveDataYearReportSearchDelegate Is Nothing) Then
            Me.onEndFiveDataYearReportSearchDelegate = AddressOf Me.OnEndFiveDataYearReportSearch
        End If
        If (Me.onFiveDataYearReportSearchCompletedDelegate Is Nothing) Then
            Me.onFiveDataYearReportSearchCompletedDelegate = AddressOf Me.OnFiveDataYearReportSearchCompleted
        End If
        ' InvokeAsync captures the current synchronization context and calls the begin delegate
        ' with the argument array. When the operation finishes it calls the end delegate and posts
        ' the completed delegate back to the captured context, so in a UI application the
        ' Completed event fires on the thread that started the call. An exception from the end
        ' delegate is caught and delivered in the event's Error rather than thrown.
        MyBase.InvokeAsync(Me.onBeginFiveDataYearReportSearchDelegate, New Object() {csn, projName, bladeModel, yearStr}, Me.onEndFiveDataYearReportSearchDelegate, Me.onFiveDataYearReportSearchCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-contract form of the synchronous yearly delete, which takes and returns the wrapper
    ''' types and forwards them to the channel. Marking it Advanced lets editors hide it, steering
    ''' callers to the plain-argument overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FiveDataYearReportDelete(ByVal request As VoiceBoxService.MainService.FiveDataYearReportDeleteRequest) As VoiceBoxService.MainService.FiveDataYearReportDeleteResponse Implements VoiceBoxService.MainService.MainServiceSoap.FiveDataYearReportDelete
        ' Any communication or fault exception raised by the service call propagates unchanged to
        ' the caller.
        Return MyBase.Channel.FiveDataYearReportDelete(request)
    End Function
    
    ''' <summary>
    ''' Synchronous yearly delete taking plain values. It blocks the calling thread until the
    ''' service replies. For example, FiveDataYearReportDelete(5, s) sends a request whose Body
    ''' carries csn 5 and yearReportStr s, and returns the String from the reply body.
    ''' </summary>
    Public Function FiveDataYearReportDelete(ByVal csn As Integer, ByVal yearReportStr As String) As String
        Dim inValue As VoiceBoxService.MainService.FiveDataYearReportDeleteRequest = New VoiceBoxService.MainService.FiveDataYearReportDeleteRequest()
        ' csn and yearReportStr travel inside Body, so the Body object is assigned before its
        ' fields are written.
        inValue.Body = New VoiceBoxService.MainService.FiveDataYearReportDeleteRequestBody()
        inValue.Body.csn = csn
        inValue.Body.yearReportStr = yearReportStr
        ' Casting Me to the service interface sends the call through the interface implementation
        ' rather than straight to Channel, so both delete overloads reach the service by one path.
        Dim retVal As VoiceBoxService.MainService.FiveDataYearReportDeleteResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).FiveDataYearReportDelete(inValue)
        ' If the call fails, the exception is thrown before this line runs, so a returned value
        ' comes from a reply.
        Return retVal.Body.FiveDataYearReportDeleteResult
    End Function
    
    ''' <summary>
    ''' Begin form over the wrapper type. The returned IAsyncResult must later be passed to the
    ''' matching End member, and callback runs when the reply arrives, with asyncState carried on
    ''' that IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataYearReportDelete(ByVal request As VoiceBoxService.MainService.FiveDataYearReportDeleteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginFiveDataYearReportDelete
        Return MyBase.Channel.BeginFiveDataYearReportDelete(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the same request as the synchronous delete and starts it without waiting. callback
    ''' and asyncState pass through unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataYearReportDelete(ByVal csn As Integer, ByVal yearReportStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.FiveDataYearReportDeleteRequest = New VoiceBoxService.MainService.FiveDataYearReportDeleteRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataYearReportDeleteRequestBody()
        inValue.Body.csn = csn
        inValue.Body.yearReportStr = yearReportStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginFiveDataYearReportDelete(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' This interface implementation has a different name because the public
    ''' EndFiveDataYearReportDelete below takes the same IAsyncResult parameter and differs only in
    ''' return type, which VB overloading does not allow. The Implements clause still maps it to the
    ''' interface member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndFiveDataYearReportDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataYearReportDeleteResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndFiveDataYearReportDelete
        ' Completes the call on the channel. An exception from the remote operation surfaces here
        ' rather than at Begin time.
        Return MyBase.Channel.EndFiveDataYearReportDelete(result)
    End Function
    
    ''' <summary>
    ''' Public End for callers of the plain-argument Begin. It must receive the IAsyncResult that
    ''' the matching Begin returned, and it unwraps the response body to its String.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndFiveDataYearReportDelete(ByVal result As System.IAsyncResult) As String
        ' The interface cast reaches the renamed implementation above, which callers could
        ' otherwise reach only by that name.
        Dim retVal As VoiceBoxService.MainService.FiveDataYearReportDeleteResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndFiveDataYearReportDelete(result)
        Return retVal.Body.FiveDataYearReportDeleteResult
    End Function
    
    ''' <summary>
    ''' Begin delegate that InvokeAsync calls. inValues is the array built in
    ''' FiveDataYearReportDeleteAsync: index 0 holds the boxed csn and index 1 holds yearReportStr.
    ''' </summary>
    Private Function OnBeginFiveDataYearReportDelete(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Option Strict On requires an explicit conversion from Object. CType unboxes the Integer,
        ' and it throws InvalidCastException if the element cannot convert to Integer.
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim yearReportStr As String = CType(inValues(1),String)
        Return Me.BeginFiveDataYearReportDelete(csn, yearReportStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End delegate for InvokeAsync. The base class expects results as an Object array, so the
    ''' single String is wrapped in a one-element array, which reaches the completion handler as
    ''' e.Results.
    ''' </summary>
    Private Function OnEndFiveDataYearReportDelete(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndFiveDataYearReportDelete(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion handler that InvokeAsync posts back, with an InvokeAsyncCompletedEventArgs as its
    ''' state.
    ''' </summary>
    Private Sub OnFiveDataYearReportDeleteCompleted(ByVal state As Object)
        ' FiveDataYearReportDeleteCompletedEvent is the backing field VB creates for the
        ' FiveDataYearReportDeleteCompleted event. It is Nothing while no handler is subscribed,
        ' and then the cast and the event-args allocation are skipped.
        If (Not (Me.FiveDataYearReportDeleteCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Copies results, error, cancel flag and user state into the operation-specific event
            ' args. When the call failed, Error holds the exception and Results holds no value.
            RaiseEvent FiveDataYearReportDeleteCompleted(Me, New VoiceBoxService.MainService.FiveDataYearReportDeleteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without user state. It passes a null state, typed as Object, to the three-argument
    ''' overload.
    ''' </summary>
    Public Sub FiveDataYearReportDeleteAsync(ByVal csn As Integer, ByVal yearReportStr As String)
        Me.FiveDataYearReportDeleteAsync(csn, yearReportStr, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Starts the yearly delete without blocking. The array {csn, yearReportStr} is read back by
    ''' index in OnBeginFiveDataYearReportDelete, so both places must keep the same order.
    ''' </summary>
    Public Sub FiveDataYearReportDeleteAsync(ByVal csn As Integer, ByVal yearReportStr As String, ByVal userState As Object)
        If (Me.onBeginFiveDataYearReportDeleteDelegate Is Nothing) Then
            Me.onBeginFiveDataYearReportDeleteDelegate = AddressOf Me.OnBeginFiveDataYearReportDelete
        End If
        If (Me.onEndFiveDataYearReportDeleteDelegate Is Nothing) Then
            Me.onEndFiveDataYearReportDeleteDelegate = AddressOf Me.OnEndFiveDataYearReportDelete
        End If
        If (Me.onFiveDataYearReportDeleteCompletedDelegate Is Nothing) Then
            Me.onFiveDataYearReportDeleteCompletedDelegate = AddressOf Me.OnFiveDataYearReportDeleteCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginFiveDataYearReportDeleteDelegate, New Object() {csn, yearReportStr}, Me.onEndFiveDataYearReportDeleteDelegate, Me.onFiveDataYearReportDeleteCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-contract form of the yearly modify. It has the same shape as the delete and forwards
    ''' straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FiveDataYearReportModify(ByVal request As VoiceBoxService.MainService.FiveDataYearReportModifyRequest) As VoiceBoxService.MainService.FiveDataYearReportModifyResponse Implements VoiceBoxService.MainService.MainServiceSoap.FiveDataYearReportModify
        Return MyBase.Channel.FiveDataYearReportModify(request)
    End Function
    
    ''' <summary>
    ''' Synchronous yearly modify. It sends the same two fields as the delete, csn and
    ''' yearReportStr, and differs only in the operation called and in the result field read.
    ''' </summary>
    Public Function FiveDataYearReportModify(ByVal csn As Integer, ByVal yearReportStr As String) As String
        Dim inValue As VoiceBoxService.MainService.FiveDataYearReportModifyRequest = New VoiceBoxService.MainService.FiveDataYearReportModifyRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataYearReportModifyRequestBody()
        inValue.Body.csn = csn
        inValue.Body.yearReportStr = yearReportStr
        ' Goes through the interface member so that this overload and the wrapper overload share
        ' one route to Channel.
        Dim retVal As VoiceBoxService.MainService.FiveDataYearReportModifyResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).FiveDataYearReportModify(inValue)
        Return retVal.Body.FiveDataYearReportModifyResult
    End Function
    
    ''' <summary>
    ''' Begin form of the yearly modify over the wrapper type; its IAsyncResult must be ended by
    ''' EndFiveDataYearReportModify.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataYearReportModify(ByVal request As VoiceBoxService.MainService.FiveDataYearReportModifyRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginFiveDataYearReportModify
        Return MyBase.Channel.BeginFiveDataYearReportModify(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the modify request from plain values and starts it. callback and asyncState are
    ''' passed through as given.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataYearReportModify(ByVal csn As Integer, ByVal yearReportStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.FiveDataYearReportModifyRequest = New VoiceBoxService.MainService.FiveDataYearReportModifyRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataYearReportModifyRequestBody()
        inValue.Body.csn = csn
        inValue.Body.yearReportStr = yearReportStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginFiveDataYearReportModify(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed interface implementation of End, needed because the public String-returning End
    ''' below has the same parameter list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndFiveDataYearReportModify(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataYearReportModifyResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndFiveDataYearReportModify
        Return MyBase.Channel.EndFiveDataYearReportModify(result)
    End Function
    
    ''' <summary>
    ''' Unwraps the modify reply to its String result. The IAsyncResult must come from a
    ''' BeginFiveDataYearReportModify call on this client.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndFiveDataYearReportModify(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.FiveDataYearReportModifyResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndFiveDataYearReportModify(result)
        Return retVal.Body.FiveDataYearReportModifyResult
    End Function
    
    ''' <summary>
    ''' Reads back the array built in FiveDataYearReportModifyAsync: csn at index 0 and
    ''' yearReportStr at index 1.
    ''' </summary>
    Private Function OnBeginFiveDataYearReportModify(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim yearReportStr As String = CType(inValues(1),String)
        Return Me.BeginFiveDataYearReportModify(csn, yearReportStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the modify result as the one-element Object array that InvokeAsync passes on as
    ''' e.Results.
    ''' </summary>
    Private Function OnEndFiveDataYearReportModify(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndFiveDataYearReportModify(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises FiveDataYearReportModifyCompleted only when a handler is attached, converting the
    ''' posted state into the operation-specific event args.
    ''' </summary>
    Private Sub OnFiveDataYearReportModifyCompleted(ByVal state As Object)
        If (Not (Me.FiveDataYearReportModifyCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent FiveDataYearReportModifyCompleted(Me, New VoiceBoxService.MainService.FiveDataYearReportModifyCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the modify with a null user state.
    ''' </summary>
    Public Sub FiveDataYearReportModifyAsync(ByVal csn As Integer, ByVal yearReportStr As String)
        Me.FiveDataYearReportModifyAsync(csn, yearReportStr, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based yearly modify. The delegates are cached on first use, and the argument array
    ''' order must match OnBeginFiveDataYearReportModify.
    ''' </summary>
    Public Sub FiveDataYearReportModifyAsync(ByVal csn As Integer, ByVal yearReportStr As String, ByVal userState As Object)
        If (Me.onBeginFiveDataYearReportModifyDelegate Is Nothing) Then
            Me.onBeginFiveDataYearReportModifyDelegate = AddressOf Me.OnBeginFiveDataYearReportModify
        End If
        If (Me.onEndFiveDataYearReportModifyDelegate Is Nothing) Then
            Me.onEndFiveDataYearReportModifyDelegate = AddressOf Me.OnEndFiveDataYearReportModify
        End If
        If (Me.onFiveDataYearReportModifyCompletedDelegate Is Nothing) Then
            Me.onFiveDataYearReportModifyCompletedDelegate = AddressOf Me.OnFiveDataYearReportModifyCompleted
        End If
        ' The Completed event, not a return value, delivers the result or the error of this call.
        MyBase.InvokeAsync(Me.onBeginFiveDataYearReportModifyDelegate, New Object() {csn, yearReportStr}, Me.onEndFiveDataYearReportModifyDelegate, Me.onFiveDataYearReportModifyCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-contract form of the yearly add, forwarded directly to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FiveDataYearReportAdd(ByVal request As VoiceBoxService.MainService.FiveDataYearReportAddRequest) As VoiceBoxService.MainService.FiveDataYearReportAddResponse Implements VoiceBoxService.MainService.MainServiceSoap.FiveDataYearReportAdd
        Return MyBase.Channel.FiveDataYearReportAdd(request)
    End Function
    
    ''' <summary>
    ''' Synchronous yearly add. Like modify and delete, it sends csn and yearReportStr and returns
    ''' the String from FiveDataYearReportAddResult.
    ''' </summary>
    Public Function FiveDataYearReportAdd(ByVal csn As Integer, ByVal yearReportStr As String) As String
        Dim inValue As VoiceBoxService.MainService.FiveDataYearReportAddRequest = New VoiceBoxService.MainService.FiveDataYearReportAddRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataYearReportAddRequestBody()
        inValue.Body.csn = csn
        inValue.Body.yearReportStr = yearReportStr
        ' The interface cast keeps this overload on the same path as the wrapper overload.
        Dim retVal As VoiceBoxService.MainService.FiveDataYearReportAddResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).FiveDataYearReportAdd(inValue)
        Return retVal.Body.FiveDataYearReportAddResult
    End Function
    
    ''' <summary>
    ''' Begin form of the yearly add over the wrapper type, ended by EndFiveDataYearReportAdd.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataYearReportAdd(ByVal request As VoiceBoxService.MainService.FiveDataYearReportAddRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginFiveDataYearReportAdd
        Return MyBase.Channel.BeginFiveDataYearReportAdd(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the add request from plain values and starts it without blocking.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataYearReportAdd(ByVal csn As Integer, ByVal yearReportStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.FiveDataYearReportAddRequest = New VoiceBoxService.MainService.FiveDataYearReportAddRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataYearReportAddRequestBody()
        inValue.Body.csn = csn
        inValue.Body.yearReportStr = yearReportStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginFiveDataYearReportAdd(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Named differently from the public EndFiveDataYearReportAdd because the two differ only in
    ''' return type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndFiveDataYearReportAdd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataYearReportAddResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndFiveDataYearReportAdd
        Return MyBase.Channel.EndFiveDataYearReportAdd(result)
    End Function
    
    ''' <summary>
    ''' Finishes an add started with either Begin overload and returns the String result. Exceptions
    ''' from the remote call are raised here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndFiveDataYearReportAdd(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.FiveDataYearReportAddResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndFiveDataYearReportAdd(result)
        Return retVal.Body.FiveDataYearReportAddResult
    End Function
    
    ''' <summary>
    ''' Index 0 must hold the boxed csn and index 1 yearReportStr, matching the array built in
    ''' FiveDataYearReportAddAsync.
    ''' </summary>
    Private Function OnBeginFiveDataYearReportAdd(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim yearReportStr As String = CType(inValues(1),String)
        Return Me.BeginFiveDataYearReportAdd(csn, yearReportStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Adapts the String result to the Object array form that InvokeAsync requires.
    ''' </summary>
    Private Function OnEndFiveDataYearReportAdd(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndFiveDataYearReportAdd(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Posted completion for the add. It skips all work when no handler is subscribed to
    ''' FiveDataYearReportAddCompleted.
    ''' </summary>
    Private Sub OnFiveDataYearReportAddCompleted(ByVal state As Object)
        If (Not (Me.FiveDataYearReportAddCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent FiveDataYearReportAddCompleted(Me, New VoiceBoxService.MainService.FiveDataYearReportAddCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Add overload that sends a null user state.
    ''' </summary>
    Public Sub FiveDataYearReportAddAsync(ByVal csn As Integer, ByVal yearReportStr As String)
        Me.FiveDataYearReportAddAsync(csn, yearReportStr, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based yearly add. It returns at once, and failures arrive in the Completed event's
    ''' Error rather than as thrown exceptions.
    ''' </summary>
    Public Sub FiveDataYearReportAddAsync(ByVal csn As Integer, ByVal yearReportStr As String, ByVal userState As Object)
        If (Me.onBeginFiveDataYearReportAddDelegate Is Nothing) Then
            Me.onBeginFiveDataYearReportAddDelegate = AddressOf Me.OnBeginFiveDataYearReportAdd
        End If
        If (Me.onEndFiveDataYearReportAddDelegate Is Nothing) Then
            Me.onEndFiveDataYearReportAddDelegate = AddressOf Me.OnEndFiveDataYearReportAdd
        End If
        If (Me.onFiveDataYearReportAddCompletedDelegate Is Nothing) Then
            Me.onFiveDataYearReportAddCompletedDelegate = AddressOf Me.OnFiveDataYearReportAddCompleted
        End If
        ' The two-element array order here is the contract with OnBeginFiveDataYearReportAdd.
        MyBase.InvokeAsync(Me.onBeginFiveDataYearReportAddDelegate, New Object() {csn, yearReportStr}, Me.onEndFiveDataYearReportAddDelegate, Me.onFiveDataYearReportAddCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-contract form of the monthly search, forwarded unchanged to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FiveDataMonthReportSearch(ByVal request As VoiceBoxService.MainService.FiveDataMonthReportSearchRequest) As VoiceBoxService.MainService.FiveDataMonthReportSearchResponse Implements VoiceBoxService.MainService.MainServiceSoap.FiveDataMonthReportSearch
        Return MyBase.Channel.FiveDataMonthReportSearch(request)
    End Function
    
    ''' <summary>
    ''' Synchronous monthly search. The four values fill the request Body and the String result is
    ''' read from FiveDataMonthReportSearchResult.
    ''' </summary>
    Public Function FiveDataMonthReportSearch(ByVal csn As Integer, ByVal projName As String, ByVal bladeModel As String, ByVal monthStr As String) As String
        Dim inValue As VoiceBoxService.MainService.FiveDataMonthReportSearchRequest = New VoiceBoxService.MainService.FiveDataMonthReportSearchRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataMonthReportSearchRequestBody()
        inValue.Body.csn = csn
        inValue.Body.projName = projName
        inValue.Body.bladeModel = bladeModel
        inValue.Body.monthStr = monthStr
        ' Routed through the interface member, like the other plain-argument overloads.
        Dim retVal As VoiceBoxService.MainService.FiveDataMonthReportSearchResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).FiveDataMonthReportSearch(inValue)
        Return retVal.Body.FiveDataMonthReportSearchResult
    End Function
    
    ''' <summary>
    ''' Begin form of the monthly search over the wrapper type; its IAsyncResult goes to
    ''' EndFiveDataMonthReportSearch.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataMonthReportSearch(ByVal request As VoiceBoxService.MainService.FiveDataMonthReportSearchRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginFiveDataMonthReportSearch
        Return MyBase.Channel.BeginFiveDataMonthReportSearch(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the four-field monthly search request and starts it. callback and asyncState are
    ''' passed through unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataMonthReportSearch(ByVal csn As Integer, ByVal projName As String, ByVal bladeModel As String, ByVal monthStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.FiveDataMonthReportSearchRequest = New VoiceBoxService.MainService.FiveDataMonthReportSearchRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataMonthReportSearchRequestBody()
        inValue.Body.csn = csn
        inValue.Body.projName = projName
        inValue.Body.bladeModel = bladeModel
        inValue.Body.monthStr = monthStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginFiveDataMonthReportSearch(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed interface implementation so the public EndFiveDataMonthReportSearch can return
    ''' String with the same parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndFiveDataMonthReportSearch(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataMonthReportSearchResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndFiveDataMonthReportSearch
        Return MyBase.Channel.EndFiveDataMonthReportSearch(result)
    End Function
    
    ''' <summary>
    ''' Unwraps the monthly search reply to its String. It rethrows any failure of the remote call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndFiveDataMonthReportSearch(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.FiveDataMonthReportSearchResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndFiveDataMonthReportSearch(result)
        Return retVal.Body.FiveDataMonthReportSearchResult
    End Function
    
    ''' <summary>
    ''' Unpacks the four-element array from FiveDataMonthReportSearchAsync. For example,
    ''' FiveDataMonthReportSearchAsync(7, "A", "B", "C") yields {7, "A", "B", "C"}, so csn is 7,
    ''' projName "A", bladeModel "B" and monthStr "C". Swapping two string entries in either place
    ''' would silently send the wrong fields.
    ''' </summary>
    Private Function OnBeginFiveDataMonthReportSearch(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Explicit conversion required by Option Strict On. The element at index 0 is the boxed
        ' Integer csn.
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim projName As String = CType(inValues(1),String)
        Dim bladeModel As String = CType(inValues(2),String)
        Dim monthStr As String = CType(inValues(3),String)
        Return Me.BeginFiveDataMonthReportSearch(csn, projName, bladeModel, monthStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packs the monthly search String into the single-element result array for InvokeAsync.
    ''' </summary>
    Private Function OnEndFiveDataMonthReportSearch(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndFiveDataMonthReportSearch(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises FiveDataMonthReportSearchCompleted with the posted results, error, cancel flag and
    ''' user state, but only when a handler exists.
    ''' </summary>
    Private Sub OnFiveDataMonthReportSearchCompleted(ByVal state As Object)
        If (Not (Me.FiveDataMonthReportSearchCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent FiveDataMonthReportSearchCompleted(Me, New VoiceBoxService.MainService.FiveDataMonthReportSearchCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Monthly search with a null user state.
    ''' </summary>
    Public Sub FiveDataMonthReportSearchAsync(ByVal csn As Integer, ByVal projName As String, ByVal bladeModel As String, ByVal monthStr As String)
        Me.FiveDataMonthReportSearchAsync(csn, projName, bladeModel, monthStr, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based monthly search. Each of the three delegates is created once and reused by later
    ''' calls.
    ''' </summary>
    Public Sub FiveDataMonthReportSearchAsync(ByVal csn As Integer, ByVal projName As String, ByVal bladeModel As String, ByVal monthStr As String, ByVal userState As Object)
        If (Me.onBeginFiveDataMonthReportSearchDelegate Is Nothing) Then
            Me.onBeginFiveDataMonthReportSearchDelegate = AddressOf Me.OnBeginFiveDataMonthReportSearch
        End If
        If (Me.onEndFiveDataMonthReportSearchDelegate Is Nothing) Then
            Me.onEndFiveDataMonthReportSearchDelegate = AddressOf Me.OnEndFiveDataMonthReportSearch
        End If
        If (Me.onFiveDataMonthReportSearchCompletedDelegate Is Nothing) Then
            Me.onFiveDataMonthReportSearchCompletedDelegate = AddressOf Me.OnFiveDataMonthReportSearchCompleted
        End If
        ' Array order csn, projName, bladeModel, monthStr must stay in step with the index reads
        ' in OnBeginFiveDataMonthReportSearch.
        MyBase.InvokeAsync(Me.onBeginFiveDataMonthReportSearchDelegate, New Object() {csn, projName, bladeModel, monthStr}, Me.onEndFiveDataMonthReportSearchDelegate, Me.onFiveDataMonthReportSearchCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-contract form of the monthly delete, forwarded directly to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FiveDataMonthReportDelete(ByVal request As VoiceBoxService.MainService.FiveDataMonthReportDeleteRequest) As VoiceBoxService.MainService.FiveDataMonthReportDeleteResponse Implements VoiceBoxService.MainService.MainServiceSoap.FiveDataMonthReportDelete
        Return MyBase.Channel.FiveDataMonthReportDelete(request)
    End Function
    
    ''' <summary>
    ''' Synchronous monthly delete. It sends csn and monthReportStr and returns the String from
    ''' FiveDataMonthReportDeleteResult.
    ''' </summary>
    Public Function FiveDataMonthReportDelete(ByVal csn As Integer, ByVal monthReportStr As String) As String
        Dim inValue As VoiceBoxService.MainService.FiveDataMonthReportDeleteRequest = New VoiceBoxService.MainService.FiveDataMonthReportDeleteRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataMonthReportDeleteRequestBody()
        inValue.Body.csn = csn
        inValue.Body.monthReportStr = monthReportStr
        ' Goes through the interface member, as the other plain-argument overloads do.
        Dim retVal As VoiceBoxService.MainService.FiveDataMonthReportDeleteResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).FiveDataMonthReportDelete(inValue)
        Return retVal.Body.FiveDataMonthReportDeleteResult
    End Function
    
    ''' <summary>
    ''' Begin form of the monthly delete over the wrapper type; it must be ended by
    ''' EndFiveDataMonthReportDelete.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataMonthReportDelete(ByVal request As VoiceBoxService.MainService.FiveDataMonthReportDeleteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginFiveDataMonthReportDelete
        Return MyBase.Channel.BeginFiveDataMonthReportDelete(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the monthly delete request from plain values and starts it without waiting.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataMonthReportDelete(ByVal csn As Integer, ByVal monthReportStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.FiveDataMonthReportDeleteRequest = New VoiceBoxService.MainService.FiveDataMonthReportDeleteRequest()
        inValue.Body = New VoiceBoxService.MainService.FiveDataMonthReportDeleteRequestBody()
        inValue.Body.csn = csn
        inValue.Body.monthReportStr = monthReportStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginFiveDataMonthReportDelete(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Distinct name needed because the public End below shares the IAsyncResult parameter and
    ''' differs only in return type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndFiveDataMonthReportDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataMonthReportDeleteResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndFiveDataMonthReportDelete
        Return MyBase.Channel.EndFiveDataMonthReportDelete(result)
    End Function
    
    ''' <summary>
    ''' Returns the monthly delete's String result and rethrows any exception raised by the remote
    ''' operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndFiveDataMonthReportDelete(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.FiveDataMonthReportDeleteResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndFiveDataMonthReportDelete(result)
        Return retVal.Body.FiveDataMonthReportDeleteResult
    End Function
    
    ''' <summary>
    ''' Reads csn from index 0 and monthReportStr from index 1 of the array built in
    ''' FiveDataMonthReportDeleteAsync.
    ''' </summary>
    Private Function OnBeginFiveDataMonthReportDelete(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim monthReportStr As String = CType(inValues(1),String)
        Return Me.BeginFiveDataMonthReportDelete(csn, monthReportStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the String result for InvokeAsync, which passes it on as e.Results.
    ''' </summary>
    Private Function OnEndFiveDataMonthReportDelete(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndFiveDataMonthReportDelete(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion for the monthly delete. It does nothing when FiveDataMonthReportDeleteCompleted
    ''' has no subscriber.
    ''' </summary>
    Private Sub OnFiveDataMonthReportDeleteCompleted(ByVal state As Object)
        If (Not (Me.FiveDataMonthReportDeleteCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent FiveDataMonthReportDeleteCompleted(Me, New VoiceBoxService.MainService.FiveDataMonthReportDeleteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Monthly delete with a null user state.
    ''' </summary>
    Public Sub FiveDataMonthReportDeleteAsync(ByVal csn As Integer, ByVal monthReportStr As String)
        Me.FiveDataMonthReportDeleteAsync(csn, monthReportStr, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based monthly delete. The result or error reaches callers only through
    ''' FiveDataMonthReportDeleteCompleted.
    ''' </summary>
    Public Sub FiveDataMonthReportDeleteAsync(ByVal csn As Integer, ByVal monthReportStr As String, ByVal userState As Object)
        If (Me.onBeginFiveDataMonthReportDeleteDelegate Is Nothing) Then
            Me.onBeginFiveDataMonthReportDeleteDelegate = AddressOf Me.OnBeginFiveDataMonthReportDelete
        End If
        If (Me.onEndFiveDataMonthReportDeleteDelegate Is Nothing) Then
            Me.onEndFiveDataMonthReportDeleteDelegate = AddressOf Me.OnEndFiveDataMonthReportDelete
        End If
        If (Me.onFiveDataMonthReportDeleteCompletedDelegate Is Nothing) Then
            Me.onFiveDataMonthReportDeleteCompletedDelegate = AddressOf Me.OnFiveDataMonthReportDeleteCompleted
        End If
        ' The two-element array order must match the index reads in
        ' OnBeginFiveDataMonthReportDelete.
        MyBase.InvokeAsync(Me.onBeginFiveDataMonthReportDeleteDelegate, New Object() {csn, monthReportStr}, Me.onEndFiveDataMonthReportDeleteDelegate, Me.onFiveDataMonthReportDeleteCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-contract form of the monthly update. It takes and returns the wrapper types and
    ''' hands the request straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FiveDataMonthReportUpdate(ByVal request As VoiceBoxService.MainService.FiveDataMonthReportUpdateRequest) As VoiceBoxService.MainService.FiveDataMonthReportUpdateResponse Implements VoiceBoxService.MainService.MainServiceSoap.FiveDataMonthReportUpdate
        ' Any exception from the service call propagates to the caller unchanged.
        Return MyBase.Channel.FiveDataMonthReportUpdate(request)
    End Function
    
End Class

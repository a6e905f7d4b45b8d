' Provides a SOAP client for the MainServiceSoap contract by extending the WCF ClientBase, and
' offers each remote operation in three call styles: blocking, Begin/End pairs, and event-based
' Async methods. Friendly overloads take plain arguments (a csn integer and, for all but the
' query, a tangCiListStr string) and wrap them in a request message with a fresh Body. They then
' call through the contract interface cast on Me, which lands on the member that forwards the
' message to MyBase.Channel, and unwrap the single result string from the response Body.
' Event-based calls go through ClientBase.InvokeAsync using begin, end and completed delegates
' cached in per-operation fields, and report back by raising a per-operation Completed event.
Option Strict On
Option Explicit On

Imports System


Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Implements the contract's TangCiInfoQuery under a different member name, which leaves the
    ''' public name free for the simpler csn overload below; the whole request message goes to the
    ''' channel, which serializes it and blocks until the reply message arrives.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_TangCiInfoQuery(ByVal request As VoiceBoxService.MainService.TangCiInfoQueryRequest) As VoiceBoxService.MainService.TangCiInfoQueryResponse Implements VoiceBoxService.MainService.MainServiceSoap.TangCiInfoQuery
        Return MyBase.Channel.TangCiInfoQuery(request)
    End Function
    
    ''' <summary>
    ''' Blocking convenience form that builds the request around csn, sends it through the contract
    ''' and returns only the result string. Nothing here catches exceptions, so faults,
    ''' communication errors and timeouts raised by the channel reach the caller unchanged.
    ''' </summary>
    Public Function TangCiInfoQuery(ByVal csn As Integer) As String
        Dim inValue As VoiceBoxService.MainService.TangCiInfoQueryRequest = New VoiceBoxService.MainService.TangCiInfoQueryRequest()
        ' Every call builds its own request and Body, so no message state is shared between calls
        ' made on the same client.
        inValue.Body = New VoiceBoxService.MainService.TangCiInfoQueryRequestBody()
        inValue.Body.csn = csn
        ' Casting Me to the contract interface dispatches to the member that implements
        ' TangCiInfoQuery, the request-level method above, rather than back into this Integer
        ' overload.
        Dim retVal As VoiceBoxService.MainService.TangCiInfoQueryResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TangCiInfoQuery(inValue)
        ' A response whose Body is Nothing makes this dereference throw NullReferenceException; a
        ' result string that is empty or Nothing is returned as it is.
        Return retVal.Body.TangCiInfoQueryResult
    End Function
    
    ''' <summary>
    ''' Asynchronous-pattern start for the contract: the request, callback and state go to the
    ''' channel, and the returned IAsyncResult is what the matching End member later needs to finish
    ''' the call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_BeginTangCiInfoQuery(ByVal request As VoiceBoxService.MainService.TangCiInfoQueryRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTangCiInfoQuery
        Return MyBase.Channel.BeginTangCiInfoQuery(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps csn exactly as the blocking form does but only starts the call; callback runs when the
    ''' reply arrives, and asyncState can be read back from the returned IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTangCiInfoQuery(ByVal csn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TangCiInfoQueryRequest = New VoiceBoxService.MainService.TangCiInfoQueryRequest()
        inValue.Body = New VoiceBoxService.MainService.TangCiInfoQueryRequestBody()
        inValue.Body.csn = csn
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTangCiInfoQuery(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Finishes a call started by either Begin form and returns the raw response message; a failure
    ''' of the remote call surfaces as an exception here rather than at Begin.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndTangCiInfoQuery(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TangCiInfoQueryResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTangCiInfoQuery
        Return MyBase.Channel.EndTangCiInfoQuery(result)
    End Function
    
    ''' <summary>
    ''' Takes the IAsyncResult returned by BeginTangCiInfoQuery, completes the call through the
    ''' contract End member and unwraps TangCiInfoQueryResult, so the caller of the Begin/End pair
    ''' also deals only with strings.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTangCiInfoQuery(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TangCiInfoQueryResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTangCiInfoQuery(result)
        Return retVal.Body.TangCiInfoQueryResult
    End Function
    
    ''' <summary>
    ''' Begin adapter handed to InvokeAsync, which passes back the argument array built in
    ''' TangCiInfoQueryAsync; element 0 must hold csn, and CType unboxes it to Integer, throwing
    ''' InvalidCastException if anything else was stored there.
    ''' </summary>
    Private Function OnBeginTangCiInfoQuery(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Return Me.BeginTangCiInfoQuery(csn, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End adapter for InvokeAsync: the single result string is wrapped in a one-element array,
    ''' which ClientBase exposes as the Results of the completion args, so index 0 is the reply
    ''' string.
    ''' </summary>
    Private Function OnEndTangCiInfoQuery(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTangCiInfoQuery(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback given to InvokeAsync; state is the InvokeAsyncCompletedEventArgs that
    ''' ClientBase fills from the end adapter's array or from the exception it caught while
    ''' finishing the call.
    ''' </summary>
    Private Sub OnTangCiInfoQueryCompleted(ByVal state As Object)
        ' TangCiInfoQueryCompletedEvent is the hidden backing field Visual Basic creates for the
        ' TangCiInfoQueryCompleted event; it is Nothing while no handler is attached, so the typed
        ' event args are built only when someone listens.
        If (Not (Me.TangCiInfoQueryCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied unchanged into the
            ' operation-specific args; when the call failed, Error carries the exception instead
            ' of a reply.
            RaiseEvent TangCiInfoQueryCompleted(Me, New VoiceBoxService.MainService.TangCiInfoQueryCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards Nothing as the user state, so handlers see UserState as Nothing and cannot use it
    ''' to tell overlapping calls apart.
    ''' </summary>
    Public Overloads Sub TangCiInfoQueryAsync(ByVal csn As Integer)
        Me.TangCiInfoQueryAsync(csn, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Returns at once; the outcome arrives only through the TangCiInfoQueryCompleted event.
    ''' userState travels untouched to that event, so passing 42 here yields UserState 42 in the
    ''' handler, which lets it match a completion to the call that started it.
    ''' </summary>
    Public Overloads Sub TangCiInfoQueryAsync(ByVal csn As Integer, ByVal userState As Object)
        ' The three delegates are created on the first call and kept in fields, so later calls on
        ' this client reuse the same instances instead of allocating new ones.
        If (Me.onBeginTangCiInfoQueryDelegate Is Nothing) Then
            Me.onBeginTangCiInfoQueryDelegate = AddressOf Me.OnBeginTangCiInfoQuery
        End If
        If (Me.onEndTangCiInfoQueryDelegate Is Nothing) Then
            Me.onEndTangCiInfoQueryDelegate = AddressOf Me.OnEndTangCiInfoQuery
        End If
        If (Me.onTangCiInfoQueryCompletedDelegate Is Nothing) Then
            Me.onTangCiInfoQueryCompletedDelegate = AddressOf Me.OnTangCiInfoQueryCompleted
        End If
        ' The argument array's order is the contract with OnBeginTangCiInfoQuery: csn is boxed at
        ' index 0 here and unboxed from index 0 there. InvokeAsync calls the begin delegate, feeds
        ' its IAsyncResult to the end delegate once the reply arrives, then passes the outcome to
        ' the completed delegate through the synchronization context captured for this call.
        MyBase.InvokeAsync(Me.onBeginTangCiInfoQueryDelegate, New Object() {csn}, Me.onEndTangCiInfoQueryDelegate, Me.onTangCiInfoQueryCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Here the contract member keeps the operation's own name and sits beside the friendly
    ''' overload below; Visual Basic chooses between them by argument types, a request object versus
    ''' an Integer and String pair.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TransOrdersEnd(ByVal request As VoiceBoxService.MainService.TransOrdersEndRequest) As VoiceBoxService.MainService.TransOrdersEndResponse Implements VoiceBoxService.MainService.MainServiceSoap.TransOrdersEnd
        Return MyBase.Channel.TransOrdersEnd(request)
    End Function
    
    ''' <summary>
    ''' Blocking form for TransOrdersEnd: csn and tangCiListStr are copied into a fresh request
    ''' Body, sent through the contract, and TransOrdersEndResult is returned. tangCiListStr is not
    ''' checked or altered, so Nothing or an empty string is sent as given.
    ''' </summary>
    Public Function TransOrdersEnd(ByVal csn As Integer, ByVal tangCiListStr As String) As String
        Dim inValue As VoiceBoxService.MainService.TransOrdersEndRequest = New VoiceBoxService.MainService.TransOrdersEndRequest()
        inValue.Body = New VoiceBoxService.MainService.TransOrdersEndRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tangCiListStr = tangCiListStr
        ' Through the interface cast this reaches the request-level TransOrdersEnd above, which
        ' hands the message to the channel and blocks for the reply.
        Dim retVal As VoiceBoxService.MainService.TransOrdersEndResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TransOrdersEnd(inValue)
        Return retVal.Body.TransOrdersEndResult
    End Function
    
    ''' <summary>
    ''' Request-level Begin for TransOrdersEnd; it shares its name with the friendly Begin below and
    ''' is told apart only by its parameter list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTransOrdersEnd(ByVal request As VoiceBoxService.MainService.TransOrdersEndRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTransOrdersEnd
        Return MyBase.Channel.BeginTransOrdersEnd(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the same two-field request as the blocking form and starts the call; the IAsyncResult
    ''' must go to EndTransOrdersEnd to get the result string or the exception.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTransOrdersEnd(ByVal csn As Integer, ByVal tangCiListStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TransOrdersEndRequest = New VoiceBoxService.MainService.TransOrdersEndRequest()
        inValue.Body = New VoiceBoxService.MainService.TransOrdersEndRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tangCiListStr = tangCiListStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTransOrdersEnd(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Raw End for TransOrdersEnd, returning the whole response message; the friendly
    ''' EndTransOrdersEnd below is built on it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndTransOrdersEnd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TransOrdersEndResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTransOrdersEnd
        Return MyBase.Channel.EndTransOrdersEnd(result)
    End Function
    
    ''' <summary>
    ''' Unwraps TransOrdersEndResult from the finished call; an IAsyncResult from any other
    ''' operation's Begin does not belong here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTransOrdersEnd(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TransOrdersEndResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTransOrdersEnd(result)
        Return retVal.Body.TransOrdersEndResult
    End Function
    
    ''' <summary>
    ''' Reads index 0 as csn and index 1 as tangCiListStr, mirroring the array built in
    ''' TransOrdersEndAsync. For TransOrdersEndAsync(7, "x") the array is {7, "x"} and this starts
    ''' BeginTransOrdersEnd(7, "x", ...); swapping the order in either place would break the Integer
    ''' cast.
    ''' </summary>
    Private Function OnBeginTransOrdersEnd(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tangCiListStr As String = CType(inValues(1),String)
        Return Me.BeginTransOrdersEnd(csn, tangCiListStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packs the TransOrdersEnd result string as element 0 of the array that becomes the completion
    ''' Results.
    ''' </summary>
    Private Function OnEndTransOrdersEnd(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTransOrdersEnd(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnTransOrdersEndCompleted(ByVal state As Object)
        ' Skips all work when TransOrdersEndCompleted has no handler; otherwise the generic
        ' completion args are rewrapped in the TransOrdersEnd-specific type before the event is
        ' raised.
        If (Not (Me.TransOrdersEndCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TransOrdersEndCompleted(Me, New VoiceBoxService.MainService.TransOrdersEndCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts TransOrdersEnd without user state; the completion event then carries Nothing as
    ''' UserState.
    ''' </summary>
    Public Overloads Sub TransOrdersEndAsync(ByVal csn As Integer, ByVal tangCiListStr As String)
        Me.TransOrdersEndAsync(csn, tangCiListStr, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based TransOrdersEnd: the delegates are cached on first use, and the result or error
    ''' reaches the caller only through TransOrdersEndCompleted.
    ''' </summary>
    Public Overloads Sub TransOrdersEndAsync(ByVal csn As Integer, ByVal tangCiListStr As String, ByVal userState As Object)
        If (Me.onBeginTransOrdersEndDelegate Is Nothing) Then
            Me.onBeginTransOrdersEndDelegate = AddressOf Me.OnBeginTransOrdersEnd
        End If
        If (Me.onEndTransOrdersEndDelegate Is Nothing) Then
            Me.onEndTransOrdersEndDelegate = AddressOf Me.OnEndTransOrdersEnd
        End If
        If (Me.onTransOrdersEndCompletedDelegate Is Nothing) Then
            Me.onTransOrdersEndCompletedDelegate = AddressOf Me.OnTransOrdersEndCompleted
        End If
        ' Boxes csn and tangCiListStr in the order that OnBeginTransOrdersEnd reads them back.
        MyBase.InvokeAsync(Me.onBeginTransOrdersEndDelegate, New Object() {csn, tangCiListStr}, Me.onEndTransOrdersEndDelegate, Me.onTransOrdersEndCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Request-level contract member for TransOrdersCancel, forwarding the message to the channel
    ''' and blocking for the reply; its name is shared with the two-argument overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TransOrdersCancel(ByVal request As VoiceBoxService.MainService.TransOrdersCancelRequest) As VoiceBoxService.MainService.TransOrdersCancelResponse Implements VoiceBoxService.MainService.MainServiceSoap.TransOrdersCancel
        Return MyBase.Channel.TransOrdersCancel(request)
    End Function
    
    ''' <summary>
    ''' Blocking form for TransOrdersCancel that sends csn and tangCiListStr in a fresh request Body
    ''' and returns TransOrdersCancelResult; channel exceptions pass through uncaught.
    ''' </summary>
    Public Function TransOrdersCancel(ByVal csn As Integer, ByVal tangCiListStr As String) As String
        Dim inValue As VoiceBoxService.MainService.TransOrdersCancelRequest = New VoiceBoxService.MainService.TransOrdersCancelRequest()
        inValue.Body = New VoiceBoxService.MainService.TransOrdersCancelRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tangCiListStr = tangCiListStr
        Dim retVal As VoiceBoxService.MainService.TransOrdersCancelResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TransOrdersCancel(inValue)
        Return retVal.Body.TransOrdersCancelResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTransOrdersCancel(ByVal request As VoiceBoxService.MainService.TransOrdersCancelRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTransOrdersCancel
        Return MyBase.Channel.BeginTransOrdersCancel(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts TransOrdersCancel with the same two-field request; callback and asyncState are handed
    ''' on to the channel untouched.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTransOrdersCancel(ByVal csn As Integer, ByVal tangCiListStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TransOrdersCancelRequest = New VoiceBoxService.MainService.TransOrdersCancelRequest()
        inValue.Body = New VoiceBoxService.MainService.TransOrdersCancelRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tangCiListStr = tangCiListStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTransOrdersCancel(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Raw End for TransOrdersCancel; remote failures surface here as exceptions.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndTransOrdersCancel(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TransOrdersCancelResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTransOrdersCancel
        Return MyBase.Channel.EndTransOrdersCancel(result)
    End Function
    
    ''' <summary>
    ''' Completes TransOrdersCancel through the contract End member and returns only the result
    ''' string; a Nothing response Body throws NullReferenceException here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTransOrdersCancel(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TransOrdersCancelResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTransOrdersCancel(result)
        Return retVal.Body.TransOrdersCancelResult
    End Function
    
    ''' <summary>
    ''' Unpacks the {csn, tangCiListStr} array built in TransOrdersCancelAsync, index 0 then index
    ''' 1, and starts the call.
    ''' </summary>
    Private Function OnBeginTransOrdersCancel(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tangCiListStr As String = CType(inValues(1),String)
        Return Me.BeginTransOrdersCancel(csn, tangCiListStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the TransOrdersCancel result string as the single element of the completion Results.
    ''' </summary>
    Private Function OnEndTransOrdersCancel(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTransOrdersCancel(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnTransOrdersCancelCompleted(ByVal state As Object)
        ' Raises TransOrdersCancelCompleted only when a handler is attached, converting the
        ' generic completion args to the operation-specific type.
        If (Not (Me.TransOrdersCancelCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TransOrdersCancelCompleted(Me, New VoiceBoxService.MainService.TransOrdersCancelCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Cancel request without user state: Nothing is forwarded as userState.
    ''' </summary>
    Public Overloads Sub TransOrdersCancelAsync(ByVal csn As Integer, ByVal tangCiListStr As String)
        Me.TransOrdersCancelAsync(csn, tangCiListStr, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based TransOrdersCancel; its three delegates are separate fields from those of the
    ''' other operations, so each operation caches its own set.
    ''' </summary>
    Public Overloads Sub TransOrdersCancelAsync(ByVal csn As Integer, ByVal tangCiListStr As String, ByVal userState As Object)
        If (Me.onBeginTransOrdersCancelDelegate Is Nothing) Then
            Me.onBeginTransOrdersCancelDelegate = AddressOf Me.OnBeginTransOrdersCancel
        End If
        If (Me.onEndTransOrdersCancelDelegate Is Nothing) Then
            Me.onEndTransOrdersCancelDelegate = AddressOf Me.OnEndTransOrdersCancel
        End If
        If (Me.onTransOrdersCancelCompletedDelegate Is Nothing) Then
            Me.onTransOrdersCancelCompletedDelegate = AddressOf Me.OnTransOrdersCancelCompleted
        End If
        ' Argument order here must match the indexes read in OnBeginTransOrdersCancel.
        MyBase.InvokeAsync(Me.onBeginTransOrdersCancelDelegate, New Object() {csn, tangCiListStr}, Me.onEndTransOrdersCancelDelegate, Me.onTransOrdersCancelCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Request-level contract member for TransOrdersToOther, forwarding straight to the channel and
    ''' blocking for the reply.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TransOrdersToOther(ByVal request As VoiceBoxService.MainService.TransOrdersToOtherRequest) As VoiceBoxService.MainService.TransOrdersToOtherResponse Implements VoiceBoxService.MainService.MainServiceSoap.TransOrdersToOther
        Return MyBase.Channel.TransOrdersToOther(request)
    End Function
    
    ''' <summary>
    ''' Blocking TransOrdersToOther: both arguments go into a fresh request Body and the call
    ''' returns TransOrdersToOtherResult.
    ''' </summary>
    Public Function TransOrdersToOther(ByVal csn As Integer, ByVal tangCiListStr As String) As String
        Dim inValue As VoiceBoxService.MainService.TransOrdersToOtherRequest = New VoiceBoxService.MainService.TransOrdersToOtherRequest()
        inValue.Body = New VoiceBoxService.MainService.TransOrdersToOtherRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tangCiListStr = tangCiListStr
        Dim retVal As VoiceBoxService.MainService.TransOrdersToOtherResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TransOrdersToOther(inValue)
        Return retVal.Body.TransOrdersToOtherResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTransOrdersToOther(ByVal request As VoiceBoxService.MainService.TransOrdersToOtherRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTransOrdersToOther
        Return MyBase.Channel.BeginTransOrdersToOther(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts TransOrdersToOther with a newly built request; finish it with EndTransOrdersToOther.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTransOrdersToOther(ByVal csn As Integer, ByVal tangCiListStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TransOrdersToOtherRequest = New VoiceBoxService.MainService.TransOrdersToOtherRequest()
        inValue.Body = New VoiceBoxService.MainService.TransOrdersToOtherRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tangCiListStr = tangCiListStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTransOrdersToOther(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Raw End for TransOrdersToOther, returning the response message and rethrowing any failure of
    ''' the call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndTransOrdersToOther(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TransOrdersToOtherResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTransOrdersToOther
        Return MyBase.Channel.EndTransOrdersToOther(result)
    End Function
    
    ''' <summary>
    ''' String-returning End for TransOrdersToOther that reads TransOrdersToOtherResult from the
    ''' response Body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTransOrdersToOther(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TransOrdersToOtherResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTransOrdersToOther(result)
        Return retVal.Body.TransOrdersToOtherResult
    End Function
    
    ''' <summary>
    ''' Rebuilds csn and tangCiListStr from indexes 0 and 1 of the InvokeAsync argument array and
    ''' begins the call.
    ''' </summary>
    Private Function OnBeginTransOrdersToOther(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tangCiListStr As String = CType(inValues(1),String)
        Return Me.BeginTransOrdersToOther(csn, tangCiListStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Places the TransOrdersToOther result string at index 0 of the completion Results.
    ''' </summary>
    Private Function OnEndTransOrdersToOther(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTransOrdersToOther(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnTransOrdersToOtherCompleted(ByVal state As Object)
        ' Builds and raises the TransOrdersToOtherCompleted args only when the event has a
        ' handler.
        If (Not (Me.TransOrdersToOtherCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TransOrdersToOtherCompleted(Me, New VoiceBoxService.MainService.TransOrdersToOtherCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards to the userState overload with Nothing as the state.
    ''' </summary>
    Public Overloads Sub TransOrdersToOtherAsync(ByVal csn As Integer, ByVal tangCiListStr As String)
        Me.TransOrdersToOtherAsync(csn, tangCiListStr, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based TransOrdersToOther: the delegates are created lazily, the call returns
    ''' immediately, and the outcome arrives through TransOrdersToOtherCompleted.
    ''' </summary>
    Public Overloads Sub TransOrdersToOtherAsync(ByVal csn As Integer, ByVal tangCiListStr As String, ByVal userState As Object)
        If (Me.onBeginTransOrdersToOtherDelegate Is Nothing) Then
            Me.onBeginTransOrdersToOtherDelegate = AddressOf Me.OnBeginTransOrdersToOther
        End If
        If (Me.onEndTransOrdersToOtherDelegate Is Nothing) Then
            Me.onEndTransOrdersToOtherDelegate = AddressOf Me.OnEndTransOrdersToOther
        End If
        If (Me.onTransOrdersToOtherCompletedDelegate Is Nothing) Then
            Me.onTransOrdersToOtherCompletedDelegate = AddressOf Me.OnTransOrdersToOtherCompleted
        End If
        ' The array {csn, tangCiListStr} is read back by position in OnBeginTransOrdersToOther.
        MyBase.InvokeAsync(Me.onBeginTransOrdersToOtherDelegate, New Object() {csn, tangCiListStr}, Me.onEndTransOrdersToOtherDelegate, Me.onTransOrdersToOtherCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Request-level contract member for TangCiInfoDelete, forwarding the message to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TangCiInfoDelete(ByVal request As VoiceBoxService.MainService.TangCiInfoDeleteRequest) As VoiceBoxService.MainService.TangCiInfoDeleteResponse Implements VoiceBoxService.MainService.MainServiceSoap.TangCiInfoDelete
        Return MyBase.Channel.TangCiInfoDelete(request)
    End Function
    
    ''' <summary>
    ''' Blocking TangCiInfoDelete: csn and tangCiListStr go into a fresh request Body and
    ''' TangCiInfoDeleteResult is returned unchanged.
    ''' </summary>
    Public Function TangCiInfoDelete(ByVal csn As Integer, ByVal tangCiListStr As String) As String
        Dim inValue As VoiceBoxService.MainService.TangCiInfoDeleteRequest = New VoiceBoxService.MainService.TangCiInfoDeleteRequest()
        inValue.Body = New VoiceBoxService.MainService.TangCiInfoDeleteRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tangCiListStr = tangCiListStr
        Dim retVal As VoiceBoxService.MainService.TangCiInfoDeleteResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TangCiInfoDelete(inValue)
        Return retVal.Body.TangCiInfoDeleteResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTangCiInfoDelete(ByVal request As VoiceBoxService.MainService.TangCiInfoDeleteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTangCiInfoDelete
        Return MyBase.Channel.BeginTangCiInfoDelete(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts TangCiInfoDelete with a freshly built request; the result is collected with
    ''' EndTangCiInfoDelete.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTangCiInfoDelete(ByVal csn As Integer, ByVal tangCiListStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TangCiInfoDeleteRequest = New VoiceBoxService.MainService.TangCiInfoDeleteRequest()
        inValue.Body = New VoiceBoxService.MainService.TangCiInfoDeleteRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tangCiListStr = tangCiListStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTangCiInfoDelete(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Raw End for TangCiInfoDelete; faults and communication errors from the call are raised here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndTangCiInfoDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TangCiInfoDeleteResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTangCiInfoDelete
        Return MyBase.Channel.EndTangCiInfoDelete(result)
    End Function
    
    ''' <summary>
    ''' Completes TangCiInfoDelete and returns only TangCiInfoDeleteResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTangCiInfoDelete(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TangCiInfoDeleteResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTangCiInfoDelete(result)
        Return retVal.Body.TangCiInfoDeleteResult
    End Function
    
    ''' <summary>
    ''' Unpacks index 0 as the Integer csn and index 1 as the String tangCiListStr, matching
    ''' TangCiInfoDeleteAsync.
    ''' </summary>
    Private Function OnBeginTangCiInfoDelete(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tangCiListStr As String = CType(inValues(1),String)
        Return Me.BeginTangCiInfoDelete(csn, tangCiListStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the TangCiInfoDelete result as the single element of the completion Results.
    ''' </summary>
    Private Function OnEndTangCiInfoDelete(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTangCiInfoDelete(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnTangCiInfoDeleteCompleted(ByVal state As Object)
        ' Raises TangCiInfoDeleteCompleted only when a handler is attached.
        If (Not (Me.TangCiInfoDeleteCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TangCiInfoDeleteCompleted(Me, New VoiceBoxService.MainService.TangCiInfoDeleteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts TangCiInfoDelete without user state, so UserState in the event is Nothing.
    ''' </summary>
    Public Overloads Sub TangCiInfoDeleteAsync(ByVal csn As Integer, ByVal tangCiListStr As String)
        Me.TangCiInfoDeleteAsync(csn, tangCiListStr, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based TangCiInfoDelete; the delegates are cached in their own fields on first use and
    ''' reused by later calls.
    ''' </summary>
    Public Overloads Sub TangCiInfoDeleteAsync(ByVal csn As Integer, ByVal tangCiListStr As String, ByVal userState As Object)
        If (Me.onBeginTangCiInfoDeleteDelegate Is Nothing) Then
            Me.onBeginTangCiInfoDeleteDelegate = AddressOf Me.OnBeginTangCiInfoDelete
        End If
        If (Me.onEndTangCiInfoDeleteDelegate Is Nothing) Then
            Me.onEndTangCiInfoDeleteDelegate = AddressOf Me.OnEndTangCiInfoDelete
        End If
        If (Me.onTangCiInfoDeleteCompletedDelegate Is Nothing) Then
            Me.onTangCiInfoDeleteCompletedDelegate = AddressOf Me.OnTangCiInfoDeleteCompleted
        End If
        ' Boxes csn before tangCiListStr, the order OnBeginTangCiInfoDelete relies on.
        MyBase.InvokeAsync(Me.onBeginTangCiInfoDeleteDelegate, New Object() {csn, tangCiListStr}, Me.onEndTangCiInfoDeleteDelegate, Me.onTangCiInfoDeleteCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Request-level contract member for TangCiInfoAdd, forwarding the message to the channel and
    ''' blocking for the reply.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TangCiInfoAdd(ByVal request As VoiceBoxService.MainService.TangCiInfoAddRequest) As VoiceBoxService.MainService.TangCiInfoAddResponse Implements VoiceBoxService.MainService.MainServiceSoap.TangCiInfoAdd
        Return MyBase.Channel.TangCiInfoAdd(request)
    End Function
    
    ''' <summary>
    ''' Blocking TangCiInfoAdd: sends csn and tangCiListStr in a fresh request Body and returns
    ''' TangCiInfoAddResult.
    ''' </summary>
    Public Function TangCiInfoAdd(ByVal csn As Integer, ByVal tangCiListStr As String) As String
        Dim inValue As VoiceBoxService.MainService.TangCiInfoAddRequest = New VoiceBoxService.MainService.TangCiInfoAddRequest()
        inValue.Body = New VoiceBoxService.MainService.TangCiInfoAddRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tangCiListStr = tangCiListStr
        Dim retVal As VoiceBoxService.MainService.TangCiInfoAddResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TangCiInfoAdd(inValue)
        Return retVal.Body.TangCiInfoAddResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTangCiInfoAdd(ByVal request As VoiceBoxService.MainService.TangCiInfoAddRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTangCiInfoAdd
        Return MyBase.Channel.BeginTangCiInfoAdd(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts TangCiInfoAdd with the same two-field request as the blocking form.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTangCiInfoAdd(ByVal csn As Integer, ByVal tangCiListStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TangCiInfoAddRequest = New VoiceBoxService.MainService.TangCiInfoAddRequest()
        inValue.Body = New VoiceBoxService.MainService.TangCiInfoAddRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tangCiListStr = tangCiListStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTangCiInfoAdd(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Raw End for TangCiInfoAdd; the friendly EndTangCiInfoAdd below unwraps its Body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndTangCiInfoAdd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TangCiInfoAddResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTangCiInfoAdd
        Return MyBase.Channel.EndTangCiInfoAdd(result)
    End Function
    
    ''' <summary>
    ''' Completes TangCiInfoAdd and returns TangCiInfoAddResult; a Nothing response Body throws
    ''' NullReferenceException.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTangCiInfoAdd(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TangCiInfoAddResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTangCiInfoAdd(result)
        Return retVal.Body.TangCiInfoAddResult
    End Function
    
    ''' <summary>
    ''' Begin adapter for TangCiInfoAdd, reading csn from index 0 and tangCiListStr from index 1 of
    ''' the argument array.
    ''' </summary>
    Private Function OnBeginTangCiInfoAdd(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tangCiListStr As String = CType(inValues(1),String)
        Return Me.BeginTangCiInfoAdd(csn, tangCiListStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End adapter for TangCiInfoAdd, returning its result string as a one-element array for the
    ''' completion Results.
    ''' </summary>
    Private Function OnEndTangCiInfoAdd(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTangCiInfoAdd(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback for TangCiInfoAdd; state is the InvokeAsyncCompletedEventArgs prepared
    ''' by ClientBase.
    ''' </summary>
    Private Sub OnTangCiInfoAddCompleted(ByVal state As Object)
        If (Not (Me.TangCiInfoAddCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Converts the generic completion args to TangCiInfoAddCompletedEventArgs, keeping
            ' Results, Error, Cancelled and UserState, and raises the event with this client as
            ' sender.
            RaiseEvent TangCiInfoAddCompleted(Me, New VoiceBoxService.MainService.TangCiInfoAddCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
End Class

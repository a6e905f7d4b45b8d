' Wraps a WCF channel for the MainServiceSoap contract so that each remote operation can be called
' in four ways: with the raw request and response message objects, with plain arguments that
' return a result string, as a Begin/End pair, or as an Async method that later raises a Completed
' event. The plain-argument methods build a fresh request body, call the message-level member
' through the interface, and return the result field of the response body. The Begin/End pair
' splits that same work across two calls. The Async methods hand OnBegin, OnEnd and OnCompleted
' adapters to ClientBase.InvokeAsync. The arguments are packed into an object array, unpacked in
' OnBegin, and the End result is wrapped back into an array before it reaches the event args.
' Option Strict On is why every unboxing below needs an explicit CType.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of MainServiceSoap)
    Implements MainServiceSoap
    
    ''' <summary>
    ''' Message-level implementation of the contract member. It passes the whole request object to
    ''' the channel that ClientBase creates, and every GetFiveDataByProjName path in this class ends
    ''' up here. EditorBrowsable Advanced hides it from default IntelliSense, so callers see the
    ''' simpler overloads first.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetFiveDataByProjName(ByVal request As GetFiveDataByProjNameRequest) As GetFiveDataByProjNameResponse Implements MainServiceSoap.GetFiveDataByProjName
        Return MyBase.Channel.GetFiveDataByProjName(request)
    End Function
    
    ''' <summary>
    ''' Fills a new request body from the two arguments, sends it, and returns only the result
    ''' string, so callers never touch the message types. Any fault or communication exception from
    ''' the channel reaches the caller unchanged.
    ''' </summary>
    Public Function GetFiveDataByProjName(ByVal csn As Integer, ByVal projName As String) As String
        Dim inValue As GetFiveDataByProjNameRequest = New GetFiveDataByProjNameRequest()
        inValue.Body = New GetFiveDataByProjNameRequestBody()
        inValue.Body.csn = csn
        inValue.Body.projName = projName
        ' The cast to MainServiceSoap routes the call through the interface implementation above
        ' rather than to the channel directly, so all synchronous calls for this operation share
        ' one entry point.
        Dim retVal As GetFiveDataByProjNameResponse = CType(Me,MainServiceSoap).GetFiveDataByProjName(inValue)
        Return retVal.Body.GetFiveDataByProjNameResult
    End Function
    
    ''' <summary>
    ''' Starts the operation under the Begin/End pattern. The returned IAsyncResult must later go to
    ''' the matching End member to collect the response or the exception.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetFiveDataByProjName(ByVal request As GetFiveDataByProjNameRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements MainServiceSoap.BeginGetFiveDataByProjName
        Return MyBase.Channel.BeginGetFiveDataByProjName(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the same request body as the synchronous overload and begins the call. The callback
    ''' and asyncState are passed through untouched, so the caller's state reappears on the
    ''' IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetFiveDataByProjName(ByVal csn As Integer, ByVal projName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As GetFiveDataByProjNameRequest = New GetFiveDataByProjNameRequest()
        inValue.Body = New GetFiveDataByProjNameRequestBody()
        inValue.Body.csn = csn
        inValue.Body.projName = projName
        Return CType(Me,MainServiceSoap).BeginGetFiveDataByProjName(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' This member has a distinct name because Visual Basic cannot overload on return type alone,
    ''' and the String-returning EndGetFiveDataByProjName below takes the same IAsyncResult
    ''' parameter. The Implements clause still binds it to the contract member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetFiveDataByProjName(ByVal result As System.IAsyncResult) As GetFiveDataByProjNameResponse Implements MainServiceSoap.EndGetFiveDataByProjName
        Return MyBase.Channel.EndGetFiveDataByProjName(result)
    End Function
    
    ''' <summary>
    ''' Completes a call started by either BeginGetFiveDataByProjName overload and returns the
    ''' result string from the response body. Any error the call met is rethrown here, not in Begin.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetFiveDataByProjName(ByVal result As System.IAsyncResult) As String
        Dim retVal As GetFiveDataByProjNameResponse = CType(Me,MainServiceSoap).EndGetFiveDataByProjName(result)
        Return retVal.Body.GetFiveDataByProjNameResult
    End Function
    
    ''' <summary>
    ''' Begin adapter for InvokeAsync. The inValues array is the one built in
    ''' GetFiveDataByProjNameAsync, so index 0 must stay csn and index 1 must stay projName.
    ''' Reordering one side without the other puts the wrong values into the request.
    ''' </summary>
    Private Function OnBeginGetFiveDataByProjName(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim projName As String = CType(inValues(1),String)
        Return Me.BeginGetFiveDataByProjName(csn, projName, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End adapter for InvokeAsync. It wraps the single result string in a one-element array, which
    ''' reaches the completed-event args as e.Results. An exception thrown by
    ''' EndGetFiveDataByProjName reaches handlers as e.Error instead.
    ''' </summary>
    Private Function OnEndGetFiveDataByProjName(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetFiveDataByProjName(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback that InvokeAsync runs once the call ends, posted through the async
    ''' operation it created at the start. The state argument is the InvokeAsyncCompletedEventArgs
    ''' that InvokeAsync built.
    ''' </summary>
    Private Sub OnGetFiveDataByProjNameCompleted(ByVal state As Object)
        ' GetFiveDataByProjNameCompletedEvent is the backing field that Visual Basic creates for
        ' the event. With no handler attached, the result, error and cancel flag are dropped
        ' without notice.
        If (Not (Me.GetFiveDataByProjNameCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Copies Results, Error, Cancelled and UserState from the generic args into the
            ' operation-specific event args, in that constructor order.
            RaiseEvent GetFiveDataByProjNameCompleted(Me, New GetFiveDataByProjNameCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Starts the event-based call with no user state, so handlers see UserState as Nothing and
    ''' cannot tell concurrent calls apart by it.
    ''' </summary>
    Public Overloads Sub GetFiveDataByProjNameAsync(ByVal csn As Integer, ByVal projName As String)
        Me.GetFiveDataByProjNameAsync(csn, projName, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns at once. The outcome arrives only through GetFiveDataByProjNameCompleted, so
    ''' handlers must be attached before this call.
    ''' </summary>
    Public Overloads Sub GetFiveDataByProjNameAsync(ByVal csn As Integer, ByVal projName As String, ByVal userState As Object)
        ' The three adapter delegates are created on first use and cached in fields, so later
        ' calls on this client reuse the same instances.
        If (Me.onBeginGetFiveDataByProjNameDelegate Is Nothing) Then
            Me.onBeginGetFiveDataByProjNameDelegate = AddressOf Me.OnBeginGetFiveDataByProjName
        End If
        If (Me.onEndGetFiveDataByProjNameDelegate Is Nothing) Then
            Me.onEndGetFiveDataByProjNameDelegate = AddressOf Me.OnEndGetFiveDataByProjName
        End If
        If (Me.onGetFiveDataByProjNameCompletedDelegate Is Nothing) Then
            Me.onGetFiveDataByProjNameCompletedDelegate = AddressOf Me.OnGetFiveDataByProjNameCompleted
        End If
        ' The arguments are boxed into an object array in the order OnBeginGetFiveDataByProjName
        ' unpacks them. For example, csn 7 and projName "A" become {7, "A"} and are read back as
        ' inValues(0) and inValues(1).
        MyBase.InvokeAsync(Me.onBeginGetFiveDataByProjNameDelegate, New Object() {csn, projName}, Me.onEndGetFiveDataByProjNameDelegate, Me.onGetFiveDataByProjNameCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level contract member for the lookup by tid. The other GetFiveDataByTID paths below
    ''' all funnel into this channel call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetFiveDataByTID(ByVal request As GetFiveDataByTIDRequest) As GetFiveDataByTIDResponse Implements MainServiceSoap.GetFiveDataByTID
        Return MyBase.Channel.GetFiveDataByTID(request)
    End Function
    
    ''' <summary>
    ''' Follows the same steps as the project-name lookup, with tid in place of projName. It builds
    ''' the body, calls through the interface cast, and returns GetFiveDataByTIDResult.
    ''' </summary>
    Public Function GetFiveDataByTID(ByVal csn As Integer, ByVal tid As String) As String
        Dim inValue As GetFiveDataByTIDRequest = New GetFiveDataByTIDRequest()
        inValue.Body = New GetFiveDataByTIDRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tid = tid
        Dim retVal As GetFiveDataByTIDResponse = CType(Me,MainServiceSoap).GetFiveDataByTID(inValue)
        Return retVal.Body.GetFiveDataByTIDResult
    End Function
    
    ''' <summary>
    ''' Forwards the message-level Begin straight to the channel. Its IAsyncResult pairs only with
    ''' an EndGetFiveDataByTID member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetFiveDataByTID(ByVal request As GetFiveDataByTIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements MainServiceSoap.BeginGetFiveDataByTID
        Return MyBase.Channel.BeginGetFiveDataByTID(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Copies csn and tid into a fresh request body before the channel begins the call, so each
    ''' Begin sends its own body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetFiveDataByTID(ByVal csn As Integer, ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As GetFiveDataByTIDRequest = New GetFiveDataByTIDRequest()
        inValue.Body = New GetFiveDataByTIDRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tid = tid
        Return CType(Me,MainServiceSoap).BeginGetFiveDataByTID(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Renamed for the same return-type clash as the other End members. The binding to the contract
    ''' comes from the Implements clause, not from the name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetFiveDataByTID(ByVal result As System.IAsyncResult) As GetFiveDataByTIDResponse Implements MainServiceSoap.EndGetFiveDataByTID
        Return MyBase.Channel.EndGetFiveDataByTID(result)
    End Function
    
    ''' <summary>
    ''' Pairs with either BeginGetFiveDataByTID overload and returns only the string taken from the
    ''' response body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetFiveDataByTID(ByVal result As System.IAsyncResult) As String
        Dim retVal As GetFiveDataByTIDResponse = CType(Me,MainServiceSoap).EndGetFiveDataByTID(result)
        Return retVal.Body.GetFiveDataByTIDResult
    End Function
    
    ''' <summary>
    ''' Unpacks the two-element array built by GetFiveDataByTIDAsync: position 0 is csn and position
    ''' 1 is tid.
    ''' </summary>
    Private Function OnBeginGetFiveDataByTID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tid As String = CType(inValues(1),String)
        Return Me.BeginGetFiveDataByTID(csn, tid, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The array returned here always holds exactly one element, the string from
    ''' EndGetFiveDataByTID.
    ''' </summary>
    Private Function OnEndGetFiveDataByTID(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetFiveDataByTID(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnGetFiveDataByTIDCompleted(ByVal state As Object)
        ' Raises GetFiveDataByTIDCompleted only when at least one handler is attached. Otherwise
        ' the outcome of the call is discarded.
        If (Not (Me.GetFiveDataByTIDCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetFiveDataByTIDCompleted(Me, New GetFiveDataByTIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as user state to the full overload.
    ''' </summary>
    Public Overloads Sub GetFiveDataByTIDAsync(ByVal csn As Integer, ByVal tid As String)
        Me.GetFiveDataByTIDAsync(csn, tid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the tid lookup without blocking. The result is reported through
    ''' GetFiveDataByTIDCompleted, using the same lazily cached adapter delegates as the other Async
    ''' methods.
    ''' </summary>
    Public Overloads Sub GetFiveDataByTIDAsync(ByVal csn As Integer, ByVal tid As String, ByVal userState As Object)
        If (Me.onBeginGetFiveDataByTIDDelegate Is Nothing) Then
            Me.onBeginGetFiveDataByTIDDelegate = AddressOf Me.OnBeginGetFiveDataByTID
        End If
        If (Me.onEndGetFiveDataByTIDDelegate Is Nothing) Then
            Me.onEndGetFiveDataByTIDDelegate = AddressOf Me.OnEndGetFiveDataByTID
        End If
        If (Me.onGetFiveDataByTIDCompletedDelegate Is Nothing) Then
            Me.onGetFiveDataByTIDCompletedDelegate = AddressOf Me.OnGetFiveDataByTIDCompleted
        End If
        ' For example, csn 3 and tid "T1" are packed as {3, "T1"}, matching the indices that
        ' OnBeginGetFiveDataByTID reads.
        MyBase.InvokeAsync(Me.onBeginGetFiveDataByTIDDelegate, New Object() {csn, tid}, Me.onEndGetFiveDataByTIDDelegate, Me.onGetFiveDataByTIDCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level member for the date-range query. The request object is sent to the channel
    ''' exactly as given.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetFiveDataByDate(ByVal request As GetFiveDataByDateRequest) As GetFiveDataByDateResponse Implements MainServiceSoap.GetFiveDataByDate
        Return MyBase.Channel.GetFiveDataByDate(request)
    End Function
    
    ''' <summary>
    ''' Sends a four-field request. st and et are ULong, workState is an EnumFiveDataState, and all
    ''' are copied into the body as given. This code does not compare st with et, so the service
    ''' alone decides what an empty or reversed range returns.
    ''' </summary>
    Public Function GetFiveDataByDate(ByVal csn As Integer, ByVal st As ULong, ByVal et As ULong, ByVal workState As EnumFiveDataState) As String
        Dim inValue As GetFiveDataByDateRequest = New GetFiveDataByDateRequest()
        inValue.Body = New GetFiveDataByDateRequestBody()
        inValue.Body.csn = csn
        inValue.Body.st = st
        inValue.Body.et = et
        inValue.Body.workState = workState
        Dim retVal As GetFiveDataByDateResponse = CType(Me,MainServiceSoap).GetFiveDataByDate(inValue)
        Return retVal.Body.GetFiveDataByDateResult
    End Function
    
    ''' <summary>
    ''' Channel-level Begin for the date query. Its result must be finished by an
    ''' EndGetFiveDataByDate member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetFiveDataByDate(ByVal request As GetFiveDataByDateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements MainServiceSoap.BeginGetFiveDataByDate
        Return MyBase.Channel.BeginGetFiveDataByDate(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the same four-field body as the synchronous overload, then begins the call with the
    ''' caller's callback and state.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetFiveDataByDate(ByVal csn As Integer, ByVal st As ULong, ByVal et As ULong, ByVal workState As EnumFiveDataState, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As GetFiveDataByDateRequest = New GetFiveDataByDateRequest()
        inValue.Body = New GetFiveDataByDateRequestBody()
        inValue.Body.csn = csn
        inValue.Body.st = st
        inValue.Body.et = et
        inValue.Body.workState = workState
        Return CType(Me,MainServiceSoap).BeginGetFiveDataByDate(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Named apart from EndGetFiveDataByDate because both take only an IAsyncResult and differ only
    ''' in return type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetFiveDataByDate(ByVal result As System.IAsyncResult) As GetFiveDataByDateResponse Implements MainServiceSoap.EndGetFiveDataByDate
        Return MyBase.Channel.EndGetFiveDataByDate(result)
    End Function
    
    ''' <summary>
    ''' Finishes the date query and returns GetFiveDataByDateResult, rethrowing any error the call
    ''' met.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetFiveDataByDate(ByVal result As System.IAsyncResult) As String
        Dim retVal As GetFiveDataByDateResponse = CType(Me,MainServiceSoap).EndGetFiveDataByDate(result)
        Return retVal.Body.GetFiveDataByDateResult
    End Function
    
    ''' <summary>
    ''' Unpacks four positions: csn from 0, st from 1, et from 2 and workState from 3. Under Option
    ''' Strict On each boxed value needs CType back to its declared type, so a boxed ULong such as
    ''' 100UL comes back as ULong 100.
    ''' </summary>
    Private Function OnBeginGetFiveDataByDate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim st As ULong = CType(inValues(1),ULong)
        Dim et As ULong = CType(inValues(2),ULong)
        Dim workState As EnumFiveDataState = CType(inValues(3),EnumFiveDataState)
        Return Me.BeginGetFiveDataByDate(csn, st, et, workState, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the query's string result as the only element of the results array.
    ''' </summary>
    Private Function OnEndGetFiveDataByDate(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetFiveDataByDate(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnGetFiveDataByDateCompleted(ByVal state As Object)
        ' Checks the event's backing field so that the args are built only when a handler is
        ' attached.
        If (Not (Me.GetFiveDataByDateCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetFiveDataByDateCompleted(Me, New GetFiveDataByDateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as user state, so UserState in the completed args is Nothing.
    ''' </summary>
    Public Overloads Sub GetFiveDataByDateAsync(ByVal csn As Integer, ByVal st As ULong, ByVal et As ULong, ByVal workState As EnumFiveDataState)
        Me.GetFiveDataByDateAsync(csn, st, et, workState, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking form of the date query. Its outcome arrives through GetFiveDataByDateCompleted.
    ''' </summary>
    Public Overloads Sub GetFiveDataByDateAsync(ByVal csn As Integer, ByVal st As ULong, ByVal et As ULong, ByVal workState As EnumFiveDataState, ByVal userState As Object)
        If (Me.onBeginGetFiveDataByDateDelegate Is Nothing) Then
            Me.onBeginGetFiveDataByDateDelegate = AddressOf Me.OnBeginGetFiveDataByDate
        End If
        If (Me.onEndGetFiveDataByDateDelegate Is Nothing) Then
            Me.onEndGetFiveDataByDateDelegate = AddressOf Me.OnEndGetFiveDataByDate
        End If
        If (Me.onGetFiveDataByDateCompletedDelegate Is Nothing) Then
            Me.onGetFiveDataByDateCompletedDelegate = AddressOf Me.OnGetFiveDataByDateCompleted
        End If
        ' With csn 7, st 100 and et 200, the array becomes {7, 100UL, 200UL, workState}.
        ' OnBeginGetFiveDataByDate reads the values back from the same four slots, so this array
        ' and that method must change together.
        MyBase.InvokeAsync(Me.onBeginGetFiveDataByDateDelegate, New Object() {csn, st, et, workState}, Me.onEndGetFiveDataByDateDelegate, Me.onGetFiveDataByDateCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level member for the distance-tips log query. It forwards the request to the
    ''' channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetDistanceTipsLogByDate(ByVal request As GetDistanceTipsLogByDateRequest) As GetDistanceTipsLogByDateResponse Implements MainServiceSoap.GetDistanceTipsLogByDate
        Return MyBase.Channel.GetDistanceTipsLogByDate(request)
    End Function
    
    ''' <summary>
    ''' Takes the same range arguments as GetFiveDataByDate, plus tidList. tidList is sent as a
    ''' single string, and this class neither splits nor checks it.
    ''' </summary>
    Public Function GetDistanceTipsLogByDate(ByVal csn As Integer, ByVal st As ULong, ByVal et As ULong, ByVal tidList As String) As String
        Dim inValue As GetDistanceTipsLogByDateRequest = New GetDistanceTipsLogByDateRequest()
        inValue.Body = New GetDistanceTipsLogByDateRequestBody()
        inValue.Body.csn = csn
        inValue.Body.st = st
        inValue.Body.et = et
        inValue.Body.tidList = tidList
        Dim retVal As GetDistanceTipsLogByDateResponse = CType(Me,MainServiceSoap).GetDistanceTipsLogByDate(inValue)
        Return retVal.Body.GetDistanceTipsLogByDateResult
    End Function
    
    ''' <summary>
    ''' Channel-level Begin for the distance-tips log query.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetDistanceTipsLogByDate(ByVal request As GetDistanceTipsLogByDateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements MainServiceSoap.BeginGetDistanceTipsLogByDate
        Return MyBase.Channel.BeginGetDistanceTipsLogByDate(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Copies csn, st, et and tidList into a new body and begins the call through the interface
    ''' cast.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetDistanceTipsLogByDate(ByVal csn As Integer, ByVal st As ULong, ByVal et As ULong, ByVal tidList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As GetDistanceTipsLogByDateRequest = New GetDistanceTipsLogByDateRequest()
        inValue.Body = New GetDistanceTipsLogByDateRequestBody()
        inValue.Body.csn = csn
        inValue.Body.st = st
        inValue.Body.et = et
        inValue.Body.tidList = tidList
        Return CType(Me,MainServiceSoap).BeginGetDistanceTipsLogByDate(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Given a distinct name because of the same return-type clash with the String-returning End
    ''' below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetDistanceTipsLogByDate(ByVal result As System.IAsyncResult) As GetDistanceTipsLogByDateResponse Implements MainServiceSoap.EndGetDistanceTipsLogByDate
        Return MyBase.Channel.EndGetDistanceTipsLogByDate(result)
    End Function
    
    ''' <summary>
    ''' Completes the log query and returns GetDistanceTipsLogByDateResult from the response body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetDistanceTipsLogByDate(ByVal result As System.IAsyncResult) As String
        Dim retVal As GetDistanceTipsLogByDateResponse = CType(Me,MainServiceSoap).EndGetDistanceTipsLogByDate(result)
        Return retVal.Body.GetDistanceTipsLogByDateResult
    End Function
    
    ''' <summary>
    ''' Slot order here is csn, st, et, tidList. It must match the array built in
    ''' GetDistanceTipsLogByDateAsync.
    ''' </summary>
    Private Function OnBeginGetDistanceTipsLogByDate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim st As ULong = CType(inValues(1),ULong)
        Dim et As ULong = CType(inValues(2),ULong)
        Dim tidList As String = CType(inValues(3),String)
        Return Me.BeginGetDistanceTipsLogByDate(csn, st, et, tidList, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns a one-element array holding the log result string.
    ''' </summary>
    Private Function OnEndGetDistanceTipsLogByDate(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetDistanceTipsLogByDate(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnGetDistanceTipsLogByDateCompleted(ByVal state As Object)
        ' Skips building event args when no handler is attached to
        ' GetDistanceTipsLogByDateCompleted.
        If (Not (Me.GetDistanceTipsLogByDateCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetDistanceTipsLogByDateCompleted(Me, New GetDistanceTipsLogByDateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as user state to the full overload.
    ''' </summary>
    Public Overloads Sub GetDistanceTipsLogByDateAsync(ByVal csn As Integer, ByVal st As ULong, ByVal et As ULong, ByVal tidList As String)
        Me.GetDistanceTipsLogByDateAsync(csn, st, et, tidList, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the log query in the background. Handlers on GetDistanceTipsLogByDateCompleted
    ''' receive the result, error or cancel flag.
    ''' </summary>
    Public Overloads Sub GetDistanceTipsLogByDateAsync(ByVal csn As Integer, ByVal st As ULong, ByVal et As ULong, ByVal tidList As String, ByVal userState As Object)
        If (Me.onBeginGetDistanceTipsLogByDateDelegate Is Nothing) Then
            Me.onBeginGetDistanceTipsLogByDateDelegate = AddressOf Me.OnBeginGetDistanceTipsLogByDate
        End If
        If (Me.onEndGetDistanceTipsLogByDateDelegate Is Nothing) Then
            Me.onEndGetDistanceTipsLogByDateDelegate = AddressOf Me.OnEndGetDistanceTipsLogByDate
        End If
        If (Me.onGetDistanceTipsLogByDateCompletedDelegate Is Nothing) Then
            Me.onGetDistanceTipsLogByDateCompletedDelegate = AddressOf Me.OnGetDistanceTipsLogByDateCompleted
        End If
        ' Boxes the four arguments as {csn, st, et, tidList}, for example {7, 100UL, 200UL, "x"}.
        MyBase.InvokeAsync(Me.onBeginGetDistanceTipsLogByDateDelegate, New Object() {csn, st, et, tidList}, Me.onEndGetDistanceTipsLogByDateDelegate, Me.onGetDistanceTipsLogByDateCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Even the request-level member carries the MainService_MainServiceSoap_ prefix here. Code
    ''' that wants the message form must call it by that name or through the MainServiceSoap
    ''' interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_GetDistanceTipsLogNoBatchByCsn(ByVal request As GetDistanceTipsLogNoBatchByCsnRequest) As GetDistanceTipsLogNoBatchByCsnResponse Implements MainServiceSoap.GetDistanceTipsLogNoBatchByCsn
        Return MyBase.Channel.GetDistanceTipsLogNoBatchByCsn(request)
    End Function
    
    ''' <summary>
    ''' Only csn is sent. The plain overload reaches the prefixed member above through the interface
    ''' cast.
    ''' </summary>
    Public Function GetDistanceTipsLogNoBatchByCsn(ByVal csn As Integer) As String
        Dim inValue As GetDistanceTipsLogNoBatchByCsnRequest = New GetDistanceTipsLogNoBatchByCsnRequest()
        inValue.Body = New GetDistanceTipsLogNoBatchByCsnRequestBody()
        inValue.Body.csn = csn
        Dim retVal As GetDistanceTipsLogNoBatchByCsnResponse = CType(Me,MainServiceSoap).GetDistanceTipsLogNoBatchByCsn(inValue)
        Return retVal.Body.GetDistanceTipsLogNoBatchByCsnResult
    End Function
    
    ''' <summary>
    ''' The Begin member is also prefixed. The plain BeginGetDistanceTipsLogNoBatchByCsn below
    ''' reaches it through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_BeginGetDistanceTipsLogNoBatchByCsn(ByVal request As GetDistanceTipsLogNoBatchByCsnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements MainServiceSoap.BeginGetDistanceTipsLogNoBatchByCsn
        Return MyBase.Channel.BeginGetDistanceTipsLogNoBatchByCsn(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds a body holding only csn and begins the call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetDistanceTipsLogNoBatchByCsn(ByVal csn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As GetDistanceTipsLogNoBatchByCsnRequest = New GetDistanceTipsLogNoBatchByCsnRequest()
        inValue.Body = New GetDistanceTipsLogNoBatchByCsnRequestBody()
        inValue.Body.csn = csn
        Return CType(Me,MainServiceSoap).BeginGetDistanceTipsLogNoBatchByCsn(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed End member that returns the full response message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetDistanceTipsLogNoBatchByCsn(ByVal result As System.IAsyncResult) As GetDistanceTipsLogNoBatchByCsnResponse Implements MainServiceSoap.EndGetDistanceTipsLogNoBatchByCsn
        Return MyBase.Channel.EndGetDistanceTipsLogNoBatchByCsn(result)
    End Function
    
    ''' <summary>
    ''' Returns GetDistanceTipsLogNoBatchByCsnResult from the completed response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetDistanceTipsLogNoBatchByCsn(ByVal result As System.IAsyncResult) As String
        Dim retVal As GetDistanceTipsLogNoBatchByCsnResponse = CType(Me,MainServiceSoap).EndGetDistanceTipsLogNoBatchByCsn(result)
        Return retVal.Body.GetDistanceTipsLogNoBatchByCsnResult
    End Function
    
    ''' <summary>
    ''' The array from GetDistanceTipsLogNoBatchByCsnAsync holds one element, csn at index 0.
    ''' </summary>
    Private Function OnBeginGetDistanceTipsLogNoBatchByCsn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Return Me.BeginGetDistanceTipsLogNoBatchByCsn(csn, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the result string in a single-element array for InvokeAsync.
    ''' </summary>
    Private Function OnEndGetDistanceTipsLogNoBatchByCsn(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetDistanceTipsLogNoBatchByCsn(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnGetDistanceTipsLogNoBatchByCsnCompleted(ByVal state As Object)
        ' Raises the completed event only when a handler is attached.
        If (Not (Me.GetDistanceTipsLogNoBatchByCsnCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetDistanceTipsLogNoBatchByCsnCompleted(Me, New GetDistanceTipsLogNoBatchByCsnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as user state to the full overload.
    ''' </summary>
    Public Overloads Sub GetDistanceTipsLogNoBatchByCsnAsync(ByVal csn As Integer)
        Me.GetDistanceTipsLogNoBatchByCsnAsync(csn, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the csn-only query without blocking, using the same cached-delegate setup as the
    ''' other Async methods.
    ''' </summary>
    Public Overloads Sub GetDistanceTipsLogNoBatchByCsnAsync(ByVal csn As Integer, ByVal userState As Object)
        If (Me.onBeginGetDistanceTipsLogNoBatchByCsnDelegate Is Nothing) Then
            Me.onBeginGetDistanceTipsLogNoBatchByCsnDelegate = AddressOf Me.OnBeginGetDistanceTipsLogNoBatchByCsn
        End If
        If (Me.onEndGetDistanceTipsLogNoBatchByCsnDelegate Is Nothing) Then
            Me.onEndGetDistanceTipsLogNoBatchByCsnDelegate = AddressOf Me.OnEndGetDistanceTipsLogNoBatchByCsn
        End If
        If (Me.onGetDistanceTipsLogNoBatchByCsnCompletedDelegate Is Nothing) Then
            Me.onGetDistanceTipsLogNoBatchByCsnCompletedDelegate = AddressOf Me.OnGetDistanceTipsLogNoBatchByCsnCompleted
        End If
        ' For example, csn 7 is boxed as {7}.
        MyBase.InvokeAsync(Me.onBeginGetDistanceTipsLogNoBatchByCsnDelegate, New Object() {csn}, Me.onEndGetDistanceTipsLogNoBatchByCsnDelegate, Me.onGetDistanceTipsLogNoBatchByCsnCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level member for the refresh operation, prefixed like the NoBatch members. It
    ''' forwards the request to the channel and returns the raw response message, so callers use
    ''' this name or the MainServiceSoap interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_DistanceTipsRefreshByCsn(ByVal request As DistanceTipsRefreshByCsnRequest) As DistanceTipsRefreshByCsnResponse Implements MainServiceSoap.DistanceTipsRefreshByCsn
        Return MyBase.Channel.DistanceTipsRefreshByCsn(request)
    End Function
    
End Class

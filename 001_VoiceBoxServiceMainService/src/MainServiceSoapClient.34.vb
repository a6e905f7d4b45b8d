' Wraps the MainServiceSoap SOAP contract as a WCF client and offers each operation in three
' calling styles: a blocking call, a Begin/End pair, and an event-based Async method. The
' flat-parameter overloads put csn and the other arguments into a request message's Body. They
' send it through the interface-typed member that forwards to MyBase.Channel, then unwrap the
' single string result from the response Body. Each Async method gives ClientBase.InvokeAsync
' three delegates. OnBegin unpacks an Object array and calls the flat Begin overload; OnEnd calls
' the string-returning End overload and boxes the result into a one-element array; OnCompleted
' converts the base event args into the operation's own completed args and raises its event. Each
' operation's delegate fields are filled on first use and then shared by every later Async call on
' the same client instance.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' End step that InvokeAsync runs once the UpdateGrouping call has finished. If
    ''' EndUpdateGrouping throws, ClientBase catches the exception and reports it as e.Error in the
    ''' completed handler, so it does not propagate from here. The string is wrapped at index 0
    ''' because InvokeAsync carries results as an Object array.
    ''' </summary>
    Private Function OnEndUpdateGrouping(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndUpdateGrouping(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Receives the state that ClientBase posts after the end step. The post goes through the
    ''' AsyncOperation that InvokeAsync created for the call, so the handler runs on the
    ''' synchronization context that was current when UpdateGroupingAsync was called, such as the UI
    ''' thread in a forms application or a pool thread otherwise.
    ''' </summary>
    Private Sub OnUpdateGroupingCompleted(ByVal state As Object)
        ' UpdateGroupingCompletedEvent is the hidden backing field that VB creates for the
        ' UpdateGroupingCompleted event. Testing it skips building the args when nobody has
        ' subscribed, so in that case the result of the call is simply dropped.
        If (Not (Me.UpdateGroupingCompletedEvent) Is Nothing) Then
            ' The posted state is always the base InvokeAsyncCompletedEventArgs, so this cast
            ' holds. When the end step threw, Error is set and Results is Nothing.
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Copies the results, error, cancellation flag and user state into the
            ' operation-specific args, so handlers get a typed view of the same outcome.
            RaiseEvent UpdateGroupingCompleted(Me, New UpdateGroupingCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Form without user state. Because Nothing is passed, handlers cannot use e.UserState to tell
    ''' overlapping UpdateGrouping calls apart.
    ''' </summary>
    Public Overloads Sub UpdateGroupingAsync(ByVal csn As Integer, ByVal updateId As Integer, ByVal oldParentId As Integer, ByVal newParentId As Integer, ByVal updateType As Integer)
        Me.UpdateGroupingAsync(csn, updateId, oldParentId, newParentId, updateType, Nothing)
    End Sub
    
    Public Overloads Sub UpdateGroupingAsync(ByVal csn As Integer, ByVal updateId As Integer, ByVal oldParentId As Integer, ByVal newParentId As Integer, ByVal updateType As Integer, ByVal userState As Object)
        ' The begin, end and completed delegates are created only the first time and then cached,
        ' so repeated calls reuse the same instances. All three must be set before InvokeAsync
        ' runs.
        If (Me.onBeginUpdateGroupingDelegate Is Nothing) Then
            Me.onBeginUpdateGroupingDelegate = AddressOf Me.OnBeginUpdateGrouping
        End If
        If (Me.onEndUpdateGroupingDelegate Is Nothing) Then
            Me.onEndUpdateGroupingDelegate = AddressOf Me.OnEndUpdateGrouping
        End If
        If (Me.onUpdateGroupingCompletedDelegate Is Nothing) Then
            Me.onUpdateGroupingCompletedDelegate = AddressOf Me.OnUpdateGroupingCompleted
        End If
        ' The five arguments are boxed into an Object array in the exact order that
        ' OnBeginUpdateGrouping reads them back by index. Reordering either side silently swaps
        ' values or breaks a cast. InvokeAsync returns immediately, and the outcome arrives only
        ' through the UpdateGroupingCompleted event.
        MyBase.InvokeAsync(Me.onBeginUpdateGroupingDelegate, New Object() {csn, updateId, oldParentId, newParentId, updateType}, Me.onEndUpdateGroupingDelegate, Me.onUpdateGroupingCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Implements the contract member by passing the whole request message straight to
    ''' MyBase.Channel. The EditorBrowsable Advanced attribute keeps this message-level form out of
    ''' normal IntelliSense listings in favour of the flat overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BatchVehicleRegInfoImport(ByVal request As VoiceBoxService.MainService.BatchVehicleRegInfoImportRequest) As VoiceBoxService.MainService.BatchVehicleRegInfoImportResponse Implements VoiceBoxService.MainService.MainServiceSoap.BatchVehicleRegInfoImport
        Return MyBase.Channel.BatchVehicleRegInfoImport(request)
    End Function
    
    ''' <summary>
    ''' Blocking call. It builds a fresh request message, sets csn and urlStr on its Body, and waits
    ''' for the service reply before returning the string result.
    ''' </summary>
    Public Function BatchVehicleRegInfoImport(ByVal csn As Integer, ByVal urlStr As String) As String
        Dim inValue As VoiceBoxService.MainService.BatchVehicleRegInfoImportRequest = New VoiceBoxService.MainService.BatchVehicleRegInfoImportRequest()
        inValue.Body = New VoiceBoxService.MainService.BatchVehicleRegInfoImportRequestBody()
        inValue.Body.csn = csn
        inValue.Body.urlStr = urlStr
        ' Casting Me to MainServiceSoap routes the call to the interface implementation above
        ' instead of back into this same-named overload, which is how the request reaches the
        ' channel.
        Dim retVal As VoiceBoxService.MainService.BatchVehicleRegInfoImportResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).BatchVehicleRegInfoImport(inValue)
        ' Assumes the reply carries a Body. A reply without one raises a NullReferenceException at
        ' this point instead of returning Nothing.
        Return retVal.Body.BatchVehicleRegInfoImportResult
    End Function
    
    ''' <summary>
    ''' Starts the call on the channel and returns at once. The returned IAsyncResult must later be
    ''' passed to the matching End method, and callback fires when the reply or a fault is ready.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginBatchVehicleRegInfoImport(ByVal request As VoiceBoxService.MainService.BatchVehicleRegInfoImportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginBatchVehicleRegInfoImport
        Return MyBase.Channel.BeginBatchVehicleRegInfoImport(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the same request message as the blocking overload, then calls the message-level Begin
    ''' through the interface. asyncState comes back as AsyncState on the returned IAsyncResult and
    ''' is not read by this class.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginBatchVehicleRegInfoImport(ByVal csn As Integer, ByVal urlStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.BatchVehicleRegInfoImportRequest = New VoiceBoxService.MainService.BatchVehicleRegInfoImportRequest()
        inValue.Body = New VoiceBoxService.MainService.BatchVehicleRegInfoImportRequestBody()
        inValue.Body.csn = csn
        inValue.Body.urlStr = urlStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginBatchVehicleRegInfoImport(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The interface's End member has this longer name because the plain
    ''' EndBatchVehicleRegInfoImport name is taken by the string-returning overload. That overload
    ''' has the same IAsyncResult parameter, and VB cannot overload on return type alone.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndBatchVehicleRegInfoImport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.BatchVehicleRegInfoImportResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndBatchVehicleRegInfoImport
        Return MyBase.Channel.EndBatchVehicleRegInfoImport(result)
    End Function
    
    ''' <summary>
    ''' Completes a call started by either Begin overload and unwraps the reply to its string.
    ''' Called before the reply has arrived, it waits; any fault or communication error from the
    ''' call is rethrown here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndBatchVehicleRegInfoImport(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.BatchVehicleRegInfoImportResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndBatchVehicleRegInfoImport(result)
        Return retVal.Body.BatchVehicleRegInfoImportResult
    End Function
    
    ''' <summary>
    ''' Begin step for InvokeAsync. Index 0 must hold an Integer and index 1 a String, matching the
    ''' array that BatchVehicleRegInfoImportAsync builds. Option Strict On is why the explicit CType
    ''' from Object is needed.
    ''' </summary>
    Private Function OnBeginBatchVehicleRegInfoImport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim urlStr As String = CType(inValues(1),String)
        Return Me.BeginBatchVehicleRegInfoImport(csn, urlStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End step for InvokeAsync. An exception raised here is captured by ClientBase and reported
    ''' through the completed event's Error, not thrown to whoever called the Async method.
    ''' </summary>
    Private Function OnEndBatchVehicleRegInfoImport(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndBatchVehicleRegInfoImport(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnBatchVehicleRegInfoImportCompleted(ByVal state As Object)
        ' When no handler is attached to BatchVehicleRegInfoImportCompleted, nothing is raised and
        ' the outcome is discarded.
        If (Not (Me.BatchVehicleRegInfoImportCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent BatchVehicleRegInfoImportCompleted(Me, New BatchVehicleRegInfoImportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same as the three-argument form with no user state attached.
    ''' </summary>
    Public Overloads Sub BatchVehicleRegInfoImportAsync(ByVal csn As Integer, ByVal urlStr As String)
        Me.BatchVehicleRegInfoImportAsync(csn, urlStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Binds the three delegates if needed, then queues the call. For example, csn 7 and urlStr "x"
    ''' become the array {7, "x"}, which OnBeginBatchVehicleRegInfoImport reads back as inValues(0)
    ''' and inValues(1).
    ''' </summary>
    Public Overloads Sub BatchVehicleRegInfoImportAsync(ByVal csn As Integer, ByVal urlStr As String, ByVal userState As Object)
        If (Me.onBeginBatchVehicleRegInfoImportDelegate Is Nothing) Then
            Me.onBeginBatchVehicleRegInfoImportDelegate = AddressOf Me.OnBeginBatchVehicleRegInfoImport
        End If
        If (Me.onEndBatchVehicleRegInfoImportDelegate Is Nothing) Then
            Me.onEndBatchVehicleRegInfoImportDelegate = AddressOf Me.OnEndBatchVehicleRegInfoImport
        End If
        If (Me.onBatchVehicleRegInfoImportCompletedDelegate Is Nothing) Then
            Me.onBatchVehicleRegInfoImportCompletedDelegate = AddressOf Me.OnBatchVehicleRegInfoImportCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginBatchVehicleRegInfoImportDelegate, New Object() {csn, urlStr}, Me.onEndBatchVehicleRegInfoImportDelegate, Me.onBatchVehicleRegInfoImportCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level contract member for BatchVehicleInfoImport. It takes the same csn and urlStr
    ''' inputs as BatchVehicleRegInfoImport, but it has its own request, response and Body types, so
    ''' the two operations' messages cannot be interchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BatchVehicleInfoImport(ByVal request As VoiceBoxService.MainService.BatchVehicleInfoImportRequest) As VoiceBoxService.MainService.BatchVehicleInfoImportResponse Implements VoiceBoxService.MainService.MainServiceSoap.BatchVehicleInfoImport
        Return MyBase.Channel.BatchVehicleInfoImport(request)
    End Function
    
    ''' <summary>
    ''' Blocking call. The returned string is the BatchVehicleInfoImportResult value from the reply
    ''' Body, passed through unchanged.
    ''' </summary>
    Public Function BatchVehicleInfoImport(ByVal csn As Integer, ByVal urlStr As String) As String
        Dim inValue As VoiceBoxService.MainService.BatchVehicleInfoImportRequest = New VoiceBoxService.MainService.BatchVehicleInfoImportRequest()
        inValue.Body = New VoiceBoxService.MainService.BatchVehicleInfoImportRequestBody()
        inValue.Body.csn = csn
        inValue.Body.urlStr = urlStr
        ' Goes through the interface cast so that the message-level member, not this overload,
        ' performs the channel call.
        Dim retVal As VoiceBoxService.MainService.BatchVehicleInfoImportResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).BatchVehicleInfoImport(inValue)
        Return retVal.Body.BatchVehicleInfoImportResult
    End Function
    
    ''' <summary>
    ''' Message-level Begin that forwards request, callback and asyncState to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginBatchVehicleInfoImport(ByVal request As VoiceBoxService.MainService.BatchVehicleInfoImportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginBatchVehicleInfoImport
        Return MyBase.Channel.BeginBatchVehicleInfoImport(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Flat Begin overload. The message is fully built before the call starts, so later changes to
    ''' the caller's variables do not affect what is sent.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginBatchVehicleInfoImport(ByVal csn As Integer, ByVal urlStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.BatchVehicleInfoImportRequest = New VoiceBoxService.MainService.BatchVehicleInfoImportRequest()
        inValue.Body = New VoiceBoxService.MainService.BatchVehicleInfoImportRequestBody()
        inValue.Body.csn = csn
        inValue.Body.urlStr = urlStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginBatchVehicleInfoImport(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Named apart from EndBatchVehicleInfoImport for the same reason as the other End members: the
    ''' plain name already belongs to the string-returning overload with the same parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndBatchVehicleInfoImport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.BatchVehicleInfoImportResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndBatchVehicleInfoImport
        Return MyBase.Channel.EndBatchVehicleInfoImport(result)
    End Function
    
    ''' <summary>
    ''' Unwraps the reply from the message-level End above to its single string result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndBatchVehicleInfoImport(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.BatchVehicleInfoImportResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndBatchVehicleInfoImport(result)
        Return retVal.Body.BatchVehicleInfoImportResult
    End Function
    
    ''' <summary>
    ''' Unpacks the Integer at index 0 and the String at index 1, which BatchVehicleInfoImportAsync
    ''' placed there, and starts the flat Begin call.
    ''' </summary>
    Private Function OnBeginBatchVehicleInfoImport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim urlStr As String = CType(inValues(1),String)
        Return Me.BeginBatchVehicleInfoImport(csn, urlStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Boxes the string result at index 0 for InvokeAsync, which later hands the array to
    ''' OnBatchVehicleInfoImportCompleted as e.Results.
    ''' </summary>
    Private Function OnEndBatchVehicleInfoImport(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndBatchVehicleInfoImport(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Builds BatchVehicleInfoImportCompletedEventArgs only when the event has at least one
    ''' handler.
    ''' </summary>
    Private Sub OnBatchVehicleInfoImportCompleted(ByVal state As Object)
        If (Not (Me.BatchVehicleInfoImportCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent BatchVehicleInfoImportCompleted(Me, New BatchVehicleInfoImportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same as the three-argument form with no user state.
    ''' </summary>
    Public Overloads Sub BatchVehicleInfoImportAsync(ByVal csn As Integer, ByVal urlStr As String)
        Me.BatchVehicleInfoImportAsync(csn, urlStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Delegates are bound once per client instance and reused. The argument array order {csn,
    ''' urlStr} must stay in step with OnBeginBatchVehicleInfoImport.
    ''' </summary>
    Public Overloads Sub BatchVehicleInfoImportAsync(ByVal csn As Integer, ByVal urlStr As String, ByVal userState As Object)
        If (Me.onBeginBatchVehicleInfoImportDelegate Is Nothing) Then
            Me.onBeginBatchVehicleInfoImportDelegate = AddressOf Me.OnBeginBatchVehicleInfoImport
        End If
        If (Me.onEndBatchVehicleInfoImportDelegate Is Nothing) Then
            Me.onEndBatchVehicleInfoImportDelegate = AddressOf Me.OnEndBatchVehicleInfoImport
        End If
        If (Me.onBatchVehicleInfoImportCompletedDelegate Is Nothing) Then
            Me.onBatchVehicleInfoImportCompletedDelegate = AddressOf Me.OnBatchVehicleInfoImportCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginBatchVehicleInfoImportDelegate, New Object() {csn, urlStr}, Me.onEndBatchVehicleInfoImportDelegate, Me.onBatchVehicleInfoImportCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level GetDriverWorkLogList; passes the request straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetDriverWorkLogList(ByVal request As VoiceBoxService.MainService.GetDriverWorkLogListRequest) As VoiceBoxService.MainService.GetDriverWorkLogListResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetDriverWorkLogList
        Return MyBase.Channel.GetDriverWorkLogList(request)
    End Function
    
    ''' <summary>
    ''' Blocking call that sends csn, tidList and the ustartTime/uendTime pair. The values are
    ''' copied into the Body as given; nothing here checks that ustartTime is not after uendTime, or
    ''' checks the contents of tidList.
    ''' </summary>
    Public Function GetDriverWorkLogList(ByVal csn As Integer, ByVal tidList As String, ByVal ustartTime As ULong, ByVal uendTime As ULong) As String
        Dim inValue As VoiceBoxService.MainService.GetDriverWorkLogListRequest = New VoiceBoxService.MainService.GetDriverWorkLogListRequest()
        inValue.Body = New VoiceBoxService.MainService.GetDriverWorkLogListRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.ustartTime = ustartTime
        inValue.Body.uendTime = uendTime
        ' The interface cast sends the call through the message-level implementation to
        ' MyBase.Channel.
        Dim retVal As VoiceBoxService.MainService.GetDriverWorkLogListResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetDriverWorkLogList(inValue)
        ' Returns the GetDriverWorkLogListResult string from the reply Body. As with the other
        ' operations, a reply without a Body raises a NullReferenceException.
        Return retVal.Body.GetDriverWorkLogListResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetDriverWorkLogList(ByVal request As VoiceBoxService.MainService.GetDriverWorkLogListRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetDriverWorkLogList
        Return MyBase.Channel.BeginGetDriverWorkLogList(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the four-field request message before starting the call, then defers to the
    ''' message-level Begin.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetDriverWorkLogList(ByVal csn As Integer, ByVal tidList As String, ByVal ustartTime As ULong, ByVal uendTime As ULong, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetDriverWorkLogListRequest = New VoiceBoxService.MainService.GetDriverWorkLogListRequest()
        inValue.Body = New VoiceBoxService.MainService.GetDriverWorkLogListRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.ustartTime = ustartTime
        inValue.Body.uendTime = uendTime
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetDriverWorkLogList(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Uses the longer name because EndGetDriverWorkLogList with the same parameter already returns
    ''' String.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetDriverWorkLogList(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetDriverWorkLogListResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetDriverWorkLogList
        Return MyBase.Channel.EndGetDriverWorkLogList(result)
    End Function
    
    ''' <summary>
    ''' Finishes a call started by either Begin overload and returns its string result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetDriverWorkLogList(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetDriverWorkLogListResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetDriverWorkLogList(result)
        Return retVal.Body.GetDriverWorkLogListResult
    End Function
    
    ''' <summary>
    ''' Reads four boxed values back by position: 0 as Integer, 1 as String, and 2 and 3 as ULong.
    ''' GetDriverWorkLogListAsync boxes the two times as ULong, so these conversions return the same
    ''' values that were passed in.
    ''' </summary>
    Private Function OnBeginGetDriverWorkLogList(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim ustartTime As ULong = CType(inValues(2),ULong)
        Dim uendTime As ULong = CType(inValues(3),ULong)
        Return Me.BeginGetDriverWorkLogList(csn, tidList, ustartTime, uendTime, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the string at index 0, the only slot of the results array.
    ''' </summary>
    Private Function OnEndGetDriverWorkLogList(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetDriverWorkLogList(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetDriverWorkLogListCompleted only when a handler is attached, passing through the
    ''' error and cancellation state from ClientBase.
    ''' </summary>
    Private Sub OnGetDriverWorkLogListCompleted(ByVal state As Object)
        If (Not (Me.GetDriverWorkLogListCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetDriverWorkLogListCompleted(Me, New GetDriverWorkLogListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same as the five-argument form with no user state.
    ''' </summary>
    Public Overloads Sub GetDriverWorkLogListAsync(ByVal csn As Integer, ByVal tidList As String, ByVal ustartTime As ULong, ByVal uendTime As ULong)
        Me.GetDriverWorkLogListAsync(csn, tidList, ustartTime, uendTime, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily binds the begin, end and completed delegates for this operation. Afterwards the same
    ''' instances serve every later call on this client.
    ''' </summary>
    Public Overloads Sub GetDriverWorkLogListAsync(ByVal csn As Integer, ByVal tidList As String, ByVal ustartTime As ULong, ByVal uendTime As ULong, ByVal userState As Object)
        If (Me.onBeginGetDriverWorkLogListDelegate Is Nothing) Then
            Me.onBeginGetDriverWorkLogListDelegate = AddressOf Me.OnBeginGetDriverWorkLogList
        End If
        If (Me.onEndGetDriverWorkLogListDelegate Is Nothing) Then
            Me.onEndGetDriverWorkLogListDelegate = AddressOf Me.OnEndGetDriverWorkLogList
        End If
        If (Me.onGetDriverWorkLogListCompletedDelegate Is Nothing) Then
            Me.onGetDriverWorkLogListCompletedDelegate = AddressOf Me.OnGetDriverWorkLogListCompleted
        End If
        ' For example, GetDriverWorkLogListAsync(3, "t1", 100UL, 200UL) queues {3, "t1", 100UL,
        ' 200UL}, and OnBeginGetDriverWorkLogList reads 100UL at index 2 and 200UL at index 3.
        MyBase.InvokeAsync(Me.onBeginGetDriverWorkLogListDelegate, New Object() {csn, tidList, ustartTime, uendTime}, Me.onEndGetDriverWorkLogListDelegate, Me.onGetDriverWorkLogListCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level GetLineSettings; passes the request to the channel and returns its response
    ''' message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetLineSettings(ByVal request As VoiceBoxService.MainService.GetLineSettingsRequest) As VoiceBoxService.MainService.GetLineSettingsResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetLineSettings
        Return MyBase.Channel.GetLineSettings(request)
    End Function
    
    ''' <summary>
    ''' Blocking call that sends csn and vsn and returns the GetLineSettingsResult string from the
    ''' reply Body.
    ''' </summary>
    Public Function GetLineSettings(ByVal csn As Integer, ByVal vsn As Integer) As String
        Dim inValue As VoiceBoxService.MainService.GetLineSettingsRequest = New VoiceBoxService.MainService.GetLineSettingsRequest()
        inValue.Body = New VoiceBoxService.MainService.GetLineSettingsRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsn = vsn
        ' The cast to MainServiceSoap selects the message-level member instead of this two-Integer
        ' overload.
        Dim retVal As VoiceBoxService.MainService.GetLineSettingsResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetLineSettings(inValue)
        Return retVal.Body.GetLineSettingsResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetLineSettings(ByVal request As VoiceBoxService.MainService.GetLineSettingsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetLineSettings
        Return MyBase.Channel.BeginGetLineSettings(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packs csn and vsn into a new request message, then starts the call; the caller keeps the
    ''' IAsyncResult for EndGetLineSettings.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetLineSettings(ByVal csn As Integer, ByVal vsn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetLineSettingsRequest = New VoiceBoxService.MainService.GetLineSettingsRequest()
        inValue.Body = New VoiceBoxService.MainService.GetLineSettingsRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsn = vsn
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetLineSettings(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The interface End member uses this name so that EndGetLineSettings can return String for the
    ''' same IAsyncResult parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetLineSettings(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetLineSettingsResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetLineSettings
        Return MyBase.Channel.EndGetLineSettings(result)
    End Function
    
    ''' <summary>
    ''' Unwraps the reply from the message-level End above to its single string result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetLineSettings(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetLineSettingsResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetLineSettings(result)
        Return retVal.Body.GetLineSettingsResult
    End Function
    
    ''' <summary>
    ''' Both inputs are Integers, so swapping indexes 0 and 1 would still cast successfully but
    ''' would silently exchange csn and vsn. The order must match the array in GetLineSettingsAsync.
    ''' </summary>
    Private Function OnBeginGetLineSettings(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim vsn As Integer = CType(inValues(1),Integer)
        Return Me.BeginGetLineSettings(csn, vsn, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End step for InvokeAsync; the one-element array becomes e.Results in
    ''' OnGetLineSettingsCompleted.
    ''' </summary>
    Private Function OnEndGetLineSettings(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetLineSettings(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Runs on the synchronization context captured when GetLineSettingsAsync was called, and
    ''' raises the event only when it has a handler.
    ''' </summary>
    Private Sub OnGetLineSettingsCompleted(ByVal state As Object)
        If (Not (Me.GetLineSettingsCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetLineSettingsCompleted(Me, New GetLineSettingsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same as the three-argument form with no user state.
    ''' </summary>
    Public Overloads Sub GetLineSettingsAsync(ByVal csn As Integer, ByVal vsn As Integer)
        Me.GetLineSettingsAsync(csn, vsn, Nothing)
    End Sub
    
    ''' <summary>
    ''' Binds the delegates on first use, then queues the call. csn 1 and vsn 2 travel as {1, 2} and
    ''' come back out at inValues(0) and inValues(1).
    ''' </summary>
    Public Overloads Sub GetLineSettingsAsync(ByVal csn As Integer, ByVal vsn As Integer, ByVal userState As Object)
        If (Me.onBeginGetLineSettingsDelegate Is Nothing) Then
            Me.onBeginGetLineSettingsDelegate = AddressOf Me.OnBeginGetLineSettings
        End If
        If (Me.onEndGetLineSettingsDelegate Is Nothing) Then
            Me.onEndGetLineSettingsDelegate = AddressOf Me.OnEndGetLineSettings
        End If
        If (Me.onGetLineSettingsCompletedDelegate Is Nothing) Then
            Me.onGetLineSettingsCompletedDelegate = AddressOf Me.OnGetLineSettingsCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginGetLineSettingsDelegate, New Object() {csn, vsn}, Me.onEndGetLineSettingsDelegate, Me.onGetLineSettingsCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level GetPointSettings, forwarded to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetPointSettings(ByVal request As VoiceBoxService.MainService.GetPointSettingsRequest) As VoiceBoxService.MainService.GetPointSettingsResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetPointSettings
        Return MyBase.Channel.GetPointSettings(request)
    End Function
    
    ''' <summary>
    ''' Same csn and vsn inputs as GetLineSettings, but it sends a GetPointSettingsRequest and
    ''' returns GetPointSettingsResult.
    ''' </summary>
    Public Function GetPointSettings(ByVal csn As Integer, ByVal vsn As Integer) As String
        Dim inValue As VoiceBoxService.MainService.GetPointSettingsRequest = New VoiceBoxService.MainService.GetPointSettingsRequest()
        inValue.Body = New VoiceBoxService.MainService.GetPointSettingsRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsn = vsn
        ' Routed through the interface so that the message-level member performs the channel call.
        Dim retVal As VoiceBoxService.MainService.GetPointSettingsResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetPointSettings(inValue)
        Return retVal.Body.GetPointSettingsResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetPointSettings(ByVal request As VoiceBoxService.MainService.GetPointSettingsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetPointSettings
        Return MyBase.Channel.BeginGetPointSettings(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the request message, then starts the call through the interface-typed Begin.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetPointSettings(ByVal csn As Integer, ByVal vsn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetPointSettingsRequest = New VoiceBoxService.MainService.GetPointSettingsRequest()
        inValue.Body = New VoiceBoxService.MainService.GetPointSettingsRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsn = vsn
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetPointSettings(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Named apart from EndGetPointSettings, which keeps the plain name for the string-returning
    ''' form with the same parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetPointSettings(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetPointSettingsResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetPointSettings
        Return MyBase.Channel.EndGetPointSettings(result)
    End Function
    
    ''' <summary>
    ''' Completes a call started by either BeginGetPointSettings overload; it waits if the reply has
    ''' not yet arrived.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetPointSettings(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetPointSettingsResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetPointSettings(result)
        Return retVal.Body.GetPointSettingsResult
    End Function
    
    ''' <summary>
    ''' Like OnBeginGetLineSettings, indexes 0 and 1 are both Integers, so their order relative to
    ''' GetPointSettingsAsync must be kept by hand.
    ''' </summary>
    Private Function OnBeginGetPointSettings(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim vsn As Integer = CType(inValues(1),Integer)
        Return Me.BeginGetPointSettings(csn, vsn, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Boxes the string result at index 0 for InvokeAsync.
    ''' </summary>
    Private Function OnEndGetPointSettings(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetPointSettings(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Only builds GetPointSettingsCompletedEventArgs when a handler is attached to the event.
    ''' </summary>
    Private Sub OnGetPointSettingsCompleted(ByVal state As Object)
        If (Not (Me.GetPointSettingsCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetPointSettingsCompleted(Me, New GetPointSettingsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub GetPointSettingsAsync(ByVal csn As Integer, ByVal vsn As Integer)
        Me.GetPointSettingsAsync(csn, vsn, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the three delegates on first use, then queues {csn, vsn} with the caller's userState,
    ''' which handlers see as e.UserState.
    ''' </summary>
    Public Overloads Sub GetPointSettingsAsync(ByVal csn As Integer, ByVal vsn As Integer, ByVal userState As Object)
        If (Me.onBeginGetPointSettingsDelegate Is Nothing) Then
            Me.onBeginGetPointSettingsDelegate = AddressOf Me.OnBeginGetPointSettings
        End If
        If (Me.onEndGetPointSettingsDelegate Is Nothing) Then
            Me.onEndGetPointSettingsDelegate = AddressOf Me.OnEndGetPointSettings
        End If
        If (Me.onGetPointSettingsCompletedDelegate Is Nothing) Then
            Me.onGetPointSettingsCompletedDelegate = AddressOf Me.OnGetPointSettingsCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginGetPointSettingsDelegate, New Object() {csn, vsn}, Me.onEndGetPointSettingsDelegate, Me.onGetPointSettingsCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level GetZoneSettings, forwarded to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetZoneSettings(ByVal request As VoiceBoxService.MainService.GetZoneSettingsRequest) As VoiceBoxService.MainService.GetZoneSettingsResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetZoneSettings
        Return MyBase.Channel.GetZoneSettings(request)
    End Function
    
    ''' <summary>
    ''' Blocking call with the same csn and vsn inputs as the line and point settings calls, using
    ''' the zone-specific request and response types.
    ''' </summary>
    Public Function GetZoneSettings(ByVal csn As Integer, ByVal vsn As Integer) As String
        Dim inValue As VoiceBoxService.MainService.GetZoneSettingsRequest = New VoiceBoxService.MainService.GetZoneSettingsRequest()
        inValue.Body = New VoiceBoxService.MainService.GetZoneSettingsRequestBody()
        inValue.Body.csn = csn
        inValue.Body.vsn = vsn
        ' The cast routes the call through the message-level implementation to MyBase.Channel.
        Dim retVal As VoiceBoxService.MainService.GetZoneSettingsResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetZoneSettings(inValue)
        ' Returns GetZoneSettingsResult from the reply Body; a reply without a Body raises a
        ' NullReferenceException here.
        Return retVal.Body.GetZoneSettingsResult
    End Function
    
End Class

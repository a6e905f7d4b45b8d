' Wraps several SOAP operations of the MainServiceSoap contract so callers can pass plain
' arguments and get a plain string back, in three calling styles: blocking, Begin/End, and
' event-based Async. Each blocking or Begin method packs its arguments into a new request message
' and Body, then dispatches through the interface member, which forwards the message to the
' ClientBase channel. Each End method reverses this by pulling the result string out of the
' response Body. The Async methods drive those same Begin and End methods through
' ClientBase.InvokeAsync, using cached delegates and an object array whose element order must
' match the indices the OnBegin handlers read. Completion is reported by raising a per-operation
' Completed event that carries the result, any error, the cancellation flag and the caller's user
' state.
Option Strict On
Option Explicit On


Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Each call builds a new request and Body, so no message object is shared between overlapping
    ''' calls. The cast to MainServiceSoap selects the interface member that takes the whole request
    ''' message, not this argument overload. The IAsyncResult it returns must later be passed to
    ''' EndFiveDataAddCategoryCode on this client. The callback and asyncState values are handed to
    ''' the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataAddCategoryCode(ByVal csn As Integer, ByVal categoryStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.FiveDataAddCategoryCodeRequest = New VoiceBoxService.MainService.FiveDataAddCategoryCodeRequest
        inValue.Body = New VoiceBoxService.MainService.FiveDataAddCategoryCodeRequestBody
        inValue.Body.csn = csn
        inValue.Body.categoryStr = categoryStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginFiveDataAddCategoryCode(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Explicit interface implementation kept under a different public name, so the class can also
    ''' expose an EndFiveDataAddCategoryCode that takes the same parameter but returns a String. It
    ''' completes the channel call started by the matching Begin and returns the full response
    ''' message. A fault or communication failure surfaces as an exception when the result is ended
    ''' here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndFiveDataAddCategoryCode(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataAddCategoryCodeResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndFiveDataAddCategoryCode
        Return MyBase.Channel.EndFiveDataAddCategoryCode(result)
    End Function
    
    ''' <summary>
    ''' Returns only the result string. The cast to MainServiceSoap routes the call to the interface
    ''' implementation above; calling EndFiveDataAddCategoryCode on Me without the cast would bind
    ''' back to this same method and recurse. Reading the result assumes the response carries a
    ''' Body; if Body is Nothing, this line throws NullReferenceException.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndFiveDataAddCategoryCode(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.FiveDataAddCategoryCodeResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndFiveDataAddCategoryCode(result)
        Return retVal.Body.FiveDataAddCategoryCodeResult
    End Function
    
    ''' <summary>
    ''' Begin delegate handed to InvokeAsync. It unpacks the object array in the order
    ''' FiveDataAddCategoryCodeAsync built it: index 0 is the boxed csn and index 1 is the category
    ''' string. For example, {5, "X"} becomes csn 5 and categoryStr "X". If either side is
    ''' reordered, the arguments land in the wrong parameters.
    ''' </summary>
    Private Function OnBeginFiveDataAddCategoryCode(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim categoryStr As String = CType(inValues(1),String)
        Return Me.BeginFiveDataAddCategoryCode(csn, categoryStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End delegate for InvokeAsync. It ends the call through the String-returning End method and
    ''' wraps that one string in a one-element array, so the result sits at index 0 of the Results
    ''' that reach the completion callback. If ending the call throws, InvokeAsync reports the
    ''' exception as the completion error instead of returning Results.
    ''' </summary>
    Private Function OnEndFiveDataAddCategoryCode(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndFiveDataAddCategoryCode(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' InvokeAsync runs this completion callback through the synchronization context captured when
    ''' the Async method was called, passing an InvokeAsyncCompletedEventArgs as state. Checking the
    ''' event's backing field first skips the cast and the allocation when no handler is attached.
    ''' Otherwise the base arguments are copied into the operation-specific event args, so handlers
    ''' see the results, error, cancellation flag and user state.
    ''' </summary>
    Private Sub OnFiveDataAddCategoryCodeCompleted(ByVal state As Object)
        If (Not (Me.FiveDataAddCategoryCodeCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent FiveDataAddCategoryCodeCompleted(Me, New FiveDataAddCategoryCodeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload with no user state. CType(Nothing, Object) makes the call bind to the
    ''' three-parameter overload, and the completion event then reports Nothing as UserState.
    ''' </summary>
    Public Overloads Sub FiveDataAddCategoryCodeAsync(ByVal csn As Integer, ByVal categoryStr As String)
        Me.FiveDataAddCategoryCodeAsync(csn, categoryStr, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Starts the operation without blocking and reports the outcome through
    ''' FiveDataAddCategoryCodeCompleted. The three delegates are created on the first call and
    ''' reused by every later call on the same client instance.
    ''' </summary>
    Public Overloads Sub FiveDataAddCategoryCodeAsync(ByVal csn As Integer, ByVal categoryStr As String, ByVal userState As Object)
        If (Me.onBeginFiveDataAddCategoryCodeDelegate Is Nothing) Then
            Me.onBeginFiveDataAddCategoryCodeDelegate = AddressOf Me.OnBeginFiveDataAddCategoryCode
        End If
        If (Me.onEndFiveDataAddCategoryCodeDelegate Is Nothing) Then
            Me.onEndFiveDataAddCategoryCodeDelegate = AddressOf Me.OnEndFiveDataAddCategoryCode
        End If
        If (Me.onFiveDataAddCategoryCodeCompletedDelegate Is Nothing) Then
            Me.onFiveDataAddCategoryCodeCompletedDelegate = AddressOf Me.OnFiveDataAddCategoryCodeCompleted
        End If
        ' Arguments travel as {csn, categoryStr}, and OnBeginFiveDataAddCategoryCode reads them
        ' back by position, so both places must change together. userState comes back unchanged in
        ' the completion event, which lets a caller tell overlapping calls apart.
        InvokeAsync(Me.onBeginFiveDataAddCategoryCodeDelegate, New Object() {csn, categoryStr}, Me.onEndFiveDataAddCategoryCodeDelegate, Me.onFiveDataAddCategoryCodeCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level interface member for the contract search, hidden from default IntelliSense
    ''' listings by the EditorBrowsable attribute. It passes the request straight to the channel and
    ''' returns the response message as it is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FiveDataContractSearch(ByVal request As VoiceBoxService.MainService.FiveDataContractSearchRequest) As VoiceBoxService.MainService.FiveDataContractSearchResponse Implements VoiceBoxService.MainService.MainServiceSoap.FiveDataContractSearch
        Return MyBase.Channel.FiveDataContractSearch(request)
    End Function
    
    ''' <summary>
    ''' Blocking search. It wraps csn, projName and bladeModel in a new request Body, sends the
    ''' request through the interface member above, and waits for the response, returning only its
    ''' result string. Null strings go into the Body as they are, because this method does no
    ''' checking of its own.
    ''' </summary>
    Public Function FiveDataContractSearch(ByVal csn As Integer, ByVal projName As String, ByVal bladeModel As String) As String
        Dim inValue As VoiceBoxService.MainService.FiveDataContractSearchRequest = New VoiceBoxService.MainService.FiveDataContractSearchRequest
        inValue.Body = New VoiceBoxService.MainService.FiveDataContractSearchRequestBody
        inValue.Body.csn = csn
        inValue.Body.projName = projName
        inValue.Body.bladeModel = bladeModel
        Dim retVal As VoiceBoxService.MainService.FiveDataContractSearchResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).FiveDataContractSearch(inValue)
        Return retVal.Body.FiveDataContractSearchResult
    End Function
    
    ''' <summary>
    ''' Message-level Begin for the search. It forwards the request, callback and asyncState to the
    ''' channel, which starts the call and later gives callback an IAsyncResult to pass to an End
    ''' method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataContractSearch(ByVal request As VoiceBoxService.MainService.FiveDataContractSearchRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginFiveDataContractSearch
        Return MyBase.Channel.BeginFiveDataContractSearch(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the request the same way the blocking overload does, then uses the interface cast so
    ''' the message-level Begin above is called rather than this argument overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataContractSearch(ByVal csn As Integer, ByVal projName As String, ByVal bladeModel As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.FiveDataContractSearchRequest = New VoiceBoxService.MainService.FiveDataContractSearchRequest
        inValue.Body = New VoiceBoxService.MainService.FiveDataContractSearchRequestBody
        inValue.Body.csn = csn
        inValue.Body.projName = projName
        inValue.Body.bladeModel = bladeModel
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginFiveDataContractSearch(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Interface End for the search, kept under a separate name so the String-returning
    ''' EndFiveDataContractSearch can share its parameter list. It completes the channel call and
    ''' returns the whole response message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndFiveDataContractSearch(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataContractSearchResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndFiveDataContractSearch
        Return MyBase.Channel.EndFiveDataContractSearch(result)
    End Function
    
    ''' <summary>
    ''' Unwraps the search result string from the response Body. The IAsyncResult must come from a
    ''' BeginFiveDataContractSearch call on this same client.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndFiveDataContractSearch(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.FiveDataContractSearchResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndFiveDataContractSearch(result)
        Return retVal.Body.FiveDataContractSearchResult
    End Function
    
    ''' <summary>
    ''' Unpacks the three positions that FiveDataContractSearchAsync stores: 0 is csn, 1 is projName
    ''' and 2 is bladeModel. For FiveDataContractSearchAsync(12, "P", "M"), the array is {12, "P",
    ''' "M"} and this becomes BeginFiveDataContractSearch(12, "P", "M", callback, asyncState).
    ''' </summary>
    Private Function OnBeginFiveDataContractSearch(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim projName As String = CType(inValues(1),String)
        Dim bladeModel As String = CType(inValues(2),String)
        Return Me.BeginFiveDataContractSearch(csn, projName, bladeModel, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Places the search result string at index 0 of a one-element array, which is the shape
    ''' InvokeAsync passes on to OnFiveDataContractSearchCompleted as e.Results.
    ''' </summary>
    Private Function OnEndFiveDataContractSearch(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndFiveDataContractSearch(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises FiveDataContractSearchCompleted only when a handler is attached, copying the base
    ''' completion arguments into the search-specific event args type.
    ''' </summary>
    Private Sub OnFiveDataContractSearchCompleted(ByVal state As Object)
        If (Not (Me.FiveDataContractSearchCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent FiveDataContractSearchCompleted(Me, New FiveDataContractSearchCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Search overload with no user state; the completion event reports Nothing as UserState.
    ''' </summary>
    Public Overloads Sub FiveDataContractSearchAsync(ByVal csn As Integer, ByVal projName As String, ByVal bladeModel As String)
        Me.FiveDataContractSearchAsync(csn, projName, bladeModel, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' The three search delegates are created once per client and then reused. The array built
    ''' below must keep csn, projName and bladeModel at indices 0, 1 and 2, because
    ''' OnBeginFiveDataContractSearch reads them at those positions.
    ''' </summary>
    Public Overloads Sub FiveDataContractSearchAsync(ByVal csn As Integer, ByVal projName As String, ByVal bladeModel As String, ByVal userState As Object)
        If (Me.onBeginFiveDataContractSearchDelegate Is Nothing) Then
            Me.onBeginFiveDataContractSearchDelegate = AddressOf Me.OnBeginFiveDataContractSearch
        End If
        If (Me.onEndFiveDataContractSearchDelegate Is Nothing) Then
            Me.onEndFiveDataContractSearchDelegate = AddressOf Me.OnEndFiveDataContractSearch
        End If
        If (Me.onFiveDataContractSearchCompletedDelegate Is Nothing) Then
            Me.onFiveDataContractSearchCompletedDelegate = AddressOf Me.OnFiveDataContractSearchCompleted
        End If
        InvokeAsync(Me.onBeginFiveDataContractSearchDelegate, New Object() {csn, projName, bladeModel}, Me.onEndFiveDataContractSearchDelegate, Me.onFiveDataContractSearchCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level interface member for contract deletion. It forwards the request to the channel
    ''' and returns the response message unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FiveDataContractDelete(ByVal request As VoiceBoxService.MainService.FiveDataContractDeleteRequest) As VoiceBoxService.MainService.FiveDataContractDeleteResponse Implements VoiceBoxService.MainService.MainServiceSoap.FiveDataContractDelete
        Return MyBase.Channel.FiveDataContractDelete(request)
    End Function
    
    ''' <summary>
    ''' Blocking delete. Its Body has two fields, csn and a single contractStr, the same shape the
    ''' Update and Add operations below use. Only the result string of the response is returned.
    ''' </summary>
    Public Function FiveDataContractDelete(ByVal csn As Integer, ByVal contractStr As String) As String
        Dim inValue As VoiceBoxService.MainService.FiveDataContractDeleteRequest = New VoiceBoxService.MainService.FiveDataContractDeleteRequest
        inValue.Body = New VoiceBoxService.MainService.FiveDataContractDeleteRequestBody
        inValue.Body.csn = csn
        inValue.Body.contractStr = contractStr
        Dim retVal As VoiceBoxService.MainService.FiveDataContractDeleteResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).FiveDataContractDelete(inValue)
        Return retVal.Body.FiveDataContractDeleteResult
    End Function
    
    ''' <summary>
    ''' Message-level Begin for deletion. The channel starts the call, and callback later receives
    ''' the IAsyncResult for EndFiveDataContractDelete.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataContractDelete(ByVal request As VoiceBoxService.MainService.FiveDataContractDeleteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginFiveDataContractDelete
        Return MyBase.Channel.BeginFiveDataContractDelete(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the two-field delete request, then starts it through the interface member so the
    ''' message-level Begin is the one that runs.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataContractDelete(ByVal csn As Integer, ByVal contractStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.FiveDataContractDeleteRequest = New VoiceBoxService.MainService.FiveDataContractDeleteRequest
        inValue.Body = New VoiceBoxService.MainService.FiveDataContractDeleteRequestBody
        inValue.Body.csn = csn
        inValue.Body.contractStr = contractStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginFiveDataContractDelete(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Interface End for deletion. It returns the full response message and throws here if the
    ''' service call failed.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndFiveDataContractDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataContractDeleteResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndFiveDataContractDelete
        Return MyBase.Channel.EndFiveDataContractDelete(result)
    End Function
    
    ''' <summary>
    ''' Extracts the delete result string. The cast to the interface is what keeps this method from
    ''' calling itself.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndFiveDataContractDelete(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.FiveDataContractDeleteResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndFiveDataContractDelete(result)
        Return retVal.Body.FiveDataContractDeleteResult
    End Function
    
    ''' <summary>
    ''' Reads index 0 as csn and index 1 as contractStr, matching the array {csn, contractStr} built
    ''' in FiveDataContractDeleteAsync.
    ''' </summary>
    Private Function OnBeginFiveDataContractDelete(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim contractStr As String = CType(inValues(1),String)
        Return Me.BeginFiveDataContractDelete(csn, contractStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the delete result as the only element of the Results array.
    ''' </summary>
    Private Function OnEndFiveDataContractDelete(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndFiveDataContractDelete(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Converts the base completion arguments into FiveDataContractDeleteCompletedEventArgs and
    ''' raises the event, skipping both steps when no handler is attached.
    ''' </summary>
    Private Sub OnFiveDataContractDeleteCompleted(ByVal state As Object)
        If (Not (Me.FiveDataContractDeleteCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent FiveDataContractDeleteCompleted(Me, New FiveDataContractDeleteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub FiveDataContractDeleteAsync(ByVal csn As Integer, ByVal contractStr As String)
        Me.FiveDataContractDeleteAsync(csn, contractStr, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based delete. The delegates are cached on first use, and userState is carried through
    ''' to the completion event.
    ''' </summary>
    Public Overloads Sub FiveDataContractDeleteAsync(ByVal csn As Integer, ByVal contractStr As String, ByVal userState As Object)
        If (Me.onBeginFiveDataContractDeleteDelegate Is Nothing) Then
            Me.onBeginFiveDataContractDeleteDelegate = AddressOf Me.OnBeginFiveDataContractDelete
        End If
        If (Me.onEndFiveDataContractDeleteDelegate Is Nothing) Then
            Me.onEndFiveDataContractDeleteDelegate = AddressOf Me.OnEndFiveDataContractDelete
        End If
        If (Me.onFiveDataContractDeleteCompletedDelegate Is Nothing) Then
            Me.onFiveDataContractDeleteCompletedDelegate = AddressOf Me.OnFiveDataContractDeleteCompleted
        End If
        ' InvokeAsync calls OnBeginFiveDataContractDelete with this array, then
        ' OnEndFiveDataContractDelete when the channel completes, and finally
        ' OnFiveDataContractDeleteCompleted with the combined outcome.
        InvokeAsync(Me.onBeginFiveDataContractDeleteDelegate, New Object() {csn, contractStr}, Me.onEndFiveDataContractDeleteDelegate, Me.onFiveDataContractDeleteCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level interface member for contract update. It forwards the request to the channel
    ''' unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FiveDataContractUpdate(ByVal request As VoiceBoxService.MainService.FiveDataContractUpdateRequest) As VoiceBoxService.MainService.FiveDataContractUpdateResponse Implements VoiceBoxService.MainService.MainServiceSoap.FiveDataContractUpdate
        Return MyBase.Channel.FiveDataContractUpdate(request)
    End Function
    
    ''' <summary>
    ''' Blocking update. It sends csn and contractStr in a new Body and returns the response's
    ''' result string.
    ''' </summary>
    Public Function FiveDataContractUpdate(ByVal csn As Integer, ByVal contractStr As String) As String
        Dim inValue As VoiceBoxService.MainService.FiveDataContractUpdateRequest = New VoiceBoxService.MainService.FiveDataContractUpdateRequest
        inValue.Body = New VoiceBoxService.MainService.FiveDataContractUpdateRequestBody
        inValue.Body.csn = csn
        inValue.Body.contractStr = contractStr
        Dim retVal As VoiceBoxService.MainService.FiveDataContractUpdateResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).FiveDataContractUpdate(inValue)
        Return retVal.Body.FiveDataContractUpdateResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataContractUpdate(ByVal request As VoiceBoxService.MainService.FiveDataContractUpdateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginFiveDataContractUpdate
        Return MyBase.Channel.BeginFiveDataContractUpdate(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Argument-level Begin for update. It constructs the request, then defers to the message-level
    ''' Begin through the interface cast.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataContractUpdate(ByVal csn As Integer, ByVal contractStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.FiveDataContractUpdateRequest = New VoiceBoxService.MainService.FiveDataContractUpdateRequest
        inValue.Body = New VoiceBoxService.MainService.FiveDataContractUpdateRequestBody
        inValue.Body.csn = csn
        inValue.Body.contractStr = contractStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginFiveDataContractUpdate(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Interface End for update, named apart from the String-returning EndFiveDataContractUpdate so
    ''' both can take the same IAsyncResult parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndFiveDataContractUpdate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataContractUpdateResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndFiveDataContractUpdate
        Return MyBase.Channel.EndFiveDataContractUpdate(result)
    End Function
    
    ''' <summary>
    ''' Returns only the update result string from the response Body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndFiveDataContractUpdate(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.FiveDataContractUpdateResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndFiveDataContractUpdate(result)
        Return retVal.Body.FiveDataContractUpdateResult
    End Function
    
    ''' <summary>
    ''' Position 0 holds the boxed csn and position 1 holds contractStr, in the order
    ''' FiveDataContractUpdateAsync packs them.
    ''' </summary>
    Private Function OnBeginFiveDataContractUpdate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim contractStr As String = CType(inValues(1),String)
        Return Me.BeginFiveDataContractUpdate(csn, contractStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the update result so it appears at index 0 of e.Results in the completion callback.
    ''' </summary>
    Private Function OnEndFiveDataContractUpdate(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndFiveDataContractUpdate(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises FiveDataContractUpdateCompleted with the result, error, cancellation flag and user
    ''' state, and only when a handler is attached.
    ''' </summary>
    Private Sub OnFiveDataContractUpdateCompleted(ByVal state As Object)
        If (Not (Me.FiveDataContractUpdateCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent FiveDataContractUpdateCompleted(Me, New FiveDataContractUpdateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub FiveDataContractUpdateAsync(ByVal csn As Integer, ByVal contractStr As String)
        Me.FiveDataContractUpdateAsync(csn, contractStr, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based update. The delegate fields are filled lazily, and the argument array order
    ''' below must match OnBeginFiveDataContractUpdate.
    ''' </summary>
    Public Overloads Sub FiveDataContractUpdateAsync(ByVal csn As Integer, ByVal contractStr As String, ByVal userState As Object)
        If (Me.onBeginFiveDataContractUpdateDelegate Is Nothing) Then
            Me.onBeginFiveDataContractUpdateDelegate = AddressOf Me.OnBeginFiveDataContractUpdate
        End If
        If (Me.onEndFiveDataContractUpdateDelegate Is Nothing) Then
            Me.onEndFiveDataContractUpdateDelegate = AddressOf Me.OnEndFiveDataContractUpdate
        End If
        If (Me.onFiveDataContractUpdateCompletedDelegate Is Nothing) Then
            Me.onFiveDataContractUpdateCompletedDelegate = AddressOf Me.OnFiveDataContractUpdateCompleted
        End If
        InvokeAsync(Me.onBeginFiveDataContractUpdateDelegate, New Object() {csn, contractStr}, Me.onEndFiveDataContractUpdateDelegate, Me.onFiveDataContractUpdateCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level interface member for adding a contract. It passes the request to the channel
    ''' and returns its response message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FiveDataContractAdd(ByVal request As VoiceBoxService.MainService.FiveDataContractAddRequest) As VoiceBoxService.MainService.FiveDataContractAddResponse Implements VoiceBoxService.MainService.MainServiceSoap.FiveDataContractAdd
        Return MyBase.Channel.FiveDataContractAdd(request)
    End Function
    
    ''' <summary>
    ''' Blocking add. It uses the same csn and contractStr Body shape as update and delete and
    ''' returns the result string.
    ''' </summary>
    Public Function FiveDataContractAdd(ByVal csn As Integer, ByVal contractStr As String) As String
        Dim inValue As VoiceBoxService.MainService.FiveDataContractAddRequest = New VoiceBoxService.MainService.FiveDataContractAddRequest
        inValue.Body = New VoiceBoxService.MainService.FiveDataContractAddRequestBody
        inValue.Body.csn = csn
        inValue.Body.contractStr = contractStr
        Dim retVal As VoiceBoxService.MainService.FiveDataContractAddResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).FiveDataContractAdd(inValue)
        Return retVal.Body.FiveDataContractAddResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataContractAdd(ByVal request As VoiceBoxService.MainService.FiveDataContractAddRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginFiveDataContractAdd
        Return MyBase.Channel.BeginFiveDataContractAdd(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the add request and starts it through the interface member, so the message-level
    ''' Begin receives it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataContractAdd(ByVal csn As Integer, ByVal contractStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.FiveDataContractAddRequest = New VoiceBoxService.MainService.FiveDataContractAddRequest
        inValue.Body = New VoiceBoxService.MainService.FiveDataContractAddRequestBody
        inValue.Body.csn = csn
        inValue.Body.contractStr = contractStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginFiveDataContractAdd(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Interface End for add. It completes the channel call and returns the whole response message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndFiveDataContractAdd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataContractAddResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndFiveDataContractAdd
        Return MyBase.Channel.EndFiveDataContractAdd(result)
    End Function
    
    ''' <summary>
    ''' Extracts the add result string, relying on the interface cast to reach the channel-backed
    ''' End.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndFiveDataContractAdd(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.FiveDataContractAddResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndFiveDataContractAdd(result)
        Return retVal.Body.FiveDataContractAddResult
    End Function
    
    ''' <summary>
    ''' Reads csn from index 0 and contractStr from index 1 of the array built in
    ''' FiveDataContractAddAsync.
    ''' </summary>
    Private Function OnBeginFiveDataContractAdd(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim contractStr As String = CType(inValues(1),String)
        Return Me.BeginFiveDataContractAdd(csn, contractStr, callback, asyncState)
    End Function
    
    Private Function OnEndFiveDataContractAdd(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndFiveDataContractAdd(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Wraps the base completion arguments in FiveDataContractAddCompletedEventArgs and raises
    ''' FiveDataContractAddCompleted when a handler exists.
    ''' </summary>
    Private Sub OnFiveDataContractAddCompleted(ByVal state As Object)
        If (Not (Me.FiveDataContractAddCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent FiveDataContractAddCompleted(Me, New FiveDataContractAddCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub FiveDataContractAddAsync(ByVal csn As Integer, ByVal contractStr As String)
        Me.FiveDataContractAddAsync(csn, contractStr, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based add. It caches its three delegates on first use and passes userState through to
    ''' the completion event.
    ''' </summary>
    Public Overloads Sub FiveDataContractAddAsync(ByVal csn As Integer, ByVal contractStr As String, ByVal userState As Object)
        If (Me.onBeginFiveDataContractAddDelegate Is Nothing) Then
            Me.onBeginFiveDataContractAddDelegate = AddressOf Me.OnBeginFiveDataContractAdd
        End If
        If (Me.onEndFiveDataContractAddDelegate Is Nothing) Then
            Me.onEndFiveDataContractAddDelegate = AddressOf Me.OnEndFiveDataContractAdd
        End If
        If (Me.onFiveDataContractAddCompletedDelegate Is Nothing) Then
            Me.onFiveDataContractAddCompletedDelegate = AddressOf Me.OnFiveDataContractAddCompleted
        End If
        InvokeAsync(Me.onBeginFiveDataContractAddDelegate, New Object() {csn, contractStr}, Me.onEndFiveDataContractAddDelegate, Me.onFiveDataContractAddCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level interface member for the yearly report search. It forwards the request to the
    ''' channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FiveDataYearReportSearch(ByVal request As VoiceBoxService.MainService.FiveDataYearReportSearchRequest) As VoiceBoxService.MainService.FiveDataYearReportSearchResponse Implements VoiceBoxService.MainService.MainServiceSoap.FiveDataYearReportSearch
        Return MyBase.Channel.FiveDataYearReportSearch(request)
    End Function
    
    ''' <summary>
    ''' Blocking year report search. Its Body carries four values, csn, projName, bladeModel and
    ''' yearStr, and the method returns the response's result string. yearStr is sent as text, with
    ''' no parsing or range check here.
    ''' </summary>
    Public Function FiveDataYearReportSearch(ByVal csn As Integer, ByVal projName As String, ByVal bladeModel As String, ByVal yearStr As String) As String
        Dim inValue As VoiceBoxService.MainService.FiveDataYearReportSearchRequest = New VoiceBoxService.MainService.FiveDataYearReportSearchRequest
        inValue.Body = New VoiceBoxService.MainService.FiveDataYearReportSearchRequestBody
        inValue.Body.csn = csn
        inValue.Body.projName = projName
        inValue.Body.bladeModel = bladeModel
        inValue.Body.yearStr = yearStr
        Dim retVal As VoiceBoxService.MainService.FiveDataYearReportSearchResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).FiveDataYearReportSearch(inValue)
        Return retVal.Body.FiveDataYearReportSearchResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataYearReportSearch(ByVal request As VoiceBoxService.MainService.FiveDataYearReportSearchRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginFiveDataYearReportSearch
        Return MyBase.Channel.BeginFiveDataYearReportSearch(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the four-field request and starts it through the interface member so the
    ''' message-level Begin runs. The caller later passes the IAsyncResult to
    ''' EndFiveDataYearReportSearch.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFiveDataYearReportSearch(ByVal csn As Integer, ByVal projName As String, ByVal bladeModel As String, ByVal yearStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.FiveDataYearReportSearchRequest = New VoiceBoxService.MainService.FiveDataYearReportSearchRequest
        inValue.Body = New VoiceBoxService.MainService.FiveDataYearReportSearchRequestBody
        inValue.Body.csn = csn
        inValue.Body.projName = projName
        inValue.Body.bladeModel = bladeModel
        inValue.Body.yearStr = yearStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginFiveDataYearReportSearch(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Interface End for the year report search. It returns the full response message from the
    ''' channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndFiveDataYearReportSearch(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataYearReportSearchResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndFiveDataYearReportSearch
        Return MyBase.Channel.EndFiveDataYearReportSearch(result)
    End Function
    
    ''' <summary>
    ''' Returns only the year report result string, taken from the response Body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndFiveDataYearReportSearch(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.FiveDataYearReportSearchResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndFiveDataYearReportSearch(result)
        Return retVal.Body.FiveDataYearReportSearchResult
    End Function
    
    ''' <summary>
    ''' Reads four positions: 0 is csn, 1 is projName, 2 is bladeModel and 3 is yearStr. For
    ''' example, {3, "P", "M", "Y"} becomes BeginFiveDataYearReportSearch(3, "P", "M", "Y",
    ''' callback, asyncState).
    ''' </summary>
    Private Function OnBeginFiveDataYearReportSearch(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim projName As String = CType(inValues(1),String)
        Dim bladeModel As String = CType(inValues(2),String)
        Dim yearStr As String = CType(inValues(3),String)
        Return Me.BeginFiveDataYearReportSearch(csn, projName, bladeModel, yearStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Puts the year report result at index 0 of a one-element array for the completion callback.
    ''' </summary>
    Private Function OnEndFiveDataYearReportSearch(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndFiveDataYearReportSearch(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises FiveDataYearReportSearchCompleted with the copied completion arguments, and only when
    ''' a handler is attached.
    ''' </summary>
    Private Sub OnFiveDataYearReportSearchCompleted(ByVal state As Object)
        If (Not (Me.FiveDataYearReportSearchCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent FiveDataYearReportSearchCompleted(Me, New FiveDataYearReportSearchCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
End Class

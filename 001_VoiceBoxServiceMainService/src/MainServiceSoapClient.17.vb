
' Wraps the MainServiceSoap service contract for several taxi-company and lookup operations, each
' reachable synchronously, through Begin/End pairs, or event-style through Async methods. Each
' flattened overload builds a request whose Body holds its plain arguments, casts Me to the
' interface to reach the request-level implementation, and that implementation forwards to the
' ClientBase channel. The String result is then read back from the response Body. On the event
' path, ClientBase.InvokeAsync receives three lazily cached delegates per operation. OnBegin
' unpacks an Object array into a Begin call, OnEnd wraps the End string in a one-element array,
' and OnCompleted raises the operation's Completed event from that array.
Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Takes the IAsyncResult returned by BeginTaxiCompanyInfoDelete and unwraps it to the String
    ''' result. The interface cast on the next line dispatches to whichever member implements the
    ''' interface's EndTaxiCompanyInfoDelete. It does not come back into this method, even though
    ''' this method takes the same IAsyncResult parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTaxiCompanyInfoDelete(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TaxiCompanyInfoDeleteResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTaxiCompanyInfoDelete(result)
        ' Assumes the response carries a Body. The String inside it is also what
        ' OnEndTaxiCompanyInfoDelete wraps for the Completed event.
        Return retVal.Body.TaxiCompanyInfoDeleteResult
    End Function
    
    ''' <summary>
    ''' InvokeAsync calls this Begin delegate with the array built in TaxiCompanyInfoDeleteAsync.
    ''' Index 0 must be csn and index 1 ctcrStr. CType from Object follows VB conversion rules, so a
    ''' reordered array would throw for a non-numeric ctcrStr but silently misassign a numeric one.
    ''' </summary>
    Private Function OnBeginTaxiCompanyInfoDelete(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim ctcrStr As String = CType(inValues(1),String)
        Return Me.BeginTaxiCompanyInfoDelete(csn, ctcrStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The one-element array returned here becomes e.Results in OnTaxiCompanyInfoDeleteCompleted,
    ''' so the result string sits at index 0. If EndTaxiCompanyInfoDelete throws, ClientBase reports
    ''' the exception through e.Error instead of throwing it to the caller.
    ''' </summary>
    Private Function OnEndTaxiCompanyInfoDelete(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTaxiCompanyInfoDelete(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Runs as the completion delegate that InvokeAsync posts back. When no handler is attached to
    ''' TaxiCompanyInfoDeleteCompleted, the hidden event field is Nothing and the results are
    ''' dropped.
    ''' </summary>
    Private Sub OnTaxiCompanyInfoDeleteCompleted(ByVal state As Object)
        If (Not (Me.TaxiCompanyInfoDeleteCompletedEvent) Is Nothing) Then
            ' state is the InvokeAsyncCompletedEventArgs that ClientBase builds. Its Results,
            ' Error, Cancelled flag and UserState are copied into the operation-specific args
            ' type.
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TaxiCompanyInfoDeleteCompleted(Me, New VoiceBoxService.MainService.TaxiCompanyInfoDeleteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same as the three-argument overload, with UserState reported as Nothing in the Completed
    ''' event.
    ''' </summary>
    Public Sub TaxiCompanyInfoDeleteAsync(ByVal csn As Integer, ByVal ctcrStr As String)
        Me.TaxiCompanyInfoDeleteAsync(csn, ctcrStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegates are created on the first call and kept in fields, so every later Delete call
    ''' on this client reuses them. The method returns before the service replies; the answer
    ''' arrives only through TaxiCompanyInfoDeleteCompleted.
    ''' </summary>
    Public Sub TaxiCompanyInfoDeleteAsync(ByVal csn As Integer, ByVal ctcrStr As String, ByVal userState As Object)
        If (Me.onBeginTaxiCompanyInfoDeleteDelegate Is Nothing) Then
            Me.onBeginTaxiCompanyInfoDeleteDelegate = AddressOf Me.OnBeginTaxiCompanyInfoDelete
        End If
        If (Me.onEndTaxiCompanyInfoDeleteDelegate Is Nothing) Then
            Me.onEndTaxiCompanyInfoDeleteDelegate = AddressOf Me.OnEndTaxiCompanyInfoDelete
        End If
        If (Me.onTaxiCompanyInfoDeleteCompletedDelegate Is Nothing) Then
            Me.onTaxiCompanyInfoDeleteCompletedDelegate = AddressOf Me.OnTaxiCompanyInfoDeleteCompleted
        End If
        ' The array {csn, ctcrStr} is the only way the arguments reach
        ' OnBeginTaxiCompanyInfoDelete. For example, (7, "abc", tag) becomes {7, "abc"}, then
        ' BeginTaxiCompanyInfoDelete(7, "abc", ...), and finally e.UserState = tag.
        MyBase.InvokeAsync(Me.onBeginTaxiCompanyInfoDeleteDelegate, New Object() {csn, ctcrStr}, Me.onEndTaxiCompanyInfoDeleteDelegate, Me.onTaxiCompanyInfoDeleteCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Request-level interface implementation. It passes the request unchanged to the ClientBase
    ''' channel, which sends it to the service and returns the deserialized response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TaxiCompanyInfoUpdate(ByVal request As VoiceBoxService.MainService.TaxiCompanyInfoUpdateRequest) As VoiceBoxService.MainService.TaxiCompanyInfoUpdateResponse Implements VoiceBoxService.MainService.MainServiceSoap.TaxiCompanyInfoUpdate
        Return MyBase.Channel.TaxiCompanyInfoUpdate(request)
    End Function
    
    ''' <summary>
    ''' Builds a request whose Body carries csn and ctcrStr and returns the String from the response
    ''' Body. It blocks until the channel call returns, and a failure in that call surfaces as an
    ''' exception from the channel.
    ''' </summary>
    Public Function TaxiCompanyInfoUpdate(ByVal csn As Integer, ByVal ctcrStr As String) As String
        Dim inValue As VoiceBoxService.MainService.TaxiCompanyInfoUpdateRequest = New VoiceBoxService.MainService.TaxiCompanyInfoUpdateRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiCompanyInfoUpdateRequestBody()
        inValue.Body.csn = csn
        inValue.Body.ctcrStr = ctcrStr
        ' The interface cast selects the request-taking implementation above. That member shares
        ' this name and is told apart only by its parameter type.
        Dim retVal As VoiceBoxService.MainService.TaxiCompanyInfoUpdateResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TaxiCompanyInfoUpdate(inValue)
        Return retVal.Body.TaxiCompanyInfoUpdateResult
    End Function
    
    ''' <summary>
    ''' Starts the call on the channel. callback and asyncState pass straight through, and the
    ''' returned IAsyncResult must later go to an EndTaxiCompanyInfoUpdate method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiCompanyInfoUpdate(ByVal request As VoiceBoxService.MainService.TaxiCompanyInfoUpdateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTaxiCompanyInfoUpdate
        Return MyBase.Channel.BeginTaxiCompanyInfoUpdate(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Packs csn and ctcrStr into a fresh request exactly as the synchronous overload does, then
    ''' starts the call without waiting for it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiCompanyInfoUpdate(ByVal csn As Integer, ByVal ctcrStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TaxiCompanyInfoUpdateRequest = New VoiceBoxService.MainService.TaxiCompanyInfoUpdateRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiCompanyInfoUpdateRequestBody()
        inValue.Body.csn = csn
        inValue.Body.ctcrStr = ctcrStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTaxiCompanyInfoUpdate(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Carries a prefixed name because its parameter list matches the String-returning
    ''' EndTaxiCompanyInfoUpdate below, and VB cannot overload on return type alone. The Implements
    ''' clause still binds it to the interface member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndTaxiCompanyInfoUpdate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiCompanyInfoUpdateResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTaxiCompanyInfoUpdate
        Return MyBase.Channel.EndTaxiCompanyInfoUpdate(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTaxiCompanyInfoUpdate(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TaxiCompanyInfoUpdateResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTaxiCompanyInfoUpdate(result)
        Return retVal.Body.TaxiCompanyInfoUpdateResult
    End Function
    
    ''' <summary>
    ''' Mirrors the array order of TaxiCompanyInfoUpdateAsync: csn at index 0 and ctcrStr at index
    ''' 1. The boxed Integer is converted back before the flattened Begin overload runs.
    ''' </summary>
    Private Function OnBeginTaxiCompanyInfoUpdate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim ctcrStr As String = CType(inValues(1),String)
        Return Me.BeginTaxiCompanyInfoUpdate(csn, ctcrStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the String as the single element of e.Results for OnTaxiCompanyInfoUpdateCompleted.
    ''' </summary>
    Private Function OnEndTaxiCompanyInfoUpdate(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTaxiCompanyInfoUpdate(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Does nothing unless a handler is attached to TaxiCompanyInfoUpdateCompleted. Otherwise it
    ''' raises the event with the results, error, cancel flag and user state from ClientBase.
    ''' </summary>
    Private Sub OnTaxiCompanyInfoUpdateCompleted(ByVal state As Object)
        If (Not (Me.TaxiCompanyInfoUpdateCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TaxiCompanyInfoUpdateCompleted(Me, New VoiceBoxService.MainService.TaxiCompanyInfoUpdateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same as the three-argument overload with UserState Nothing.
    ''' </summary>
    Public Sub TaxiCompanyInfoUpdateAsync(ByVal csn As Integer, ByVal ctcrStr As String)
        Me.TaxiCompanyInfoUpdateAsync(csn, ctcrStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Worked case: TaxiCompanyInfoUpdateAsync(42, "x", tag) builds {42, "x"}, and
    ''' OnBeginTaxiCompanyInfoUpdate reads csn = 42 and ctcrStr = "x". OnEndTaxiCompanyInfoUpdate
    ''' returns {result}, and the Completed event then carries that result with UserState = tag.
    ''' </summary>
    Public Sub TaxiCompanyInfoUpdateAsync(ByVal csn As Integer, ByVal ctcrStr As String, ByVal userState As Object)
        ' Each delegate field is filled once per client instance and reused by every later Update
        ' call.
        If (Me.onBeginTaxiCompanyInfoUpdateDelegate Is Nothing) Then
            Me.onBeginTaxiCompanyInfoUpdateDelegate = AddressOf Me.OnBeginTaxiCompanyInfoUpdate
        End If
        If (Me.onEndTaxiCompanyInfoUpdateDelegate Is Nothing) Then
            Me.onEndTaxiCompanyInfoUpdateDelegate = AddressOf Me.OnEndTaxiCompanyInfoUpdate
        End If
        If (Me.onTaxiCompanyInfoUpdateCompletedDelegate Is Nothing) Then
            Me.onTaxiCompanyInfoUpdateCompletedDelegate = AddressOf Me.OnTaxiCompanyInfoUpdateCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginTaxiCompanyInfoUpdateDelegate, New Object() {csn, ctcrStr}, Me.onEndTaxiCompanyInfoUpdateDelegate, Me.onTaxiCompanyInfoUpdateCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Request-level Add implementation. It forwards the request untouched to the channel, and the
    ''' flattened overload below reaches it through the interface cast.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TaxiCompanyInfoAdd(ByVal request As VoiceBoxService.MainService.TaxiCompanyInfoAddRequest) As VoiceBoxService.MainService.TaxiCompanyInfoAddResponse Implements VoiceBoxService.MainService.MainServiceSoap.TaxiCompanyInfoAdd
        Return MyBase.Channel.TaxiCompanyInfoAdd(request)
    End Function
    
    ''' <summary>
    ''' Built the same way as TaxiCompanyInfoUpdate but with the Add request and body types. The
    ''' call returns only after the service answers.
    ''' </summary>
    Public Function TaxiCompanyInfoAdd(ByVal csn As Integer, ByVal ctcrStr As String) As String
        Dim inValue As VoiceBoxService.MainService.TaxiCompanyInfoAddRequest = New VoiceBoxService.MainService.TaxiCompanyInfoAddRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiCompanyInfoAddRequestBody()
        inValue.Body.csn = csn
        inValue.Body.ctcrStr = ctcrStr
        Dim retVal As VoiceBoxService.MainService.TaxiCompanyInfoAddResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).TaxiCompanyInfoAdd(inValue)
        Return retVal.Body.TaxiCompanyInfoAddResult
    End Function
    
    ''' <summary>
    ''' Request-level Begin for Add. The IAsyncResult it returns must be ended through an
    ''' EndTaxiCompanyInfoAdd method on this client.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiCompanyInfoAdd(ByVal request As VoiceBoxService.MainService.TaxiCompanyInfoAddRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginTaxiCompanyInfoAdd
        Return MyBase.Channel.BeginTaxiCompanyInfoAdd(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Fills a new Add request from csn and ctcrStr and starts it, letting callback and asyncState
    ''' flow through unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginTaxiCompanyInfoAdd(ByVal csn As Integer, ByVal ctcrStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.TaxiCompanyInfoAddRequest = New VoiceBoxService.MainService.TaxiCompanyInfoAddRequest()
        inValue.Body = New VoiceBoxService.MainService.TaxiCompanyInfoAddRequestBody()
        inValue.Body.csn = csn
        inValue.Body.ctcrStr = ctcrStr
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginTaxiCompanyInfoAdd(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed for the same reason as the Update End: the String-returning EndTaxiCompanyInfoAdd
    ''' takes the identical IAsyncResult parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndTaxiCompanyInfoAdd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiCompanyInfoAddResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndTaxiCompanyInfoAdd
        Return MyBase.Channel.EndTaxiCompanyInfoAdd(result)
    End Function
    
    ''' <summary>
    ''' Completes an Add started with either Begin overload and returns only the String carried in
    ''' the response Body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndTaxiCompanyInfoAdd(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.TaxiCompanyInfoAddResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndTaxiCompanyInfoAdd(result)
        Return retVal.Body.TaxiCompanyInfoAddResult
    End Function
    
    ''' <summary>
    ''' Index order matches TaxiCompanyInfoAddAsync: csn first, then ctcrStr.
    ''' </summary>
    Private Function OnBeginTaxiCompanyInfoAdd(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim ctcrStr As String = CType(inValues(1),String)
        Return Me.BeginTaxiCompanyInfoAdd(csn, ctcrStr, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Gives InvokeAsync a one-element results array, so TaxiCompanyInfoAddCompletedEventArgs sees
    ''' the String at index 0.
    ''' </summary>
    Private Function OnEndTaxiCompanyInfoAdd(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndTaxiCompanyInfoAdd(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises TaxiCompanyInfoAddCompleted only when a handler exists, converting the ClientBase
    ''' args into the Add-specific args type.
    ''' </summary>
    Private Sub OnTaxiCompanyInfoAddCompleted(ByVal state As Object)
        If (Not (Me.TaxiCompanyInfoAddCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent TaxiCompanyInfoAddCompleted(Me, New VoiceBoxService.MainService.TaxiCompanyInfoAddCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Sub TaxiCompanyInfoAddAsync(ByVal csn As Integer, ByVal ctcrStr As String)
        Me.TaxiCompanyInfoAddAsync(csn, ctcrStr, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the three Add delegates on first use, then lets InvokeAsync run Begin, End and the
    ''' Completed callback in that order. This method returns before the service replies.
    ''' </summary>
    Public Sub TaxiCompanyInfoAddAsync(ByVal csn As Integer, ByVal ctcrStr As String, ByVal userState As Object)
        If (Me.onBeginTaxiCompanyInfoAddDelegate Is Nothing) Then
            Me.onBeginTaxiCompanyInfoAddDelegate = AddressOf Me.OnBeginTaxiCompanyInfoAdd
        End If
        If (Me.onEndTaxiCompanyInfoAddDelegate Is Nothing) Then
            Me.onEndTaxiCompanyInfoAddDelegate = AddressOf Me.OnEndTaxiCompanyInfoAdd
        End If
        If (Me.onTaxiCompanyInfoAddCompletedDelegate Is Nothing) Then
            Me.onTaxiCompanyInfoAddCompletedDelegate = AddressOf Me.OnTaxiCompanyInfoAddCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginTaxiCompanyInfoAddDelegate, New Object() {csn, ctcrStr}, Me.onEndTaxiCompanyInfoAddDelegate, Me.onTaxiCompanyInfoAddCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' The prefixed name frees GetZenriRenDailyReport for the csn-only overload. Unlike Update and
    ''' Add, even the request-level synchronous and Begin members of this operation are prefixed,
    ''' and they are bound to the interface through Implements.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_GetZenriRenDailyReport(ByVal request As VoiceBoxService.MainService.GetZenriRenDailyReportRequest) As VoiceBoxService.MainService.GetZenriRenDailyReportResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetZenriRenDailyReport
        Return MyBase.Channel.GetZenriRenDailyReport(request)
    End Function
    
    ''' <summary>
    ''' Sends csn as the only Body field and returns the report String from the response Body.
    ''' </summary>
    Public Function GetZenriRenDailyReport(ByVal csn As Integer) As String
        Dim inValue As VoiceBoxService.MainService.GetZenriRenDailyReportRequest = New VoiceBoxService.MainService.GetZenriRenDailyReportRequest()
        inValue.Body = New VoiceBoxService.MainService.GetZenriRenDailyReportRequestBody()
        inValue.Body.csn = csn
        ' The cast is required here. On the class, the request-taking implementation goes by
        ' its prefixed name, so GetZenriRenDailyReport(inValue) on Me would not compile.
        Dim retVal As VoiceBoxService.MainService.GetZenriRenDailyReportResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetZenriRenDailyReport(inValue)
        Return retVal.Body.GetZenriRenDailyReportResult
    End Function
    
    ''' <summary>
    ''' Prefixed request-level Begin. The flattened Begin below reaches it only through the
    ''' interface cast.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_BeginGetZenriRenDailyReport(ByVal request As VoiceBoxService.MainService.GetZenriRenDailyReportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetZenriRenDailyReport
        Return MyBase.Channel.BeginGetZenriRenDailyReport(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts the report call with csn alone. Finish it by passing the returned IAsyncResult to
    ''' EndGetZenriRenDailyReport.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetZenriRenDailyReport(ByVal csn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetZenriRenDailyReportRequest = New VoiceBoxService.MainService.GetZenriRenDailyReportRequest()
        inValue.Body = New VoiceBoxService.MainService.GetZenriRenDailyReportRequestBody()
        inValue.Body.csn = csn
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetZenriRenDailyReport(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the whole response object. The String-returning End below unwraps its Body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetZenriRenDailyReport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetZenriRenDailyReportResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetZenriRenDailyReport
        Return MyBase.Channel.EndGetZenriRenDailyReport(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetZenriRenDailyReport(ByVal result As System.IAsyncResult) As String
        ' The interface cast reaches MainService_MainServiceSoap_EndGetZenriRenDailyReport. A
        ' plain Me call with this name would re-enter this method forever.
        Dim retVal As VoiceBoxService.MainService.GetZenriRenDailyReportResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetZenriRenDailyReport(result)
        Return retVal.Body.GetZenriRenDailyReportResult
    End Function
    
    Private Function OnBeginGetZenriRenDailyReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array from GetZenriRenDailyReportAsync holds only csn, at index 0.
        Dim csn As Integer = CType(inValues(0),Integer)
        Return Me.BeginGetZenriRenDailyReport(csn, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the report String as element 0 of e.Results.
    ''' </summary>
    Private Function OnEndGetZenriRenDailyReport(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetZenriRenDailyReport(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Skips the event when GetZenriRenDailyReportCompleted has no handler. Otherwise it repackages
    ''' ClientBase's completion args.
    ''' </summary>
    Private Sub OnGetZenriRenDailyReportCompleted(ByVal state As Object)
        If (Not (Me.GetZenriRenDailyReportCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetZenriRenDailyReportCompleted(Me, New VoiceBoxService.MainService.GetZenriRenDailyReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards with UserState Nothing.
    ''' </summary>
    Public Sub GetZenriRenDailyReportAsync(ByVal csn As Integer)
        Me.GetZenriRenDailyReportAsync(csn, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates and caches the three report delegates on the first call only. Later calls go
    ''' straight to InvokeAsync.
    ''' </summary>
    Public Sub GetZenriRenDailyReportAsync(ByVal csn As Integer, ByVal userState As Object)
        If (Me.onBeginGetZenriRenDailyReportDelegate Is Nothing) Then
            Me.onBeginGetZenriRenDailyReportDelegate = AddressOf Me.OnBeginGetZenriRenDailyReport
        End If
        If (Me.onEndGetZenriRenDailyReportDelegate Is Nothing) Then
            Me.onEndGetZenriRenDailyReportDelegate = AddressOf Me.OnEndGetZenriRenDailyReport
        End If
        If (Me.onGetZenriRenDailyReportCompletedDelegate Is Nothing) Then
            Me.onGetZenriRenDailyReportCompletedDelegate = AddressOf Me.OnGetZenriRenDailyReportCompleted
        End If
        ' A one-element array whose csn is read back at index 0 by
        ' OnBeginGetZenriRenDailyReport.
        MyBase.InvokeAsync(Me.onBeginGetZenriRenDailyReportDelegate, New Object() {csn}, Me.onEndGetZenriRenDailyReportDelegate, Me.onGetZenriRenDailyReportCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Prefixed request-level implementation for GetGaoDeTipsinfo. The keyword overload reaches it
    ''' through the interface cast.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_GetGaoDeTipsinfo(ByVal request As VoiceBoxService.MainService.GetGaoDeTipsinfoRequest) As VoiceBoxService.MainService.GetGaoDeTipsinfoResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetGaoDeTipsinfo
        Return MyBase.Channel.GetGaoDeTipsinfo(request)
    End Function
    
    ''' <summary>
    ''' Sends keyword as the only Body field, passing it into the Body unchanged, and returns the
    ''' String from the response Body.
    ''' </summary>
    Public Function GetGaoDeTipsinfo(ByVal keyword As String) As String
        Dim inValue As VoiceBoxService.MainService.GetGaoDeTipsinfoRequest = New VoiceBoxService.MainService.GetGaoDeTipsinfoRequest()
        inValue.Body = New VoiceBoxService.MainService.GetGaoDeTipsinfoRequestBody()
        inValue.Body.keyword = keyword
        Dim retVal As VoiceBoxService.MainService.GetGaoDeTipsinfoResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetGaoDeTipsinfo(inValue)
        Return retVal.Body.GetGaoDeTipsinfoResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_BeginGetGaoDeTipsinfo(ByVal request As VoiceBoxService.MainService.GetGaoDeTipsinfoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetGaoDeTipsinfo
        Return MyBase.Channel.BeginGetGaoDeTipsinfo(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts the GetGaoDeTipsinfo call. The returned IAsyncResult goes to EndGetGaoDeTipsinfo.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetGaoDeTipsinfo(ByVal keyword As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetGaoDeTipsinfoRequest = New VoiceBoxService.MainService.GetGaoDeTipsinfoRequest()
        inValue.Body = New VoiceBoxService.MainService.GetGaoDeTipsinfoRequestBody()
        inValue.Body.keyword = keyword
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetGaoDeTipsinfo(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetGaoDeTipsinfo(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetGaoDeTipsinfoResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetGaoDeTipsinfo
        Return MyBase.Channel.EndGetGaoDeTipsinfo(result)
    End Function
    
    ''' <summary>
    ''' Completes the call through the prefixed interface End and returns the result String from the
    ''' Body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetGaoDeTipsinfo(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetGaoDeTipsinfoResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetGaoDeTipsinfo(result)
        Return retVal.Body.GetGaoDeTipsinfoResult
    End Function
    
    ''' <summary>
    ''' The array from GetGaoDeTipsinfoAsync holds keyword alone at index 0. A Nothing keyword stays
    ''' Nothing after the String conversion.
    ''' </summary>
    Private Function OnBeginGetGaoDeTipsinfo(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim keyword As String = CType(inValues(0),String)
        Return Me.BeginGetGaoDeTipsinfo(keyword, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the result String as the single element of e.Results.
    ''' </summary>
    Private Function OnEndGetGaoDeTipsinfo(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetGaoDeTipsinfo(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GetGaoDeTipsinfoCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnGetGaoDeTipsinfoCompleted(ByVal state As Object)
        If (Not (Me.GetGaoDeTipsinfoCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetGaoDeTipsinfoCompleted(Me, New VoiceBoxService.MainService.GetGaoDeTipsinfoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards with UserState Nothing.
    ''' </summary>
    Public Sub GetGaoDeTipsinfoAsync(ByVal keyword As String)
        Me.GetGaoDeTipsinfoAsync(keyword, Nothing)
    End Sub
    
    ''' <summary>
    ''' Builds the one-element array {keyword} that OnBeginGetGaoDeTipsinfo reads back, after
    ''' caching the three delegates on the first call.
    ''' </summary>
    Public Sub GetGaoDeTipsinfoAsync(ByVal keyword As String, ByVal userState As Object)
        If (Me.onBeginGetGaoDeTipsinfoDelegate Is Nothing) Then
            Me.onBeginGetGaoDeTipsinfoDelegate = AddressOf Me.OnBeginGetGaoDeTipsinfo
        End If
        If (Me.onEndGetGaoDeTipsinfoDelegate Is Nothing) Then
            Me.onEndGetGaoDeTipsinfoDelegate = AddressOf Me.OnEndGetGaoDeTipsinfo
        End If
        If (Me.onGetGaoDeTipsinfoCompletedDelegate Is Nothing) Then
            Me.onGetGaoDeTipsinfoCompletedDelegate = AddressOf Me.OnGetGaoDeTipsinfoCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginGetGaoDeTipsinfoDelegate, New Object() {keyword}, Me.onEndGetGaoDeTipsinfoDelegate, Me.onGetGaoDeTipsinfoCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Keeps the unprefixed name because the flattened overload takes two Decimals and so differs
    ''' in parameters. Only its End counterpart needs a prefix.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetGaoDeAddrByLngLat(ByVal request As VoiceBoxService.MainService.GetGaoDeAddrByLngLatRequest) As VoiceBoxService.MainService.GetGaoDeAddrByLngLatResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetGaoDeAddrByLngLat
        Return MyBase.Channel.GetGaoDeAddrByLngLat(request)
    End Function
    
    ''' <summary>
    ''' lng and lat are Decimal, so the coordinates reach the request Body as exact decimal values
    ''' rather than binary floating-point approximations.
    ''' </summary>
    Public Function GetGaoDeAddrByLngLat(ByVal lng As Decimal, ByVal lat As Decimal) As String
        Dim inValue As VoiceBoxService.MainService.GetGaoDeAddrByLngLatRequest = New VoiceBoxService.MainService.GetGaoDeAddrByLngLatRequest()
        inValue.Body = New VoiceBoxService.MainService.GetGaoDeAddrByLngLatRequestBody()
        ' Order matters: lng goes before lat, and both are Decimal, so swapping the arguments
        ' compiles and runs but asks about the transposed point.
        inValue.Body.lng = lng
        inValue.Body.lat = lat
        Dim retVal As VoiceBoxService.MainService.GetGaoDeAddrByLngLatResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetGaoDeAddrByLngLat(inValue)
        Return retVal.Body.GetGaoDeAddrByLngLatResult
    End Function
    
    ''' <summary>
    ''' Request-level Begin for the coordinate lookup. The result must be ended through an
    ''' EndGetGaoDeAddrByLngLat method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetGaoDeAddrByLngLat(ByVal request As VoiceBoxService.MainService.GetGaoDeAddrByLngLatRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetGaoDeAddrByLngLat
        Return MyBase.Channel.BeginGetGaoDeAddrByLngLat(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Fills lng and lat into a new request in the same order as the synchronous overload, then
    ''' starts the call without waiting.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetGaoDeAddrByLngLat(ByVal lng As Decimal, ByVal lat As Decimal, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetGaoDeAddrByLngLatRequest = New VoiceBoxService.MainService.GetGaoDeAddrByLngLatRequest()
        inValue.Body = New VoiceBoxService.MainService.GetGaoDeAddrByLngLatRequestBody()
        inValue.Body.lng = lng
        inValue.Body.lat = lat
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetGaoDeAddrByLngLat(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed because the String-returning EndGetGaoDeAddrByLngLat below has the same
    ''' IAsyncResult parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetGaoDeAddrByLngLat(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetGaoDeAddrByLngLatResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetGaoDeAddrByLngLat
        Return MyBase.Channel.EndGetGaoDeAddrByLngLat(result)
    End Function
    
    ''' <summary>
    ''' Unwraps the address String from the response Body of a call started by either
    ''' BeginGetGaoDeAddrByLngLat overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetGaoDeAddrByLngLat(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetGaoDeAddrByLngLatResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetGaoDeAddrByLngLat(result)
        Return retVal.Body.GetGaoDeAddrByLngLatResult
    End Function
    
    ''' <summary>
    ''' Reads lng at index 0 and lat at index 1. Both are Decimal, so a reordered array would
    ''' convert without error and silently swap the coordinates. For example, {120.5D, 30.2D} yields
    ''' lng 120.5 and lat 30.2.
    ''' </summary>
    Private Function OnBeginGetGaoDeAddrByLngLat(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim lng As Decimal = CType(inValues(0),Decimal)
        Dim lat As Decimal = CType(inValues(1),Decimal)
        Return Me.BeginGetGaoDeAddrByLngLat(lng, lat, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the address String as a one-element results array, the shape InvokeAsync expects from
    ''' an End delegate.
    ''' </summary>
    Private Function OnEndGetGaoDeAddrByLngLat(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetGaoDeAddrByLngLat(result)
        Return New Object() {retVal}
    End Function
    
End Class

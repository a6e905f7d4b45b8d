' Client-side proxy methods that call the GetLastWebCommans and GetDriverListFromVehicleReginfo
' SOAP operations, plus the event-based start of CmdSealAlert, over the channel held by
' ClientBase. Each operation is built in layers: an interface implementation sends the wrapped
' request message straight to the channel, and convenience overloads build that message from plain
' arguments and pull the string result out of the response body. Begin/End pairs give the
' IAsyncResult pattern. The Async methods hand three lazily created delegates to InvokeAsync,
' which calls the OnBegin handler with the packed argument array, then the OnEnd handler, then the
' OnCompleted handler that raises the matching Completed event.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    '''<remarks/>
    Public Overloads Sub CmdSealAlertAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal cmdStr As String)
        ' Passes Nothing as the user state, so handlers of the completion event see Nothing in
        ' UserState.
        Me.CmdSealAlertAsync(csn, tidList, cmdSrc, cmdStr, CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CmdSealAlertAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal cmdStr As String, ByVal userState As Object)
        ' Each of the three delegates is created on the first call and kept in its field, so later
        ' calls reuse it instead of allocating a new one.
        If (Me.onBeginCmdSealAlertDelegate Is Nothing) Then
            Me.onBeginCmdSealAlertDelegate = AddressOf Me.OnBeginCmdSealAlert
        End If
        If (Me.onEndCmdSealAlertDelegate Is Nothing) Then
            Me.onEndCmdSealAlertDelegate = AddressOf Me.OnEndCmdSealAlert
        End If
        If (Me.onCmdSealAlertCompletedDelegate Is Nothing) Then
            Me.onCmdSealAlertCompletedDelegate = AddressOf Me.OnCmdSealAlertCompleted
        End If
        ' The order of this argument array (csn, tidList, cmdSrc, cmdStr) is the order in which
        ' the begin handler receives the values in its inValues parameter.
        Me.InvokeAsync(Me.onBeginCmdSealAlertDelegate, New Object() {csn, tidList, cmdSrc, cmdStr}, Me.onEndCmdSealAlertDelegate, Me.onCmdSealAlertCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetLastWebCommans(ByVal request As VoiceBoxService.MainService.GetLastWebCommansRequest) As VoiceBoxService.MainService.GetLastWebCommansResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetLastWebCommans
        ' Sends the whole request message through the channel unchanged; the plain overloads below
        ' route through here by casting Me to the service interface.
        Return MyBase.Channel.GetLastWebCommans(request)
    End Function
    
    '''<remarks/>
    Public Function GetLastWebCommans() As String
        Dim inValue As VoiceBoxService.MainService.GetLastWebCommansRequest = New VoiceBoxService.MainService.GetLastWebCommansRequest()
        ' The request carries no parameters, but its Body object is still created so the message
        ' is sent with an empty body element.
        inValue.Body = New VoiceBoxService.MainService.GetLastWebCommansRequestBody()
        ' Casting to the interface makes the call reach the message-level Implements method above
        ' rather than this parameterless overload.
        Dim retVal As VoiceBoxService.MainService.GetLastWebCommansResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetLastWebCommans(inValue)
        Return retVal.Body.GetLastWebCommansResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetLastWebCommans(ByVal request As VoiceBoxService.MainService.GetLastWebCommansRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetLastWebCommans
        Return MyBase.Channel.BeginGetLastWebCommans(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetLastWebCommans(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetLastWebCommansRequest = New VoiceBoxService.MainService.GetLastWebCommansRequest()
        inValue.Body = New VoiceBoxService.MainService.GetLastWebCommansRequestBody()
        ' asyncState is passed through untouched, so the callback can read it back from the
        ' returned IAsyncResult's AsyncState.
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetLastWebCommans(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetLastWebCommans(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetLastWebCommansResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetLastWebCommans
        ' This interface member gets a prefixed name because the string-returning
        ' EndGetLastWebCommans below has the same parameter list and differs only in return type,
        ' which Visual Basic overloading cannot tell apart.
        Return MyBase.Channel.EndGetLastWebCommans(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetLastWebCommans(ByVal result As System.IAsyncResult) As String
        ' Must be given the IAsyncResult returned by the matching Begin call; the response body is
        ' then unwrapped to its string result.
        Dim retVal As VoiceBoxService.MainService.GetLastWebCommansResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetLastWebCommans(result)
        Return retVal.Body.GetLastWebCommansResult
    End Function
    
    Private Function OnBeginGetLastWebCommans(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' inValues is ignored because this operation takes no arguments; GetLastWebCommansAsync
        ' passes Nothing for it.
        Return Me.BeginGetLastWebCommans(callback, asyncState)
    End Function
    
    Private Function OnEndGetLastWebCommans(ByVal result As System.IAsyncResult) As Object()
        Dim result1 As String = Me.EndGetLastWebCommans(result)
        ' The string is wrapped as element 0 of an object array because InvokeAsync hands results
        ' on as an array, which later reaches the completed event arguments as e.Results.
        Return New Object() {result1}
    End Function
    
    Private Sub OnGetLastWebCommansCompleted(ByVal state As Object)
        ' Tests the implicit backing delegate of the GetLastWebCommansCompleted event, so no event
        ' arguments are built when nobody has subscribed.
        If (Not (Me.GetLastWebCommansCompletedEvent) Is Nothing) Then
            ' ClientBase passes its InvokeAsyncCompletedEventArgs as the state object; its
            ' results, error, cancellation flag and user state are copied into the typed event
            ' arguments.
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetLastWebCommansCompleted(Me, New VoiceBoxService.MainService.GetLastWebCommansCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetLastWebCommansAsync()
        ' Delegates to the overload below with Nothing as user state.
        Me.GetLastWebCommansAsync(CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetLastWebCommansAsync(ByVal userState As Object)
        If (Me.onBeginGetLastWebCommansDelegate Is Nothing) Then
            Me.onBeginGetLastWebCommansDelegate = AddressOf Me.OnBeginGetLastWebCommans
        End If
        If (Me.onEndGetLastWebCommansDelegate Is Nothing) Then
            Me.onEndGetLastWebCommansDelegate = AddressOf Me.OnEndGetLastWebCommans
        End If
        If (Me.onGetLastWebCommansCompletedDelegate Is Nothing) Then
            Me.onGetLastWebCommansCompletedDelegate = AddressOf Me.OnGetLastWebCommansCompleted
        End If
        ' Nothing is passed as the argument array because OnBeginGetLastWebCommans reads nothing
        ' from it.
        Me.InvokeAsync(Me.onBeginGetLastWebCommansDelegate, Nothing, Me.onEndGetLastWebCommansDelegate, Me.onGetLastWebCommansCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_GetDriverListFromVehicleReginfo(ByVal request As VoiceBoxService.MainService.GetDriverListFromVehicleReginfoRequest) As VoiceBoxService.MainService.GetDriverListFromVehicleReginfoResponse Implements VoiceBoxService.MainService.MainServiceSoap.GetDriverListFromVehicleReginfo
        Return MyBase.Channel.GetDriverListFromVehicleReginfo(request)
    End Function
    
    '''<remarks/>
    Public Function GetDriverListFromVehicleReginfo(ByVal csn As Integer) As String
        Dim inValue As VoiceBoxService.MainService.GetDriverListFromVehicleReginfoRequest = New VoiceBoxService.MainService.GetDriverListFromVehicleReginfoRequest()
        inValue.Body = New VoiceBoxService.MainService.GetDriverListFromVehicleReginfoRequestBody()
        ' The csn argument is the request's only field, copied into the body before sending.
        inValue.Body.csn = csn
        Dim retVal As VoiceBoxService.MainService.GetDriverListFromVehicleReginfoResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).GetDriverListFromVehicleReginfo(inValue)
        ' Returns only the string result; the rest of the response message is discarded.
        Return retVal.Body.GetDriverListFromVehicleReginfoResult
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_BeginGetDriverListFromVehicleReginfo(ByVal request As VoiceBoxService.MainService.GetDriverListFromVehicleReginfoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginGetDriverListFromVehicleReginfo
        Return MyBase.Channel.BeginGetDriverListFromVehicleReginfo(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetDriverListFromVehicleReginfo(ByVal csn As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.GetDriverListFromVehicleReginfoRequest = New VoiceBoxService.MainService.GetDriverListFromVehicleReginfoRequest()
        inValue.Body = New VoiceBoxService.MainService.GetDriverListFromVehicleReginfoRequestBody()
        ' Builds the same message as the synchronous overload so both paths send identical
        ' requests.
        inValue.Body.csn = csn
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginGetDriverListFromVehicleReginfo(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndGetDriverListFromVehicleReginfo(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetDriverListFromVehicleReginfoResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndGetDriverListFromVehicleReginfo
        ' Hands the IAsyncResult to the channel, which completes the call and returns the wrapped
        ' response message.
        Return MyBase.Channel.EndGetDriverListFromVehicleReginfo(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetDriverListFromVehicleReginfo(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.GetDriverListFromVehicleReginfoResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndGetDriverListFromVehicleReginfo(result)
        Return retVal.Body.GetDriverListFromVehicleReginfoResult
    End Function
    
    Private Function OnBeginGetDriverListFromVehicleReginfo(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Reads index 0 because GetDriverListFromVehicleReginfoAsync packs csn as the single
        ' element of its array; CType unboxes it back to Integer and would throw
        ' InvalidCastException if another type were stored there.
        Dim csn As Integer = CType(inValues(0),Integer)
        Return Me.BeginGetDriverListFromVehicleReginfo(csn, callback, asyncState)
    End Function
    
    Private Function OnEndGetDriverListFromVehicleReginfo(ByVal result As System.IAsyncResult) As Object()
        Dim result1 As String = Me.EndGetDriverListFromVehicleReginfo(result)
        ' The driver list string becomes element 0 of the results array that the completed event
        ' arguments expose.
        Return New Object() {result1}
    End Function
    
    Private Sub OnGetDriverListFromVehicleReginfoCompleted(ByVal state As Object)
        ' Skips building event arguments when no handler is attached to
        ' GetDriverListFromVehicleReginfoCompleted.
        If (Not (Me.GetDriverListFromVehicleReginfoCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Any service fault or cancellation arrives through e.Error and e.Cancelled rather
            ' than as an exception thrown on this thread.
            RaiseEvent GetDriverListFromVehicleReginfoCompleted(Me, New VoiceBoxService.MainService.GetDriverListFromVehicleReginfoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDriverListFromVehicleReginfoAsync(ByVal csn As Integer)
        ' Same as the overload below with no user state supplied.
        Me.GetDriverListFromVehicleReginfoAsync(csn, CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDriverListFromVehicleReginfoAsync(ByVal csn As Integer, ByVal userState As Object)
        If (Me.onBeginGetDriverListFromVehicleReginfoDelegate Is Nothing) Then
            Me.onBeginGetDriverListFromVehicleReginfoDelegate = AddressOf Me.OnBeginGetDriverListFromVehicleReginfo
        End If
        If (Me.onEndGetDriverListFromVehicleReginfoDelegate Is Nothing) Then
            Me.onEndGetDriverListFromVehicleReginfoDelegate = AddressOf Me.OnEndGetDriverListFromVehicleReginfo
        End If
        If (Me.onGetDriverListFromVehicleReginfoCompletedDelegate Is Nothing) Then
            Me.onGetDriverListFromVehicleReginfoCompletedDelegate = AddressOf Me.OnGetDriverListFromVehicleReginfoCompleted
        End If
        ' csn is boxed into a one-element array; its position must stay at index 0 to match what
        ' OnBeginGetDriverListFromVehicleReginfo reads.
        Me.InvokeAsync(Me.onBeginGetDriverListFromVehicleReginfoDelegate, New Object() {csn}, Me.onEndGetDriverListFromVehicleReginfoDelegate, Me.onGetDriverListFromVehicleReginfoCompletedDelegate, userState)
    End Sub
End Class

' Exposes the remote DownloadVoiceDataByUserChannelid operation in three calling styles over a WCF
' channel: a blocking call, a Begin/End pair, and an event-based Async method. Every style packs
' centersn, uStartTime, uEndTime and isTidLogin into a request body and reads back one string
' result field. The event path chains through InvokeAsync: OnBegin unpacks an object array and
' calls Begin, OnEnd wraps the string result, and OnCompleted raises the completion event.
' DownloadVoiceDataByUserTid is forwarded to the channel in message form.
Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function DownloadVoiceDataByUserChannelid(ByVal request As VoiceBoxService.MainService.DownloadVoiceDataByUserChannelidRequest) As VoiceBoxService.MainService.DownloadVoiceDataByUserChannelidResponse Implements VoiceBoxService.MainService.MainServiceSoap.DownloadVoiceDataByUserChannelid
        ' Passes the message-level request object to the channel proxy unchanged, so any
        ' communication exception or fault reaches the caller directly.
        Return MyBase.Channel.DownloadVoiceDataByUserChannelid(request)
    End Function
    
    ''' <summary>
    ''' Flat-parameter blocking overload that builds the request wrapper and body, copies the four
    ''' arguments into the body, and returns only the string result.
    ''' </summary>
    Public Function DownloadVoiceDataByUserChannelid(ByVal centersn As Integer, ByVal uStartTime As ULong, ByVal uEndTime As ULong, ByVal isTidLogin As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.DownloadVoiceDataByUserChannelidRequest = New VoiceBoxService.MainService.DownloadVoiceDataByUserChannelidRequest()
        inValue.Body = New VoiceBoxService.MainService.DownloadVoiceDataByUserChannelidRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.uStartTime = uStartTime
        inValue.Body.uEndTime = uEndTime
        inValue.Body.isTidLogin = isTidLogin
        ' The interface cast selects the message-contract implementation instead of this
        ' string-returning overload, so the call goes through the channel.
        Dim retVal As VoiceBoxService.MainService.DownloadVoiceDataByUserChannelidResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).DownloadVoiceDataByUserChannelid(inValue)
        Return retVal.Body.DownloadVoiceDataByUserChannelidResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginDownloadVoiceDataByUserChannelid(ByVal request As VoiceBoxService.MainService.DownloadVoiceDataByUserChannelidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginDownloadVoiceDataByUserChannelid
        ' Starts the call without blocking; the returned IAsyncResult must later be handed to an
        ' End method to obtain the response.
        Return MyBase.Channel.BeginDownloadVoiceDataByUserChannelid(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Fills the request body exactly as the blocking overload does, then starts the call through
    ''' the interface's Begin member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginDownloadVoiceDataByUserChannelid(ByVal centersn As Integer, ByVal uStartTime As ULong, ByVal uEndTime As ULong, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.DownloadVoiceDataByUserChannelidRequest = New VoiceBoxService.MainService.DownloadVoiceDataByUserChannelidRequest()
        inValue.Body = New VoiceBoxService.MainService.DownloadVoiceDataByUserChannelidRequestBody()
        inValue.Body.centersn = centersn
        inValue.Body.uStartTime = uStartTime
        inValue.Body.uEndTime = uEndTime
        inValue.Body.isTidLogin = isTidLogin
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginDownloadVoiceDataByUserChannelid(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The prefixed name is needed because the public End method takes the same parameter list, and
    ''' Visual Basic cannot overload on return type alone.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function MainService_MainServiceSoap_EndDownloadVoiceDataByUserChannelid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DownloadVoiceDataByUserChannelidResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndDownloadVoiceDataByUserChannelid
        Return MyBase.Channel.EndDownloadVoiceDataByUserChannelid(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function EndDownloadVoiceDataByUserChannelid(ByVal result As System.IAsyncResult) As String
        ' Reaches the prefixed interface implementation through the cast, then unwraps the
        ' response body's string result.
        Dim retVal As VoiceBoxService.MainService.DownloadVoiceDataByUserChannelidResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndDownloadVoiceDataByUserChannelid(result)
        Return retVal.Body.DownloadVoiceDataByUserChannelidResult
    End Function
    
    ''' <summary>
    ''' Serves as the begin delegate for InvokeAsync. Indexes 0 to 3 must match the packing order in
    ''' the Async method: centersn, uStartTime, uEndTime, isTidLogin. A reordered array would fail
    ''' the unboxing casts or swap the two times.
    ''' </summary>
    Private Function OnBeginDownloadVoiceDataByUserChannelid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim centersn As Integer = CType(inValues(0),Integer)
        Dim uStartTime As ULong = CType(inValues(1),ULong)
        Dim uEndTime As ULong = CType(inValues(2),ULong)
        Dim isTidLogin As Boolean = CType(inValues(3),Boolean)
        Return Me.BeginDownloadVoiceDataByUserChannelid(centersn, uStartTime, uEndTime, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the string in a one-element array, which InvokeAsync passes on as the Results of the
    ''' completion state.
    ''' </summary>
    Private Function OnEndDownloadVoiceDataByUserChannelid(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndDownloadVoiceDataByUserChannelid(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Receives the InvokeAsyncCompletedEventArgs as state and raises the event only when a handler
    ''' is attached, copying Results, Error, Cancelled and UserState.
    ''' </summary>
    Private Sub OnDownloadVoiceDataByUserChannelidCompleted(ByVal state As Object)
        If (Not (Me.DownloadVoiceDataByUserChannelidCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent DownloadVoiceDataByUserChannelidCompleted(Me, New DownloadVoiceDataByUserChannelidCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Convenience overload that supplies Nothing as the user state.
    ''' </summary>
    Public Overloads Sub DownloadVoiceDataByUserChannelidAsync(ByVal centersn As Integer, ByVal uStartTime As ULong, ByVal uEndTime As ULong, ByVal isTidLogin As Boolean)
        Me.DownloadVoiceDataByUserChannelidAsync(centersn, uStartTime, uEndTime, isTidLogin, CType(Nothing,Object))
    End Sub
    
    Public Overloads Sub DownloadVoiceDataByUserChannelidAsync(ByVal centersn As Integer, ByVal uStartTime As ULong, ByVal uEndTime As ULong, ByVal isTidLogin As Boolean, ByVal userState As Object)
        ' The three delegates are created on first use and reused by each later call.
        If (Me.onBeginDownloadVoiceDataByUserChannelidDelegate Is Nothing) Then
            Me.onBeginDownloadVoiceDataByUserChannelidDelegate = AddressOf Me.OnBeginDownloadVoiceDataByUserChannelid
        End If
        If (Me.onEndDownloadVoiceDataByUserChannelidDelegate Is Nothing) Then
            Me.onEndDownloadVoiceDataByUserChannelidDelegate = AddressOf Me.OnEndDownloadVoiceDataByUserChannelid
        End If
        If (Me.onDownloadVoiceDataByUserChannelidCompletedDelegate Is Nothing) Then
            Me.onDownloadVoiceDataByUserChannelidCompletedDelegate = AddressOf Me.OnDownloadVoiceDataByUserChannelidCompleted
        End If
        ' InvokeAsync calls the begin delegate with the packed array, then the end delegate, then
        ' the completion delegate; userState comes back unchanged in the event arguments.
        MyBase.InvokeAsync(Me.onBeginDownloadVoiceDataByUserChannelidDelegate, New Object() {centersn, uStartTime, uEndTime, isTidLogin}, Me.onEndDownloadVoiceDataByUserChannelidDelegate, Me.onDownloadVoiceDataByUserChannelidCompletedDelegate, userState)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function DownloadVoiceDataByUserTid(ByVal request As VoiceBoxService.MainService.DownloadVoiceDataByUserTidRequest) As VoiceBoxService.MainService.DownloadVoiceDataByUserTidResponse Implements VoiceBoxService.MainService.MainServiceSoap.DownloadVoiceDataByUserTid
        ' Forwards the message-level request to the channel unchanged and returns its response
        ' object.
        Return MyBase.Channel.DownloadVoiceDataByUserTid(request)
    End Function
    
End Class

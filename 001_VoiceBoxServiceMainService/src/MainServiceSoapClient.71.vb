Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginCmdListen(ByVal request As VoiceBoxService.MainService.CmdListenRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdListen
        Return MyBase.Channel.BeginCmdListen(request, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginCmdListen(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal phoneNo As String, ByVal subCmd As VoiceBoxService.MainService.EnumListenType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdListenRequest = New VoiceBoxService.MainService.CmdListenRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdListenRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.phoneNo = phoneNo
        inValue.Body.subCmd = subCmd
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdListen(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndCmdListen(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdListenResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdListen
        Return MyBase.Channel.EndCmdListen(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndCmdListen(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.CmdListenResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdListen(result)
        Return retVal.Body.CmdListenResult
    End Function
    
    Private Function OnBeginCmdListen(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        Dim phoneNo As String = CType(inValues(3),String)
        Dim subCmd As VoiceBoxService.MainService.EnumListenType = CType(inValues(4),VoiceBoxService.MainService.EnumListenType)
        Return Me.BeginCmdListen(csn, tidList, cmdSrc, phoneNo, subCmd, callback, asyncState)
    End Function
    
    Private Function OnEndCmdListen(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdListen(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnCmdListenCompleted(ByVal state As Object)
        If (Not (Me.CmdListenCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdListenCompleted(Me, New CmdListenCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub CmdListenAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal phoneNo As String, ByVal subCmd As VoiceBoxService.MainService.EnumListenType)
        Me.CmdListenAsync(csn, tidList, cmdSrc, phoneNo, subCmd, CType(Nothing,Object))
    End Sub
    
    Public Overloads Sub CmdListenAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal phoneNo As String, ByVal subCmd As VoiceBoxService.MainService.EnumListenType, ByVal userState As Object)
        If (Me.onBeginCmdListenDelegate Is Nothing) Then
            Me.onBeginCmdListenDelegate = AddressOf Me.OnBeginCmdListen
        End If
        If (Me.onEndCmdListenDelegate Is Nothing) Then
            Me.onEndCmdListenDelegate = AddressOf Me.OnEndCmdListen
        End If
        If (Me.onCmdListenCompletedDelegate Is Nothing) Then
            Me.onCmdListenCompletedDelegate = AddressOf Me.OnCmdListenCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginCmdListenDelegate, New Object() {csn, tidList, cmdSrc, phoneNo, subCmd}, Me.onEndCmdListenDelegate, Me.onCmdListenCompletedDelegate, userState)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CmdReset(ByVal request As VoiceBoxService.MainService.CmdResetRequest) As VoiceBoxService.MainService.CmdResetResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdReset
        Return MyBase.Channel.CmdReset(request)
    End Function
    
    Public Function CmdReset(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode) As String
        Dim inValue As VoiceBoxService.MainService.CmdResetRequest = New VoiceBoxService.MainService.CmdResetRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdResetRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        Dim retVal As VoiceBoxService.MainService.CmdResetResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdReset(inValue)
        Return retVal.Body.CmdResetResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginCmdReset(ByVal request As VoiceBoxService.MainService.CmdResetRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdReset
        Return MyBase.Channel.BeginCmdReset(request, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginCmdReset(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdResetRequest = New VoiceBoxService.MainService.CmdResetRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdResetRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdReset(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndCmdReset(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdResetResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdReset
        Return MyBase.Channel.EndCmdReset(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndCmdReset(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.CmdResetResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdReset(result)
        Return retVal.Body.CmdResetResult
    End Function
    
    Private Function OnBeginCmdReset(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        Return Me.BeginCmdReset(csn, tidList, cmdSrc, callback, asyncState)
    End Function
    
    Private Function OnEndCmdReset(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdReset(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnCmdResetCompleted(ByVal state As Object)
        If (Not (Me.CmdResetCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdResetCompleted(Me, New CmdResetCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub CmdResetAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode)
        Me.CmdResetAsync(csn, tidList, cmdSrc, CType(Nothing,Object))
    End Sub
    
    Public Overloads Sub CmdResetAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal userState As Object)
        If (Me.onBeginCmdResetDelegate Is Nothing) Then
            Me.onBeginCmdResetDelegate = AddressOf Me.OnBeginCmdReset
        End If
        If (Me.onEndCmdResetDelegate Is Nothing) Then
            Me.onEndCmdResetDelegate = AddressOf Me.OnEndCmdReset
        End If
        If (Me.onCmdResetCompletedDelegate Is Nothing) Then
            Me.onCmdResetCompletedDelegate = AddressOf Me.OnCmdResetCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginCmdResetDelegate, New Object() {csn, tidList, cmdSrc}, Me.onEndCmdResetDelegate, Me.onCmdResetCompletedDelegate, userState)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CmdTakePhoto(ByVal request As VoiceBoxService.MainService.CmdTakePhotoRequest) As VoiceBoxService.MainService.CmdTakePhotoResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdTakePhoto
        Return MyBase.Channel.CmdTakePhoto(request)
    End Function
    
    Public Function CmdTakePhoto(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal photoType As VoiceBoxService.MainService.EnumMultiMediaEnCodeType2, ByVal photoResolution As VoiceBoxService.MainService.EnumPhotoResolution, ByVal camera As Integer) As String
        Dim inValue As VoiceBoxService.MainService.CmdTakePhotoRequest = New VoiceBoxService.MainService.CmdTakePhotoRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdTakePhotoRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.photoType = photoType
        inValue.Body.photoResolution = photoResolution
        inValue.Body.camera = camera
        Dim retVal As VoiceBoxService.MainService.CmdTakePhotoResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdTakePhoto(inValue)
        Return retVal.Body.CmdTakePhotoResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginCmdTakePhoto(ByVal request As VoiceBoxService.MainService.CmdTakePhotoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdTakePhoto
        Return MyBase.Channel.BeginCmdTakePhoto(request, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginCmdTakePhoto(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal photoType As VoiceBoxService.MainService.EnumMultiMediaEnCodeType2, ByVal photoResolution As VoiceBoxService.MainService.EnumPhotoResolution, ByVal camera As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdTakePhotoRequest = New VoiceBoxService.MainService.CmdTakePhotoRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdTakePhotoRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.photoType = photoType
        inValue.Body.photoResolution = photoResolution
        inValue.Body.camera = camera
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdTakePhoto(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndCmdTakePhoto(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdTakePhotoResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdTakePhoto
        Return MyBase.Channel.EndCmdTakePhoto(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndCmdTakePhoto(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.CmdTakePhotoResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdTakePhoto(result)
        Return retVal.Body.CmdTakePhotoResult
    End Function
    
    Private Function OnBeginCmdTakePhoto(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        Dim photoType As VoiceBoxService.MainService.EnumMultiMediaEnCodeType2 = CType(inValues(3),VoiceBoxService.MainService.EnumMultiMediaEnCodeType2)
        Dim photoResolution As VoiceBoxService.MainService.EnumPhotoResolution = CType(inValues(4),VoiceBoxService.MainService.EnumPhotoResolution)
        Dim camera As Integer = CType(inValues(5),Integer)
        Return Me.BeginCmdTakePhoto(csn, tidList, cmdSrc, photoType, photoResolution, camera, callback, asyncState)
    End Function
    
    Private Function OnEndCmdTakePhoto(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdTakePhoto(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnCmdTakePhotoCompleted(ByVal state As Object)
        If (Not (Me.CmdTakePhotoCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdTakePhotoCompleted(Me, New CmdTakePhotoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub CmdTakePhotoAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal photoType As VoiceBoxService.MainService.EnumMultiMediaEnCodeType2, ByVal photoResolution As VoiceBoxService.MainService.EnumPhotoResolution, ByVal camera As Integer)
        Me.CmdTakePhotoAsync(csn, tidList, cmdSrc, photoType, photoResolution, camera, CType(Nothing,Object))
    End Sub
    
    Public Overloads Sub CmdTakePhotoAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal photoType As VoiceBoxService.MainService.EnumMultiMediaEnCodeType2, ByVal photoResolution As VoiceBoxService.MainService.EnumPhotoResolution, ByVal camera As Integer, ByVal userState As Object)
        If (Me.onBeginCmdTakePhotoDelegate Is Nothing) Then
            Me.onBeginCmdTakePhotoDelegate = AddressOf Me.OnBeginCmdTakePhoto
        End If
        If (Me.onEndCmdTakePhotoDelegate Is Nothing) Then
            Me.onEndCmdTakePhotoDelegate = AddressOf Me.OnEndCmdTakePhoto
        End If
        If (Me.onCmdTakePhotoCompletedDelegate Is Nothing) Then
            Me.onCmdTakePhotoCompletedDelegate = AddressOf Me.OnCmdTakePhotoCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginCmdTakePhotoDelegate, New Object() {csn, tidList, cmdSrc, photoType, photoResolution, camera}, Me.onEndCmdTakePhotoDelegate, Me.onCmdTakePhotoCompletedDelegate, userState)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CmdPosition(ByVal request As VoiceBoxService.MainService.CmdPositionRequest) As VoiceBoxService.MainService.CmdPositionResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdPosition
        Return MyBase.Channel.CmdPosition(request)
    End Function
    
    Public Function CmdPosition(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode) As String
        Dim inValue As VoiceBoxService.MainService.CmdPositionRequest = New VoiceBoxService.MainService.CmdPositionRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdPositionRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        Dim retVal As VoiceBoxService.MainService.CmdPositionResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdPosition(inValue)
        Return retVal.Body.CmdPositionResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginCmdPosition(ByVal request As VoiceBoxService.MainService.CmdPositionRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdPosition
        Return MyBase.Channel.BeginCmdPosition(request, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginCmdPosition(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdPositionRequest = New VoiceBoxService.MainService.CmdPositionRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdPositionRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdPosition(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndCmdPosition(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdPositionResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdPosition
        Return MyBase.Channel.EndCmdPosition(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndCmdPosition(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.CmdPositionResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdPosition(result)
        Return retVal.Body.CmdPositionResult
    End Function
    
    Private Function OnBeginCmdPosition(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        Return Me.BeginCmdPosition(csn, tidList, cmdSrc, callback, asyncState)
    End Function
    
    Private Function OnEndCmdPosition(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdPosition(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnCmdPositionCompleted(ByVal state As Object)
        If (Not (Me.CmdPositionCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdPositionCompleted(Me, New CmdPositionCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub CmdPositionAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode)
        Me.CmdPositionAsync(csn, tidList, cmdSrc, CType(Nothing,Object))
    End Sub
    
    Public Overloads Sub CmdPositionAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal userState As Object)
        If (Me.onBeginCmdPositionDelegate Is Nothing) Then
            Me.onBeginCmdPositionDelegate = AddressOf Me.OnBeginCmdPosition
        End If
        If (Me.onEndCmdPositionDelegate Is Nothing) Then
            Me.onEndCmdPositionDelegate = AddressOf Me.OnEndCmdPosition
        End If
        If (Me.onCmdPositionCompletedDelegate Is Nothing) Then
            Me.onCmdPositionCompletedDelegate = AddressOf Me.OnCmdPositionCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginCmdPositionDelegate, New Object() {csn, tidList, cmdSrc}, Me.onEndCmdPositionDelegate, Me.onCmdPositionCompletedDelegate, userState)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CmdTransMsg(ByVal request As VoiceBoxService.MainService.CmdTransMsgRequest) As VoiceBoxService.MainService.CmdTransMsgResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdTransMsg
        Return MyBase.Channel.CmdTransMsg(request)
    End Function
    
    Public Function CmdTransMsg(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal isTrans As Boolean) As String
        Dim inValue As VoiceBoxService.MainService.CmdTransMsgRequest = New VoiceBoxService.MainService.CmdTransMsgRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdTransMsgRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.isTrans = isTrans
        Dim retVal As VoiceBoxService.MainService.CmdTransMsgResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdTransMsg(inValue)
        Return retVal.Body.CmdTransMsgResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginCmdTransMsg(ByVal request As VoiceBoxService.MainService.CmdTransMsgRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdTransMsg
        Return MyBase.Channel.BeginCmdTransMsg(request, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginCmdTransMsg(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal isTrans As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdTransMsgRequest = New VoiceBoxService.MainService.CmdTransMsgRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdTransMsgRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.isTrans = isTrans
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdTransMsg(inValue, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MainService_MainServiceSoap_EndCmdTransMsg(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdTransMsgResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndCmdTransMsg
        Return MyBase.Channel.EndCmdTransMsg(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndCmdTransMsg(ByVal result As System.IAsyncResult) As String
        Dim retVal As VoiceBoxService.MainService.CmdTransMsgResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).EndCmdTransMsg(result)
        Return retVal.Body.CmdTransMsgResult
    End Function
    
    Private Function OnBeginCmdTransMsg(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim tidList As String = CType(inValues(1),String)
        Dim cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode = CType(inValues(2),VoiceBoxService.MainService.EnumUserLoginMode)
        Dim isTrans As Boolean = CType(inValues(3),Boolean)
        Return Me.BeginCmdTransMsg(csn, tidList, cmdSrc, isTrans, callback, asyncState)
    End Function
    
    Private Function OnEndCmdTransMsg(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndCmdTransMsg(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnCmdTransMsgCompleted(ByVal state As Object)
        If (Not (Me.CmdTransMsgCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent CmdTransMsgCompleted(Me, New CmdTransMsgCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub CmdTransMsgAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal isTrans As Boolean)
        Me.CmdTransMsgAsync(csn, tidList, cmdSrc, isTrans, CType(Nothing,Object))
    End Sub
    
    Public Overloads Sub CmdTransMsgAsync(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal isTrans As Boolean, ByVal userState As Object)
        If (Me.onBeginCmdTransMsgDelegate Is Nothing) Then
            Me.onBeginCmdTransMsgDelegate = AddressOf Me.OnBeginCmdTransMsg
        End If
        If (Me.onEndCmdTransMsgDelegate Is Nothing) Then
            Me.onEndCmdTransMsgDelegate = AddressOf Me.OnEndCmdTransMsg
        End If
        If (Me.onCmdTransMsgCompletedDelegate Is Nothing) Then
            Me.onCmdTransMsgCompletedDelegate = AddressOf Me.OnCmdTransMsgCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginCmdTransMsgDelegate, New Object() {csn, tidList, cmdSrc, isTrans}, Me.onEndCmdTransMsgDelegate, Me.onCmdTransMsgCompletedDelegate, userState)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CmdAutoTakePhoto(ByVal request As VoiceBoxService.MainService.CmdAutoTakePhotoRequest) As VoiceBoxService.MainService.CmdAutoTakePhotoResponse Implements VoiceBoxService.MainService.MainServiceSoap.CmdAutoTakePhoto
        Return MyBase.Channel.CmdAutoTakePhoto(request)
    End Function
    
    Public Function CmdAutoTakePhoto(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal subCmd As VoiceBoxService.MainService.EnumSetModePara, ByVal startTime As Date, ByVal endTime As Date, ByVal camera As Integer, ByVal interval As Integer, ByVal resolution As VoiceBoxService.MainService.EnumPhotoResolution) As String
        Dim inValue As VoiceBoxService.MainService.CmdAutoTakePhotoRequest = New VoiceBoxService.MainService.CmdAutoTakePhotoRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdAutoTakePhotoRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.subCmd = subCmd
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.camera = camera
        inValue.Body.interval = interval
        inValue.Body.resolution = resolution
        Dim retVal As VoiceBoxService.MainService.CmdAutoTakePhotoResponse = CType(Me,VoiceBoxService.MainService.MainServiceSoap).CmdAutoTakePhoto(inValue)
        Return retVal.Body.CmdAutoTakePhotoResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginCmdAutoTakePhoto(ByVal request As VoiceBoxService.MainService.CmdAutoTakePhotoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginCmdAutoTakePhoto
        Return MyBase.Channel.BeginCmdAutoTakePhoto(request, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginCmdAutoTakePhoto(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal subCmd As VoiceBoxService.MainService.EnumSetModePara, ByVal startTime As Date, ByVal endTime As Date, ByVal camera As Integer, ByVal interval As Integer, ByVal resolution As VoiceBoxService.MainService.EnumPhotoResolution, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As VoiceBoxService.MainService.CmdAutoTakePhotoRequest = New VoiceBoxService.MainService.CmdAutoTakePhotoRequest()
        inValue.Body = New VoiceBoxService.MainService.CmdAutoTakePhotoRequestBody()
        inValue.Body.csn = csn
        inValue.Body.tidList = tidList
        inValue.Body.cmdSrc = cmdSrc
        inValue.Body.subCmd = subCmd
        inValue.Body.startTime = startTime
        inValue.Body.endTime = endTime
        inValue.Body.camera = camera
        inValue.Body.interval = interval
        inValue.Body.resolution = resolution
        Return CType(Me,VoiceBoxService.MainService.MainServiceSoap).BeginCmdAutoTakePhoto(inValue, callback, asyncState)
    End Function
    
End Class

' Exposes several SOAP operations on a WCF ClientBase client, usually in three calling styles that
' all end in a call on MyBase.Channel. The Implements members hand a prebuilt request message
' straight to the channel. The flat-parameter overloads build that message's Body from plain
' arguments, call through CType(Me, MainServiceSoap) so the Implements member is reached, and
' unwrap the single string result from the response Body. The event-based Async methods pack their
' arguments into an Object array for ClientBase.InvokeAsync. InvokeAsync later calls the matching
' OnBegin and OnEnd helpers, then the OnCompleted helper, which raises the operation's Completed
' event.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' Unpacks the argument array built by HistoryRoadinfoQueryAdviseForZenriRenAsync purely by
    ''' position. The order must stay csn, departureName, destinationsName, categoryType, or a
    ''' String would reach an Integer cast and the call would fail.
    ''' </summary>
    Private Function OnBeginHistoryRoadinfoQueryAdviseForZenriRen(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim departureName As String = CType(inValues(1),String)
        Dim destinationsName As String = CType(inValues(2),String)
        Dim categoryType As Integer = CType(inValues(3),Integer)
        ' The callback and asyncState here come from InvokeAsync, not from the caller of the Async
        ' method. The IAsyncResult returned is what InvokeAsync later hands to
        ' OnEndHistoryRoadinfoQueryAdviseForZenriRen.
        Return Me.BeginHistoryRoadinfoQueryAdviseForZenriRen(csn, departureName, destinationsName, categoryType, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Runs once the channel operation has finished. The one-element array becomes e.Results in the
    ''' completion handler, so the string reply always sits at index 0. An exception from the End
    ''' call is caught by InvokeAsync and reported through e.Error instead of this array.
    ''' </summary>
    Private Function OnEndHistoryRoadinfoQueryAdviseForZenriRen(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndHistoryRoadinfoQueryAdviseForZenriRen(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnHistoryRoadinfoQueryAdviseForZenriRenCompleted(ByVal state As Object)
        ' HistoryRoadinfoQueryAdviseForZenriRenCompletedEvent is the hidden delegate field that
        ' Visual Basic creates for the event. Testing it skips the cast and the argument
        ' allocation when nobody has subscribed, since RaiseEvent would do nothing then anyway.
        If (Not (Me.HistoryRoadinfoQueryAdviseForZenriRenCompletedEvent) Is Nothing) Then
            ' state is the InvokeAsyncCompletedEventArgs that ClientBase builds after the End
            ' step. It carries Results, Error, Cancelled and the caller's userState, and the cast
            ' throws if any other object is passed.
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Re-wraps the four values in the operation-specific args type, so handlers receive a
            ' typed result rather than the raw Object array.
            RaiseEvent HistoryRoadinfoQueryAdviseForZenriRenCompleted(Me, New HistoryRoadinfoQueryAdviseForZenriRenCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as userState, so handlers of overlapping calls cannot tell them apart by
    ''' state.
    ''' </summary>
    Public Overloads Sub HistoryRoadinfoQueryAdviseForZenriRenAsync(ByVal csn As Integer, ByVal departureName As String, ByVal destinationsName As String, ByVal categoryType As Integer)
        Me.HistoryRoadinfoQueryAdviseForZenriRenAsync(csn, departureName, destinationsName, categoryType, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns at once, and the outcome arrives only through
    ''' HistoryRoadinfoQueryAdviseForZenriRenCompleted. The three delegates are created on first
    ''' use and reused by every later call on this client.
    ''' </summary>
    Public Overloads Sub HistoryRoadinfoQueryAdviseForZenriRenAsync(ByVal csn As Integer, ByVal departureName As String, ByVal destinationsName As String, ByVal categoryType As Integer, ByVal userState As Object)
        If (Me.onBeginHistoryRoadinfoQueryAdviseForZenriRenDelegate Is Nothing) Then
            Me.onBeginHistoryRoadinfoQueryAdviseForZenriRenDelegate = AddressOf Me.OnBeginHistoryRoadinfoQueryAdviseForZenriRen
        End If
        If (Me.onEndHistoryRoadinfoQueryAdviseForZenriRenDelegate Is Nothing) Then
            Me.onEndHistoryRoadinfoQueryAdviseForZenriRenDelegate = AddressOf Me.OnEndHistoryRoadinfoQueryAdviseForZenriRen
        End If
        If (Me.onHistoryRoadinfoQueryAdviseForZenriRenCompletedDelegate Is Nothing) Then
            Me.onHistoryRoadinfoQueryAdviseForZenriRenCompletedDelegate = AddressOf Me.OnHistoryRoadinfoQueryAdviseForZenriRenCompleted
        End If
        ' The order of this array is the contract that
        ' OnBeginHistoryRoadinfoQueryAdviseForZenriRen reads by index.
        Me.InvokeAsync(Me.onBeginHistoryRoadinfoQueryAdviseForZenriRenDelegate, New Object() {csn, departureName, destinationsName, categoryType}, Me.onEndHistoryRoadinfoQueryAdviseForZenriRenDelegate, Me.onHistoryRoadinfoQueryAdviseForZenriRenCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the request message unchanged to the channel. The flat overload below reaches this
    ''' member through the interface cast, so both synchronous paths end here. EditorBrowsable
    ''' Advanced keeps it out of default IntelliSense lists.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function HistoryRoadinfoUpdateIsBest(ByVal request As HistoryRoadinfoUpdateIsBestRequest) As HistoryRoadinfoUpdateIsBestResponse Implements VoiceBoxService.MainService.MainServiceSoap.HistoryRoadinfoUpdateIsBest
        Return MyBase.Channel.HistoryRoadinfoUpdateIsBest(request)
    End Function
    
    ''' <summary>
    ''' Blocks until the reply arrives. csn, roadSn and isBest are copied into a fresh request Body,
    ''' and only the result string from the response Body is returned. Errors from the transport or
    ''' the service propagate as exceptions, because nothing here catches them.
    ''' </summary>
    Public Function HistoryRoadinfoUpdateIsBest(ByVal csn As Integer, ByVal roadSn As Integer, ByVal isBest As Integer) As String
        Dim inValue As HistoryRoadinfoUpdateIsBestRequest = New HistoryRoadinfoUpdateIsBestRequest()
        inValue.Body = New HistoryRoadinfoUpdateIsBestRequestBody()
        inValue.Body.csn = csn
        inValue.Body.roadSn = roadSn
        inValue.Body.isBest = isBest
        ' The cast selects the interface member that takes the request message, not this
        ' three-Integer overload of the same name.
        Dim retVal As HistoryRoadinfoUpdateIsBestResponse = CType(Me,MainServiceSoap).HistoryRoadinfoUpdateIsBest(inValue)
        Return retVal.Body.HistoryRoadinfoUpdateIsBestResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginHistoryRoadinfoUpdateIsBest(ByVal request As HistoryRoadinfoUpdateIsBestRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginHistoryRoadinfoUpdateIsBest
        Return MyBase.Channel.BeginHistoryRoadinfoUpdateIsBest(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the Body in the same way as the synchronous overload but returns at once. The
    ''' returned IAsyncResult must later be passed to EndHistoryRoadinfoUpdateIsBest to get the
    ''' reply.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginHistoryRoadinfoUpdateIsBest(ByVal csn As Integer, ByVal roadSn As Integer, ByVal isBest As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As HistoryRoadinfoUpdateIsBestRequest = New HistoryRoadinfoUpdateIsBestRequest()
        inValue.Body = New HistoryRoadinfoUpdateIsBestRequestBody()
        inValue.Body.csn = csn
        inValue.Body.roadSn = roadSn
        inValue.Body.isBest = isBest
        Return CType(Me,MainServiceSoap).BeginHistoryRoadinfoUpdateIsBest(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Implements the interface's End member under another name. The public
    ''' EndHistoryRoadinfoUpdateIsBest below takes the same single IAsyncResult parameter and
    ''' differs only in return type, and Visual Basic cannot overload on return type alone.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndHistoryRoadinfoUpdateIsBest(ByVal result As System.IAsyncResult) As HistoryRoadinfoUpdateIsBestResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndHistoryRoadinfoUpdateIsBest
        Return MyBase.Channel.EndHistoryRoadinfoUpdateIsBest(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndHistoryRoadinfoUpdateIsBest(ByVal result As System.IAsyncResult) As String
        Dim retVal As HistoryRoadinfoUpdateIsBestResponse = CType(Me,MainServiceSoap).EndHistoryRoadinfoUpdateIsBest(result)
        Return retVal.Body.HistoryRoadinfoUpdateIsBestResult
    End Function
    
    ''' <summary>
    ''' Reads the array from HistoryRoadinfoUpdateIsBestAsync by position: csn at 0, roadSn at 1,
    ''' isBest at 2. All three are Integer, so swapping two of them would not fail a cast and would
    ''' send wrong values.
    ''' </summary>
    Private Function OnBeginHistoryRoadinfoUpdateIsBest(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim roadSn As Integer = CType(inValues(1),Integer)
        Dim isBest As Integer = CType(inValues(2),Integer)
        Return Me.BeginHistoryRoadinfoUpdateIsBest(csn, roadSn, isBest, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The string reply becomes the single element of e.Results for
    ''' OnHistoryRoadinfoUpdateIsBestCompleted.
    ''' </summary>
    Private Function OnEndHistoryRoadinfoUpdateIsBest(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndHistoryRoadinfoUpdateIsBest(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnHistoryRoadinfoUpdateIsBestCompleted(ByVal state As Object)
        ' Skips building the event arguments when no handler is attached to
        ' HistoryRoadinfoUpdateIsBestCompleted.
        If (Not (Me.HistoryRoadinfoUpdateIsBestCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent HistoryRoadinfoUpdateIsBestCompleted(Me, New HistoryRoadinfoUpdateIsBestCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same as the overload below with userState set to Nothing.
    ''' </summary>
    Public Overloads Sub HistoryRoadinfoUpdateIsBestAsync(ByVal csn As Integer, ByVal roadSn As Integer, ByVal isBest As Integer)
        Me.HistoryRoadinfoUpdateIsBestAsync(csn, roadSn, isBest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the call and returns before any reply. InvokeAsync runs
    ''' OnBeginHistoryRoadinfoUpdateIsBest with the array, then OnEndHistoryRoadinfoUpdateIsBest
    ''' when the channel completes. Finally it posts OnHistoryRoadinfoUpdateIsBestCompleted to the
    ''' synchronization context captured by this call. The three delegates are cached in fields on
    ''' first use.
    ''' </summary>
    Public Overloads Sub HistoryRoadinfoUpdateIsBestAsync(ByVal csn As Integer, ByVal roadSn As Integer, ByVal isBest As Integer, ByVal userState As Object)
        If (Me.onBeginHistoryRoadinfoUpdateIsBestDelegate Is Nothing) Then
            Me.onBeginHistoryRoadinfoUpdateIsBestDelegate = AddressOf Me.OnBeginHistoryRoadinfoUpdateIsBest
        End If
        If (Me.onEndHistoryRoadinfoUpdateIsBestDelegate Is Nothing) Then
            Me.onEndHistoryRoadinfoUpdateIsBestDelegate = AddressOf Me.OnEndHistoryRoadinfoUpdateIsBest
        End If
        If (Me.onHistoryRoadinfoUpdateIsBestCompletedDelegate Is Nothing) Then
            Me.onHistoryRoadinfoUpdateIsBestCompletedDelegate = AddressOf Me.OnHistoryRoadinfoUpdateIsBestCompleted
        End If
        ' The array order csn, roadSn, isBest is the index contract that
        ' OnBeginHistoryRoadinfoUpdateIsBest reads. userState comes back unchanged in the
        ' Completed event args.
        Me.InvokeAsync(Me.onBeginHistoryRoadinfoUpdateIsBestDelegate, New Object() {csn, roadSn, isBest}, Me.onEndHistoryRoadinfoUpdateIsBestDelegate, Me.onHistoryRoadinfoUpdateIsBestCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Sends the request message straight to the channel. The flat ZipCodeQuery overload and the
    ''' interface cast both arrive here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ZipCodeQuery(ByVal request As ZipCodeQueryRequest) As ZipCodeQueryResponse Implements VoiceBoxService.MainService.MainServiceSoap.ZipCodeQuery
        Return MyBase.Channel.ZipCodeQuery(request)
    End Function
    
    ''' <summary>
    ''' Synchronous lookup. zipType and the three name strings are copied into a new request Body,
    ''' and the service's string reply is returned. None of the arguments is checked before sending.
    ''' </summary>
    Public Function ZipCodeQuery(ByVal zipType As Integer, ByVal provinceName As String, ByVal cityName As String, ByVal regionName As String) As String
        Dim inValue As ZipCodeQueryRequest = New ZipCodeQueryRequest()
        inValue.Body = New ZipCodeQueryRequestBody()
        inValue.Body.zipType = zipType
        inValue.Body.provinceName = provinceName
        inValue.Body.cityName = cityName
        inValue.Body.regionName = regionName
        ' Dispatches through the interface member, which passes the message on to MyBase.Channel.
        Dim retVal As ZipCodeQueryResponse = CType(Me,MainServiceSoap).ZipCodeQuery(inValue)
        Return retVal.Body.ZipCodeQueryResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginZipCodeQuery(ByVal request As ZipCodeQueryRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginZipCodeQuery
        Return MyBase.Channel.BeginZipCodeQuery(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the same Body as the synchronous overload and starts the call without waiting. Pass
    ''' the returned IAsyncResult to EndZipCodeQuery.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginZipCodeQuery(ByVal zipType As Integer, ByVal provinceName As String, ByVal cityName As String, ByVal regionName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As ZipCodeQueryRequest = New ZipCodeQueryRequest()
        inValue.Body = New ZipCodeQueryRequestBody()
        inValue.Body.zipType = zipType
        inValue.Body.provinceName = provinceName
        inValue.Body.cityName = cityName
        inValue.Body.regionName = regionName
        Return CType(Me,MainServiceSoap).BeginZipCodeQuery(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Named apart from EndZipCodeQuery because both take one IAsyncResult and would differ only by
    ''' return type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndZipCodeQuery(ByVal result As System.IAsyncResult) As ZipCodeQueryResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndZipCodeQuery
        Return MyBase.Channel.EndZipCodeQuery(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndZipCodeQuery(ByVal result As System.IAsyncResult) As String
        Dim retVal As ZipCodeQueryResponse = CType(Me,MainServiceSoap).EndZipCodeQuery(result)
        Return retVal.Body.ZipCodeQueryResult
    End Function
    
    ''' <summary>
    ''' Unpacks the array from ZipCodeQueryAsync by index: zipType at 0, then provinceName, cityName
    ''' and regionName at 1, 2 and 3. The three names share one type, so reordering them in either
    ''' place would pass every cast and send each name to the wrong field.
    ''' </summary>
    Private Function OnBeginZipCodeQuery(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim cityName As String
        Dim zipType As Integer = CType(inValues(0),Integer)
        Dim provinceName As String = CType(inValues(1),String)
        cityName = CType(inValues(2),String)
        Dim regionName As String = CType(inValues(3),String)
        Return Me.BeginZipCodeQuery(zipType, provinceName, cityName, regionName, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the reply so that e.Results(0) holds the ZipCodeQuery string.
    ''' </summary>
    Private Function OnEndZipCodeQuery(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndZipCodeQuery(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnZipCodeQueryCompleted(ByVal state As Object)
        ' Builds event args only when ZipCodeQueryCompleted has a subscriber.
        If (Not (Me.ZipCodeQueryCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent ZipCodeQueryCompleted(Me, New ZipCodeQueryCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Delegates with a Nothing userState.
    ''' </summary>
    Public Overloads Sub ZipCodeQueryAsync(ByVal zipType As Integer, ByVal provinceName As String, ByVal cityName As String, ByVal regionName As String)
        Me.ZipCodeQueryAsync(zipType, provinceName, cityName, regionName, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily caches the three ZipCodeQuery delegates, then hands them to InvokeAsync and returns
    ''' immediately. The result arrives only through ZipCodeQueryCompleted.
    ''' </summary>
    Public Overloads Sub ZipCodeQueryAsync(ByVal zipType As Integer, ByVal provinceName As String, ByVal cityName As String, ByVal regionName As String, ByVal userState As Object)
        If (Me.onBeginZipCodeQueryDelegate Is Nothing) Then
            Me.onBeginZipCodeQueryDelegate = AddressOf Me.OnBeginZipCodeQuery
        End If
        If (Me.onEndZipCodeQueryDelegate Is Nothing) Then
            Me.onEndZipCodeQueryDelegate = AddressOf Me.OnEndZipCodeQuery
        End If
        If (Me.onZipCodeQueryCompletedDelegate Is Nothing) Then
            Me.onZipCodeQueryCompletedDelegate = AddressOf Me.OnZipCodeQueryCompleted
        End If
        ' The array order zipType, provinceName, cityName, regionName must match the indexes read
        ' in OnBeginZipCodeQuery.
        Me.InvokeAsync(Me.onBeginZipCodeQueryDelegate, New Object() {zipType, provinceName, cityName, regionName}, Me.onEndZipCodeQueryDelegate, Me.onZipCodeQueryCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the UserAdviseAdd request message to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UserAdviseAdd(ByVal request As UserAdviseAddRequest) As UserAdviseAddResponse Implements VoiceBoxService.MainService.MainServiceSoap.UserAdviseAdd
        Return MyBase.Channel.UserAdviseAdd(request)
    End Function
    
    ''' <summary>
    ''' Synchronously sends userName, advise and src in a new request Body and returns the string
    ''' result from the response.
    ''' </summary>
    Public Function UserAdviseAdd(ByVal userName As String, ByVal advise As String, ByVal src As Integer) As String
        Dim inValue As UserAdviseAddRequest = New UserAdviseAddRequest()
        inValue.Body = New UserAdviseAddRequestBody()
        inValue.Body.userName = userName
        inValue.Body.advise = advise
        inValue.Body.src = src
        Dim retVal As UserAdviseAddResponse = CType(Me,MainServiceSoap).UserAdviseAdd(inValue)
        Return retVal.Body.UserAdviseAddResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUserAdviseAdd(ByVal request As UserAdviseAddRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginUserAdviseAdd
        Return MyBase.Channel.BeginUserAdviseAdd(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts UserAdviseAdd without blocking. The IAsyncResult goes to EndUserAdviseAdd.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUserAdviseAdd(ByVal userName As String, ByVal advise As String, ByVal src As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As UserAdviseAddRequest = New UserAdviseAddRequest()
        inValue.Body = New UserAdviseAddRequestBody()
        inValue.Body.userName = userName
        inValue.Body.advise = advise
        inValue.Body.src = src
        Return CType(Me,MainServiceSoap).BeginUserAdviseAdd(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Takes a separate name because the public EndUserAdviseAdd has the same parameter list and a
    ''' different return type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndUserAdviseAdd(ByVal result As System.IAsyncResult) As UserAdviseAddResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndUserAdviseAdd
        Return MyBase.Channel.EndUserAdviseAdd(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndUserAdviseAdd(ByVal result As System.IAsyncResult) As String
        Dim retVal As UserAdviseAddResponse = CType(Me,MainServiceSoap).EndUserAdviseAdd(result)
        Return retVal.Body.UserAdviseAddResult
    End Function
    
    ''' <summary>
    ''' Reads userName at 0, advise at 1 and src at 2. userName and advise are both String, so
    ''' exchanging them would not be caught by any cast.
    ''' </summary>
    Private Function OnBeginUserAdviseAdd(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim advise As String
        Dim userName As String = CType(inValues(0),String)
        advise = CType(inValues(1),String)
        Dim src As Integer = CType(inValues(2),Integer)
        Return Me.BeginUserAdviseAdd(userName, advise, src, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Places the reply at index 0 of e.Results.
    ''' </summary>
    Private Function OnEndUserAdviseAdd(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndUserAdviseAdd(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnUserAdviseAddCompleted(ByVal state As Object)
        ' Skips the cast and allocation when UserAdviseAddCompleted has no handlers.
        If (Not (Me.UserAdviseAddCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent UserAdviseAddCompleted(Me, New UserAdviseAddCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Calls the full overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub UserAdviseAddAsync(ByVal userName As String, ByVal advise As String, ByVal src As Integer)
        Me.UserAdviseAddAsync(userName, advise, src, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the three UserAdviseAdd delegates on first use, then starts the call through
    ''' InvokeAsync. The outcome, including any error, arrives through UserAdviseAddCompleted.
    ''' </summary>
    Public Overloads Sub UserAdviseAddAsync(ByVal userName As String, ByVal advise As String, ByVal src As Integer, ByVal userState As Object)
        If (Me.onBeginUserAdviseAddDelegate Is Nothing) Then
            Me.onBeginUserAdviseAddDelegate = AddressOf Me.OnBeginUserAdviseAdd
        End If
        If (Me.onEndUserAdviseAddDelegate Is Nothing) Then
            Me.onEndUserAdviseAddDelegate = AddressOf Me.OnEndUserAdviseAdd
        End If
        If (Me.onUserAdviseAddCompletedDelegate Is Nothing) Then
            Me.onUserAdviseAddCompletedDelegate = AddressOf Me.OnUserAdviseAddCompleted
        End If
        ' userName, advise, src is the positional layout that OnBeginUserAdviseAdd depends on.
        Me.InvokeAsync(Me.onBeginUserAdviseAddDelegate, New Object() {userName, advise, src}, Me.onEndUserAdviseAddDelegate, Me.onUserAdviseAddCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Implements the interface member under a prefixed name. The class therefore exposes only the
    ''' String overload as UserAdviseQueryByUsername, and the request form is reachable only through
    ''' a MainServiceSoap reference, as the overload below uses it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_UserAdviseQueryByUsername(ByVal request As UserAdviseQueryByUsernameRequest) As UserAdviseQueryByUsernameResponse Implements VoiceBoxService.MainService.MainServiceSoap.UserAdviseQueryByUsername
        Return MyBase.Channel.UserAdviseQueryByUsername(request)
    End Function
    
    ''' <summary>
    ''' Wraps userName in a request Body, sends it synchronously and returns the result string.
    ''' </summary>
    Public Function UserAdviseQueryByUsername(ByVal userName As String) As String
        Dim inValue As UserAdviseQueryByUsernameRequest = New UserAdviseQueryByUsernameRequest()
        inValue.Body = New UserAdviseQueryByUsernameRequestBody()
        inValue.Body.userName = userName
        Dim retVal As UserAdviseQueryByUsernameResponse = CType(Me,MainServiceSoap).UserAdviseQueryByUsername(inValue)
        Return retVal.Body.UserAdviseQueryByUsernameResult
    End Function
    
    ''' <summary>
    ''' Prefixed for the same reason as the synchronous member. Callers reach it through a
    ''' MainServiceSoap reference or the String overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_BeginUserAdviseQueryByUsername(ByVal request As UserAdviseQueryByUsernameRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginUserAdviseQueryByUsername
        Return MyBase.Channel.BeginUserAdviseQueryByUsername(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Starts the query without waiting. Pass the IAsyncResult to EndUserAdviseQueryByUsername.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUserAdviseQueryByUsername(ByVal userName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As UserAdviseQueryByUsernameRequest = New UserAdviseQueryByUsernameRequest()
        inValue.Body = New UserAdviseQueryByUsernameRequestBody()
        inValue.Body.userName = userName
        Return CType(Me,MainServiceSoap).BeginUserAdviseQueryByUsername(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Kept apart from EndUserAdviseQueryByUsername, which has the same parameter and a different
    ''' return type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndUserAdviseQueryByUsername(ByVal result As System.IAsyncResult) As UserAdviseQueryByUsernameResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndUserAdviseQueryByUsername
        Return MyBase.Channel.EndUserAdviseQueryByUsername(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndUserAdviseQueryByUsername(ByVal result As System.IAsyncResult) As String
        Dim retVal As UserAdviseQueryByUsernameResponse = CType(Me,MainServiceSoap).EndUserAdviseQueryByUsername(result)
        Return retVal.Body.UserAdviseQueryByUsernameResult
    End Function
    
    ''' <summary>
    ''' The argument array holds only userName, at index 0.
    ''' </summary>
    Private Function OnBeginUserAdviseQueryByUsername(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim userName As String = CType(inValues(0),String)
        Return Me.BeginUserAdviseQueryByUsername(userName, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the reply as the single element of e.Results.
    ''' </summary>
    Private Function OnEndUserAdviseQueryByUsername(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndUserAdviseQueryByUsername(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnUserAdviseQueryByUsernameCompleted(ByVal state As Object)
        ' Raises UserAdviseQueryByUsernameCompleted only when a handler exists, rebuilding the
        ' args from ClientBase's completion data.
        If (Not (Me.UserAdviseQueryByUsernameCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent UserAdviseQueryByUsernameCompleted(Me, New UserAdviseQueryByUsernameCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub UserAdviseQueryByUsernameAsync(ByVal userName As String)
        Me.UserAdviseQueryByUsernameAsync(userName, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the three delegates on first use and starts the call through InvokeAsync. The method
    ''' returns before the service replies.
    ''' </summary>
    Public Overloads Sub UserAdviseQueryByUsernameAsync(ByVal userName As String, ByVal userState As Object)
        If (Me.onBeginUserAdviseQueryByUsernameDelegate Is Nothing) Then
            Me.onBeginUserAdviseQueryByUsernameDelegate = AddressOf Me.OnBeginUserAdviseQueryByUsername
        End If
        If (Me.onEndUserAdviseQueryByUsernameDelegate Is Nothing) Then
            Me.onEndUserAdviseQueryByUsernameDelegate = AddressOf Me.OnEndUserAdviseQueryByUsername
        End If
        If (Me.onUserAdviseQueryByUsernameCompletedDelegate Is Nothing) Then
            Me.onUserAdviseQueryByUsernameCompletedDelegate = AddressOf Me.OnUserAdviseQueryByUsernameCompleted
        End If
        ' The single-element array matches the one index that OnBeginUserAdviseQueryByUsername
        ' reads.
        Me.InvokeAsync(Me.onBeginUserAdviseQueryByUsernameDelegate, New Object() {userName}, Me.onEndUserAdviseQueryByUsernameDelegate, Me.onUserAdviseQueryByUsernameCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the UserAdviseQueryByDate request message unchanged to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UserAdviseQueryByDate(ByVal request As UserAdviseQueryByDateRequest) As UserAdviseQueryByDateResponse Implements VoiceBoxService.MainService.MainServiceSoap.UserAdviseQueryByDate
        Return MyBase.Channel.UserAdviseQueryByDate(request)
    End Function
    
    ''' <summary>
    ''' Sends stStr, etStr and src synchronously. The two strings are passed through as given, with
    ''' no parsing here, and the service's string reply is returned.
    ''' </summary>
    Public Function UserAdviseQueryByDate(ByVal stStr As String, ByVal etStr As String, ByVal src As Integer) As String
        Dim inValue As UserAdviseQueryByDateRequest = New UserAdviseQueryByDateRequest()
        inValue.Body = New UserAdviseQueryByDateRequestBody()
        inValue.Body.stStr = stStr
        inValue.Body.etStr = etStr
        inValue.Body.src = src
        Dim retVal As UserAdviseQueryByDateResponse = CType(Me,MainServiceSoap).UserAdviseQueryByDate(inValue)
        Return retVal.Body.UserAdviseQueryByDateResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUserAdviseQueryByDate(ByVal request As UserAdviseQueryByDateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements VoiceBoxService.MainService.MainServiceSoap.BeginUserAdviseQueryByDate
        Return MyBase.Channel.BeginUserAdviseQueryByDate(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the same Body as the synchronous overload and begins the call. Finish it with
    ''' EndUserAdviseQueryByDate.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUserAdviseQueryByDate(ByVal stStr As String, ByVal etStr As String, ByVal src As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As UserAdviseQueryByDateRequest = New UserAdviseQueryByDateRequest()
        inValue.Body = New UserAdviseQueryByDateRequestBody()
        inValue.Body.stStr = stStr
        inValue.Body.etStr = etStr
        inValue.Body.src = src
        Return CType(Me,MainServiceSoap).BeginUserAdviseQueryByDate(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Named apart from EndUserAdviseQueryByDate, which shares its IAsyncResult parameter and
    ''' differs only in return type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndUserAdviseQueryByDate(ByVal result As System.IAsyncResult) As UserAdviseQueryByDateResponse Implements VoiceBoxService.MainService.MainServiceSoap.EndUserAdviseQueryByDate
        Return MyBase.Channel.EndUserAdviseQueryByDate(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndUserAdviseQueryByDate(ByVal result As System.IAsyncResult) As String
        Dim retVal As UserAdviseQueryByDateResponse = CType(Me,MainServiceSoap).EndUserAdviseQueryByDate(result)
        Return retVal.Body.UserAdviseQueryByDateResult
    End Function
    
    ''' <summary>
    ''' Reads stStr at 0, etStr at 1 and src at 2, the same positional layout the other OnBegin
    ''' helpers use. stStr and etStr are both String, so swapping them would pass the casts and
    ''' silently exchange the two values.
    ''' </summary>
    Private Function OnBeginUserAdviseQueryByDate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim etStr As String
        Dim stStr As String = CType(inValues(0),String)
        etStr = CType(inValues(1),String)
        Dim src As Integer = CType(inValues(2),Integer)
        Return Me.BeginUserAdviseQueryByDate(stStr, etStr, src, callback, asyncState)
    End Function
    
End Class

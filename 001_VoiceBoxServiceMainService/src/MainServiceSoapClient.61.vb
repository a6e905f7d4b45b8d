Option Strict On
Option Explicit On



Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of MainServiceSoap)
    Implements MainServiceSoap
    
    ''' <summary>
    ''' EditorBrowsableState.Advanced hides this message-level overload from IntelliSense by
    ''' default. The overload below builds the same request from plain arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateMapAddtionalsRegion(ByVal request As UpdateMapAddtionalsRegionRequest) As UpdateMapAddtionalsRegionResponse Implements MainServiceSoap.UpdateMapAddtionalsRegion
        ' The request goes to the channel as is. csn, mmlStr and isTidLogin are not checked on
        ' this side.
        Return MyBase.Channel.UpdateMapAddtionalsRegion(request)
    End Function
    
    ''' <summary>
    ''' Blocks the calling thread until the service replies. A service fault or channel failure
    ''' is thrown from here. The result string is returned as the service sent it, with no
    ''' checking on this side.
    ''' </summary>
    Public Function UpdateMapAddtionalsRegion(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean) As String
        Dim inValue As UpdateMapAddtionalsRegionRequest = New UpdateMapAddtionalsRegionRequest
        ' The body is created and attached before any field is written, so the three assignments
        ' below fill this new body and not a body shared with another call; each call gets its own
        ' request and body.
        inValue.Body = New UpdateMapAddtionalsRegionRequestBody
        inValue.Body.csn = csn
        inValue.Body.mmlStr = mmlStr
        inValue.Body.isTidLogin = isTidLogin
        ' Casting to MainServiceSoap routes the call through the interface member, which is
        ' the request-message overload above. Calling by name with these arguments would not
        ' reach the channel.
        Dim retVal As UpdateMapAddtionalsRegionResponse = CType(Me,MainServiceSoap).UpdateMapAddtionalsRegion(inValue)
        ' Only the result string inside the response body is returned. The response wrapper is
        ' dropped once this value is read.
        Return retVal.Body.UpdateMapAddtionalsRegionResult
    End Function
    
    ''' <summary>
    ''' Starts the call and returns at once. The IAsyncResult it returns must later go to the End
    ''' member of this same operation, which is where the reply or any fault is collected. If
    ''' callback is not Nothing, it runs when the call finishes.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUpdateMapAddtionalsRegion(ByVal request As UpdateMapAddtionalsRegionRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements MainServiceSoap.BeginUpdateMapAddtionalsRegion
        Return MyBase.Channel.BeginUpdateMapAddtionalsRegion(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the same request as the blocking overload, then starts it without waiting. asyncState
    ''' is carried through unchanged and can be read back from the returned IAsyncResult's
    ''' AsyncState.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUpdateMapAddtionalsRegion(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As UpdateMapAddtionalsRegionRequest = New UpdateMapAddtionalsRegionRequest
        inValue.Body = New UpdateMapAddtionalsRegionRequestBody
        inValue.Body.csn = csn
        inValue.Body.mmlStr = mmlStr
        inValue.Body.isTidLogin = isTidLogin
        ' The cast reaches the interface Begin member above, which hands the whole message to the
        ' channel.
        Return CType(Me,MainServiceSoap).BeginUpdateMapAddtionalsRegion(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The interface's End member has this prefixed name because the plain name
    ''' EndUpdateMapAddtionalsRegion belongs to the String-returning overload below. Both take a
    ''' single IAsyncResult, and Visual Basic cannot overload on return type alone. The Implements
    ''' clause still binds this method to the interface member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndUpdateMapAddtionalsRegion(ByVal result As System.IAsyncResult) As UpdateMapAddtionalsRegionResponse Implements MainServiceSoap.EndUpdateMapAddtionalsRegion
        ' Under the Begin/End pattern, a service fault or channel error from the call is thrown
        ' here, when the result is collected, and not from Begin.
        Return MyBase.Channel.EndUpdateMapAddtionalsRegion(result)
    End Function
    
    ''' <summary>
    ''' Call it once for each Begin, passing the IAsyncResult that BeginUpdateMapAddtionalsRegion
    ''' returned. If the call has not finished yet, End waits until it does.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndUpdateMapAddtionalsRegion(ByVal result As System.IAsyncResult) As String
        ' A plain Me.EndUpdateMapAddtionalsRegion(result) would bind to this same method, because
        ' the argument types match, and would recurse without end. The cast is what reaches the
        ' prefixed interface member.
        Dim retVal As UpdateMapAddtionalsRegionResponse = CType(Me,MainServiceSoap).EndUpdateMapAddtionalsRegion(result)
        Return retVal.Body.UpdateMapAddtionalsRegionResult
    End Function
    
    ''' <summary>
    ''' InvokeAsync calls this with the object array it was given, plus its own callback and state.
    ''' Those two must be passed on unchanged, because the callback is how InvokeAsync learns that
    ''' the channel call has ended and then calls OnEnd.
    ''' </summary>
    Private Function OnBeginUpdateMapAddtionalsRegion(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' These indexes must match the array built in UpdateMapAddtionalsRegionAsync: 0 is
        ' csn, 1 is mmlStr, 2 is isTidLogin. Reordering either side sends values to the wrong
        ' fields or makes the conversion throw.
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim mmlStr As String = CType(inValues(1),String)
        ' Option Strict On requires explicit conversions from Object. The values the Async method
        ' boxed into the array unbox here to their original types; a Nothing in slot 1 comes out
        ' as a Nothing string.
        Dim isTidLogin As Boolean = CType(inValues(2),Boolean)
        ' Goes back through the plain-argument Begin overload, so an event-based call builds its
        ' request the same way as a direct Begin call.
        Return Me.BeginUpdateMapAddtionalsRegion(csn, mmlStr, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' InvokeAsync calls this after the channel operation finishes. If the End call throws,
    ''' InvokeAsync catches the exception and passes it to the completed callback; it does not
    ''' escape to the caller of the Async method.
    ''' </summary>
    Private Function OnEndUpdateMapAddtionalsRegion(ByVal result As System.IAsyncResult) As Object()
        ' InvokeAsync expects results as an object array. The single String goes in slot 0 and
        ' reaches the completed handler as e.Results.
        Dim retVal As String = Me.EndUpdateMapAddtionalsRegion(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' InvokeAsync posts this method to the synchronization context it captured when the call
    ''' started. Handlers of the completed event therefore run there and not on the thread that
    ''' finished the channel call.
    ''' </summary>
    Private Sub OnUpdateMapAddtionalsRegionCompleted(ByVal state As Object)
        ' UpdateMapAddtionalsRegionCompletedEvent is the hidden field behind the event. With
        ' no subscriber, no event args are built and the result is dropped.
        If (Not (Me.UpdateMapAddtionalsRegionCompletedEvent) Is Nothing) Then
            ' The state is the InvokeAsyncCompletedEventArgs that ClientBase.InvokeAsync
            ' passes to the completion callback. A failed call arrives here with e.Error set;
            ' it is not thrown.
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on in this order to the
            ' operation's own event args. When the call failed, there is no array from OnEnd in
            ' Results, so a handler should check Error before using the result.
            RaiseEvent UpdateMapAddtionalsRegionCompleted(Me, New UpdateMapAddtionalsRegionCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as the user state, so e.UserState is Nothing in the completed event.
    ''' </summary>
    Public Overloads Sub UpdateMapAddtionalsRegionAsync(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean)
        ' Uses the same cached delegates and the same InvokeAsync path as the four-argument
        ' overload.
        Me.UpdateMapAddtionalsRegionAsync(csn, mmlStr, isTidLogin, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState comes back unchanged as e.UserState. This lets a caller with several updates
    ''' in flight match each completion to its request.
    ''' </summary>
    Public Overloads Sub UpdateMapAddtionalsRegionAsync(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean, ByVal userState As Object)
        ' The three delegates are created on first use and kept for the life of this client.
        ' Later calls reuse them instead of allocating new ones.
        If (Me.onBeginUpdateMapAddtionalsRegionDelegate Is Nothing) Then
            ' AddressOf Me binds each delegate to this client instance, so a cached delegate
            ' always calls back into this client and its channel.
            Me.onBeginUpdateMapAddtionalsRegionDelegate = AddressOf Me.OnBeginUpdateMapAddtionalsRegion
        End If
        If (Me.onEndUpdateMapAddtionalsRegionDelegate Is Nothing) Then
            Me.onEndUpdateMapAddtionalsRegionDelegate = AddressOf Me.OnEndUpdateMapAddtionalsRegion
        End If
        If (Me.onUpdateMapAddtionalsRegionCompletedDelegate Is Nothing) Then
            Me.onUpdateMapAddtionalsRegionCompletedDelegate = AddressOf Me.OnUpdateMapAddtionalsRegionCompleted
        End If
        ' ClientBase.InvokeAsync captures the caller's synchronization context. A call started
        ' on a UI thread therefore raises the completed event back on that thread. This method
        ' returns at once, and failures from Begin or End are reported only through the event.
        MyBase.InvokeAsync(Me.onBeginUpdateMapAddtionalsRegionDelegate, New Object() {csn, mmlStr, isTidLogin}, Me.onEndUpdateMapAddtionalsRegionDelegate, Me.onUpdateMapAddtionalsRegionCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level form of the Point add. It passes the whole request message to the channel and
    ''' returns the whole response message, so the caller unpacks the body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function AddMapAddtionalsPoint(ByVal request As AddMapAddtionalsPointRequest) As AddMapAddtionalsPointResponse Implements MainServiceSoap.AddMapAddtionalsPoint
        Return MyBase.Channel.AddMapAddtionalsPoint(request)
    End Function
    
    ''' <summary>
    ''' Blocking call. Faults are thrown from here, and the result string is returned unchanged.
    ''' </summary>
    Public Function AddMapAddtionalsPoint(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean) As String
        ' A new request and body per call, filled with csn, mmlStr and isTidLogin. Every operation
        ' in this class except the Line add uses these same three body field names.
        Dim inValue As AddMapAddtionalsPointRequest = New AddMapAddtionalsPointRequest
        inValue.Body = New AddMapAddtionalsPointRequestBody
        inValue.Body.csn = csn
        inValue.Body.mmlStr = mmlStr
        inValue.Body.isTidLogin = isTidLogin
        ' As in the Region update, the cast sends the call through the interface to the
        ' request-message overload.
        Dim retVal As AddMapAddtionalsPointResponse = CType(Me,MainServiceSoap).AddMapAddtionalsPoint(inValue)
        ' Returns just AddMapAddtionalsPointResult from the response body.
        Return retVal.Body.AddMapAddtionalsPointResult
    End Function
    
    ''' <summary>
    ''' Starts the Point add on the channel without waiting. Pass the returned IAsyncResult to this
    ''' operation's End member, not to another operation's End.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginAddMapAddtionalsPoint(ByVal request As AddMapAddtionalsPointRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements MainServiceSoap.BeginAddMapAddtionalsPoint
        Return MyBase.Channel.BeginAddMapAddtionalsPoint(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the three values in a new request, then goes through the interface cast to the
    ''' message-level Begin above.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginAddMapAddtionalsPoint(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As AddMapAddtionalsPointRequest = New AddMapAddtionalsPointRequest
        inValue.Body = New AddMapAddtionalsPointRequestBody
        inValue.Body.csn = csn
        inValue.Body.mmlStr = mmlStr
        inValue.Body.isTidLogin = isTidLogin
        Return CType(Me,MainServiceSoap).BeginAddMapAddtionalsPoint(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Carries a prefix for the same reason as in the Region update: the String-returning
    ''' EndAddMapAddtionalsPoint has the same parameter list. A fault from the Point add surfaces
    ''' here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndAddMapAddtionalsPoint(ByVal result As System.IAsyncResult) As AddMapAddtionalsPointResponse Implements MainServiceSoap.EndAddMapAddtionalsPoint
        Return MyBase.Channel.EndAddMapAddtionalsPoint(result)
    End Function
    
    ''' <summary>
    ''' Waits for the Point add if it is still running. The cast below avoids binding back to this
    ''' method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndAddMapAddtionalsPoint(ByVal result As System.IAsyncResult) As String
        Dim retVal As AddMapAddtionalsPointResponse = CType(Me,MainServiceSoap).EndAddMapAddtionalsPoint(result)
        Return retVal.Body.AddMapAddtionalsPointResult
    End Function
    
    Private Function OnBeginAddMapAddtionalsPoint(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The order csn, mmlStr, isTidLogin must match the array built in
        ' AddMapAddtionalsPointAsync.
        Dim csn As Integer = CType(inValues(0),Integer)
        ' Slot 1 must hold a String or Nothing. Both convert cleanly, and anything else fails
        ' before a request is built.
        Dim mmlStr As String = CType(inValues(1),String)
        Dim isTidLogin As Boolean = CType(inValues(2),Boolean)
        ' Forwards the callback and state from InvokeAsync unchanged, so InvokeAsync still
        ' receives the completion.
        Return Me.BeginAddMapAddtionalsPoint(csn, mmlStr, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Collects the Point add result for InvokeAsync. An exception thrown by the End call is caught
    ''' by InvokeAsync and reaches the completed handler as e.Error.
    ''' </summary>
    Private Function OnEndAddMapAddtionalsPoint(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndAddMapAddtionalsPoint(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnAddMapAddtionalsPointCompleted(ByVal state As Object)
        ' Skips building event args when nobody has subscribed. Errors then go unseen.
        If (Not (Me.AddMapAddtionalsPointCompletedEvent) Is Nothing) Then
            ' The cast relies on this method being used only as the completion callback that
            ' AddMapAddtionalsPointAsync gives to InvokeAsync. A state of any other type would
            ' make the cast throw.
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent AddMapAddtionalsPointCompleted(Me, New AddMapAddtionalsPointCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same as the four-argument overload, with userState set to Nothing.
    ''' </summary>
    Public Overloads Sub AddMapAddtionalsPointAsync(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean)
        Me.AddMapAddtionalsPointAsync(csn, mmlStr, isTidLogin, Nothing)
    End Sub
    
    Public Overloads Sub AddMapAddtionalsPointAsync(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean, ByVal userState As Object)
        ' The three delegate fields are filled on first use and reused afterwards, as in the
        ' Region update.
        If (Me.onBeginAddMapAddtionalsPointDelegate Is Nothing) Then
            Me.onBeginAddMapAddtionalsPointDelegate = AddressOf Me.OnBeginAddMapAddtionalsPoint
        End If
        If (Me.onEndAddMapAddtionalsPointDelegate Is Nothing) Then
            Me.onEndAddMapAddtionalsPointDelegate = AddressOf Me.OnEndAddMapAddtionalsPoint
        End If
        If (Me.onAddMapAddtionalsPointCompletedDelegate Is Nothing) Then
            Me.onAddMapAddtionalsPointCompletedDelegate = AddressOf Me.OnAddMapAddtionalsPointCompleted
        End If
        ' The completed event is raised on the context captured here. userState returns as
        ' e.UserState.
        MyBase.InvokeAsync(Me.onBeginAddMapAddtionalsPointDelegate, New Object() {csn, mmlStr, isTidLogin}, Me.onEndAddMapAddtionalsPointDelegate, Me.onAddMapAddtionalsPointCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level Line add. Its request body carries mmlZipStr, not mmlStr.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function AddMapAddtionalsLine(ByVal request As AddMapAddtionalsLineRequest) As AddMapAddtionalsLineResponse Implements MainServiceSoap.AddMapAddtionalsLine
        Return MyBase.Channel.AddMapAddtionalsLine(request)
    End Function
    
    ''' <summary>
    ''' The Line operations name their text field mmlZipStr where the others use mmlStr, so
    ''' request bodies are not interchangeable across operations. The string is forwarded
    ''' unchanged.
    ''' </summary>
    Public Function AddMapAddtionalsLine(ByVal csn As Integer, ByVal mmlZipStr As String, ByVal isTidLogin As Boolean) As String
        ' The string parameter goes into mmlZipStr. That is the one body field name here that
        ' differs from the other operations; csn and isTidLogin keep the same names.
        Dim inValue As AddMapAddtionalsLineRequest = New AddMapAddtionalsLineRequest
        inValue.Body = New AddMapAddtionalsLineRequestBody
        inValue.Body.csn = csn
        inValue.Body.mmlZipStr = mmlZipStr
        inValue.Body.isTidLogin = isTidLogin
        Dim retVal As AddMapAddtionalsLineResponse = CType(Me,MainServiceSoap).AddMapAddtionalsLine(inValue)
        ' Returns only AddMapAddtionalsLineResult; the rest of the response is dropped.
        Return retVal.Body.AddMapAddtionalsLineResult
    End Function
    
    ''' <summary>
    ''' Starts the Line add on the channel and returns at once. The reply or fault is collected
    ''' through this operation's End member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginAddMapAddtionalsLine(ByVal request As AddMapAddtionalsLineRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements MainServiceSoap.BeginAddMapAddtionalsLine
        Return MyBase.Channel.BeginAddMapAddtionalsLine(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Same argument order as the blocking Line overload, with callback and asyncState added at the
    ''' end; mmlZipStr is the second argument.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginAddMapAddtionalsLine(ByVal csn As Integer, ByVal mmlZipStr As String, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As AddMapAddtionalsLineRequest = New AddMapAddtionalsLineRequest
        inValue.Body = New AddMapAddtionalsLineRequestBody
        inValue.Body.csn = csn
        inValue.Body.mmlZipStr = mmlZipStr
        inValue.Body.isTidLogin = isTidLogin
        ' The cast sends the built message to the interface Begin member above.
        Return CType(Me,MainServiceSoap).BeginAddMapAddtionalsLine(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed so that it does not clash with the String-returning EndAddMapAddtionalsLine, which
    ''' takes the same IAsyncResult argument.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndAddMapAddtionalsLine(ByVal result As System.IAsyncResult) As AddMapAddtionalsLineResponse Implements MainServiceSoap.EndAddMapAddtionalsLine
        ' Any service fault or channel error from the Line add is thrown from this call.
        Return MyBase.Channel.EndAddMapAddtionalsLine(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndAddMapAddtionalsLine(ByVal result As System.IAsyncResult) As String
        ' The cast reaches the prefixed interface member. A plain call by this name would bind
        ' back to this method itself.
        Dim retVal As AddMapAddtionalsLineResponse = CType(Me,MainServiceSoap).EndAddMapAddtionalsLine(result)
        Return retVal.Body.AddMapAddtionalsLineResult
    End Function
    
    Private Function OnBeginAddMapAddtionalsLine(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim csn As Integer = CType(inValues(0),Integer)
        ' Index 1 here is mmlZipStr, matching the array built in AddMapAddtionalsLineAsync.
        Dim mmlZipStr As String = CType(inValues(1),String)
        Dim isTidLogin As Boolean = CType(inValues(2),Boolean)
        ' Builds the Line request through the plain-argument Begin and passes on the callback from
        ' InvokeAsync.
        Return Me.BeginAddMapAddtionalsLine(csn, mmlZipStr, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the Line result in a one-element array for InvokeAsync. A fault thrown here ends up in
    ''' e.Error.
    ''' </summary>
    Private Function OnEndAddMapAddtionalsLine(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndAddMapAddtionalsLine(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnAddMapAddtionalsLineCompleted(ByVal state As Object)
        ' Skips building event args when nobody has subscribed. Errors then go unseen.
        If (Not (Me.AddMapAddtionalsLineCompletedEvent) Is Nothing) Then
            ' The state comes from InvokeAsync, which passes it to the completion callback that
            ' AddMapAddtionalsLineAsync registered.
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent AddMapAddtionalsLineCompleted(Me, New AddMapAddtionalsLineCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards with a Nothing userState, so e.UserState is Nothing when the Line add completes.
    ''' </summary>
    Public Overloads Sub AddMapAddtionalsLineAsync(ByVal csn As Integer, ByVal mmlZipStr As String, ByVal isTidLogin As Boolean)
        Me.AddMapAddtionalsLineAsync(csn, mmlZipStr, isTidLogin, Nothing)
    End Sub
    
    Public Overloads Sub AddMapAddtionalsLineAsync(ByVal csn As Integer, ByVal mmlZipStr As String, ByVal isTidLogin As Boolean, ByVal userState As Object)
        ' The Line add has its own three cached delegates. They are separate from those of the
        ' other operations, so each operation's calls finish through its own handlers.
        If (Me.onBeginAddMapAddtionalsLineDelegate Is Nothing) Then
            Me.onBeginAddMapAddtionalsLineDelegate = AddressOf Me.OnBeginAddMapAddtionalsLine
        End If
        If (Me.onEndAddMapAddtionalsLineDelegate Is Nothing) Then
            Me.onEndAddMapAddtionalsLineDelegate = AddressOf Me.OnEndAddMapAddtionalsLine
        End If
        If (Me.onAddMapAddtionalsLineCompletedDelegate Is Nothing) Then
            Me.onAddMapAddtionalsLineCompletedDelegate = AddressOf Me.OnAddMapAddtionalsLineCompleted
        End If
        ' The array order csn, mmlZipStr, isTidLogin must stay in step with
        ' OnBeginAddMapAddtionalsLine.
        MyBase.InvokeAsync(Me.onBeginAddMapAddtionalsLineDelegate, New Object() {csn, mmlZipStr, isTidLogin}, Me.onEndAddMapAddtionalsLineDelegate, Me.onAddMapAddtionalsLineCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level Region add. It differs from the Region update only in the request, response
    ''' and channel member it uses; the body field names are the same.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function AddMapAddtionalsRegion(ByVal request As AddMapAddtionalsRegionRequest) As AddMapAddtionalsRegionResponse Implements MainServiceSoap.AddMapAddtionalsRegion
        Return MyBase.Channel.AddMapAddtionalsRegion(request)
    End Function
    
    ''' <summary>
    ''' Blocking call. Faults are thrown from here, and the result string is returned unchanged.
    ''' </summary>
    Public Function AddMapAddtionalsRegion(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean) As String
        ' Builds a fresh Region add request. The fields copied are csn, mmlStr and isTidLogin, in
        ' the same order as the Region update.
        Dim inValue As AddMapAddtionalsRegionRequest = New AddMapAddtionalsRegionRequest
        inValue.Body = New AddMapAddtionalsRegionRequestBody
        inValue.Body.csn = csn
        inValue.Body.mmlStr = mmlStr
        inValue.Body.isTidLogin = isTidLogin
        ' Goes through the interface to the message-level overload above, which calls the channel.
        Dim retVal As AddMapAddtionalsRegionResponse = CType(Me,MainServiceSoap).AddMapAddtionalsRegion(inValue)
        Return retVal.Body.AddMapAddtionalsRegionResult
    End Function
    
    ''' <summary>
    ''' Starts the Region add without waiting. Pair the returned IAsyncResult with this operation's
    ''' End member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginAddMapAddtionalsRegion(ByVal request As AddMapAddtionalsRegionRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements MainServiceSoap.BeginAddMapAddtionalsRegion
        Return MyBase.Channel.BeginAddMapAddtionalsRegion(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the request just as the blocking overload does, then starts it through the interface
    ''' Begin member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginAddMapAddtionalsRegion(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As AddMapAddtionalsRegionRequest = New AddMapAddtionalsRegionRequest
        inValue.Body = New AddMapAddtionalsRegionRequestBody
        inValue.Body.csn = csn
        inValue.Body.mmlStr = mmlStr
        inValue.Body.isTidLogin = isTidLogin
        Return CType(Me,MainServiceSoap).BeginAddMapAddtionalsRegion(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed because EndAddMapAddtionalsRegion with the same IAsyncResult parameter already
    ''' returns the String result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndAddMapAddtionalsRegion(ByVal result As System.IAsyncResult) As AddMapAddtionalsRegionResponse Implements MainServiceSoap.EndAddMapAddtionalsRegion
        ' The Region add's fault, if any, is thrown here and not at Begin.
        Return MyBase.Channel.EndAddMapAddtionalsRegion(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndAddMapAddtionalsRegion(ByVal result As System.IAsyncResult) As String
        ' Waits for the Region add if it has not finished, then unwraps the result string from the
        ' response body.
        Dim retVal As AddMapAddtionalsRegionResponse = CType(Me,MainServiceSoap).EndAddMapAddtionalsRegion(result)
        Return retVal.Body.AddMapAddtionalsRegionResult
    End Function
    
    Private Function OnBeginAddMapAddtionalsRegion(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The order csn, mmlStr, isTidLogin must match the array built in
        ' AddMapAddtionalsRegionAsync.
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim mmlStr As String = CType(inValues(1),String)
        Dim isTidLogin As Boolean = CType(inValues(2),Boolean)
        ' Starts the Region add with the values unpacked above and the callback that InvokeAsync
        ' supplied.
        Return Me.BeginAddMapAddtionalsRegion(csn, mmlStr, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the result as the single element InvokeAsync expects. An exception thrown here is
    ''' reported through e.Error, not thrown to the caller.
    ''' </summary>
    Private Function OnEndAddMapAddtionalsRegion(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndAddMapAddtionalsRegion(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnAddMapAddtionalsRegionCompleted(ByVal state As Object)
        ' Skips building event args when nobody has subscribed. Errors then go unseen.
        If (Not (Me.AddMapAddtionalsRegionCompletedEvent) Is Nothing) Then
            ' The four values are handed on unchanged to the Region add's own event args.
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent AddMapAddtionalsRegionCompleted(Me, New AddMapAddtionalsRegionCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards with a Nothing userState, so completions of this overload cannot be told apart by
    ''' e.UserState.
    ''' </summary>
    Public Overloads Sub AddMapAddtionalsRegionAsync(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean)
        Me.AddMapAddtionalsRegionAsync(csn, mmlStr, isTidLogin, Nothing)
    End Sub
    
    Public Overloads Sub AddMapAddtionalsRegionAsync(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean, ByVal userState As Object)
        ' Cached on first use, so repeated Region adds from this client reuse the same three
        ' delegates.
        If (Me.onBeginAddMapAddtionalsRegionDelegate Is Nothing) Then
            Me.onBeginAddMapAddtionalsRegionDelegate = AddressOf Me.OnBeginAddMapAddtionalsRegion
        End If
        If (Me.onEndAddMapAddtionalsRegionDelegate Is Nothing) Then
            Me.onEndAddMapAddtionalsRegionDelegate = AddressOf Me.OnEndAddMapAddtionalsRegion
        End If
        If (Me.onAddMapAddtionalsRegionCompletedDelegate Is Nothing) Then
            Me.onAddMapAddtionalsRegionCompletedDelegate = AddressOf Me.OnAddMapAddtionalsRegionCompleted
        End If
        ' The completed event is raised on the context captured here. userState returns as
        ' e.UserState.
        MyBase.InvokeAsync(Me.onBeginAddMapAddtionalsRegionDelegate, New Object() {csn, mmlStr, isTidLogin}, Me.onEndAddMapAddtionalsRegionDelegate, Me.onAddMapAddtionalsRegionCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-level Point delete. Like the Point add it takes csn, mmlStr and isTidLogin, but the
    ''' request and response types differ, so messages from one cannot be sent to the other.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteMapAddtionalsPoint(ByVal request As DeleteMapAddtionalsPointRequest) As DeleteMapAddtionalsPointResponse Implements MainServiceSoap.DeleteMapAddtionalsPoint
        Return MyBase.Channel.DeleteMapAddtionalsPoint(request)
    End Function
    
    ''' <summary>
    ''' Blocking call. Faults are thrown from here, and the result string is returned unchanged.
    ''' </summary>
    Public Function DeleteMapAddtionalsPoint(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean) As String
        ' A fresh delete request per call, so requests in flight on this client do not share
        ' state.
        Dim inValue As DeleteMapAddtionalsPointRequest = New DeleteMapAddtionalsPointRequest
        inValue.Body = New DeleteMapAddtionalsPointRequestBody
        inValue.Body.csn = csn
        inValue.Body.mmlStr = mmlStr
        inValue.Body.isTidLogin = isTidLogin
        ' The cast reaches the message-level delete above, which hands the request to the channel.
        Dim retVal As DeleteMapAddtionalsPointResponse = CType(Me,MainServiceSoap).DeleteMapAddtionalsPoint(inValue)
        Return retVal.Body.DeleteMapAddtionalsPointResult
    End Function
    
    ''' <summary>
    ''' Starts the Point delete on the channel and returns at once.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDeleteMapAddtionalsPoint(ByVal request As DeleteMapAddtionalsPointRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements MainServiceSoap.BeginDeleteMapAddtionalsPoint
        Return MyBase.Channel.BeginDeleteMapAddtionalsPoint(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the delete request from plain values, then starts it through the interface Begin
    ''' member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDeleteMapAddtionalsPoint(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As DeleteMapAddtionalsPointRequest = New DeleteMapAddtionalsPointRequest
        inValue.Body = New DeleteMapAddtionalsPointRequestBody
        inValue.Body.csn = csn
        inValue.Body.mmlStr = mmlStr
        inValue.Body.isTidLogin = isTidLogin
        Return CType(Me,MainServiceSoap).BeginDeleteMapAddtionalsPoint(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Prefixed so it can sit next to the String-returning EndDeleteMapAddtionalsPoint, which has
    ''' the same parameter list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MainService_MainServiceSoap_EndDeleteMapAddtionalsPoint(ByVal result As System.IAsyncResult) As DeleteMapAddtionalsPointResponse Implements MainServiceSoap.EndDeleteMapAddtionalsPoint
        ' A failed delete throws here, when the result is collected.
        Return MyBase.Channel.EndDeleteMapAddtionalsPoint(result)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndDeleteMapAddtionalsPoint(ByVal result As System.IAsyncResult) As String
        ' The cast avoids binding back to this method. If the call has not finished, the channel's
        ' End waits for it before the body is read.
        Dim retVal As DeleteMapAddtionalsPointResponse = CType(Me,MainServiceSoap).EndDeleteMapAddtionalsPoint(result)
        Return retVal.Body.DeleteMapAddtionalsPointResult
    End Function
    
    Private Function OnBeginDeleteMapAddtionalsPoint(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The order csn, mmlStr, isTidLogin must match the array built in
        ' DeleteMapAddtionalsPointAsync.
        Dim csn As Integer = CType(inValues(0),Integer)
        Dim mmlStr As String = CType(inValues(1),String)
        Dim isTidLogin As Boolean = CType(inValues(2),Boolean)
        ' Unpacks the three slots in the order that DeleteMapAddtionalsPointAsync packed them,
        ' then starts the call with the callback from InvokeAsync.
        Return Me.BeginDeleteMapAddtionalsPoint(csn, mmlStr, isTidLogin, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Runs after the delete finishes. The result string goes into slot 0 for InvokeAsync, or the
    ''' exception from End becomes e.Error.
    ''' </summary>
    Private Function OnEndDeleteMapAddtionalsPoint(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndDeleteMapAddtionalsPoint(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnDeleteMapAddtionalsPointCompleted(ByVal state As Object)
        ' Skips building event args when nobody has subscribed. Errors then go unseen.
        If (Not (Me.DeleteMapAddtionalsPointCompletedEvent) Is Nothing) Then
            ' The cast assumes the state is the InvokeAsync completion args. That holds because
            ' this method is registered only in DeleteMapAddtionalsPointAsync.
            Dim e As System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap).InvokeAsyncCompletedEventArgs)
            RaiseEvent DeleteMapAddtionalsPointCompleted(Me, New DeleteMapAddtionalsPointCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same as the four-argument overload, with userState set to Nothing.
    ''' </summary>
    Public Overloads Sub DeleteMapAddtionalsPointAsync(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean)
        Me.DeleteMapAddtionalsPointAsync(csn, mmlStr, isTidLogin, Nothing)
    End Sub
    
    Public Overloads Sub DeleteMapAddtionalsPointAsync(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean, ByVal userState As Object)
        ' The delete's delegates are cached on first use, like those of the other operations, and
        ' kept for the life of this client.
        If (Me.onBeginDeleteMapAddtionalsPointDelegate Is Nothing) Then
            Me.onBeginDeleteMapAddtionalsPointDelegate = AddressOf Me.OnBeginDeleteMapAddtionalsPoint
        End If
        If (Me.onEndDeleteMapAddtionalsPointDelegate Is Nothing) Then
            Me.onEndDeleteMapAddtionalsPointDelegate = AddressOf Me.OnEndDeleteMapAddtionalsPoint
        End If
        If (Me.onDeleteMapAddtionalsPointCompletedDelegate Is Nothing) Then
            Me.onDeleteMapAddtionalsPointCompletedDelegate = AddressOf Me.OnDeleteMapAddtionalsPointCompleted
        End If
        ' The completed event is raised on the context captured here. userState returns as
        ' e.UserState.
        MyBase.InvokeAsync(Me.onBeginDeleteMapAddtionalsPointDelegate, New Object() {csn, mmlStr, isTidLogin}, Me.onEndDeleteMapAddtionalsPointDelegate, Me.onDeleteMapAddtionalsPointCompletedDelegate, userState)
    End Sub
    
End Class

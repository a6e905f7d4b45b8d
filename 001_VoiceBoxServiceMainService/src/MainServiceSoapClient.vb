Imports System.CodeDom.Compiler
Imports System.ServiceModel
Imports System.ServiceModel.Channels


<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Partial Public Class MainServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of VoiceBoxService.MainService.MainServiceSoap)
    Implements VoiceBoxService.MainService.MainServiceSoap
    
    ''' <summary>
    ''' This client gives each remote operation three fields: a BeginOperationDelegate that
    ''' starts the call on the channel, an EndOperationDelegate that collects its outputs, and a
    ''' SendOrPostCallback that turns those outputs into the operation's Completed event.
    ''' ClientBase.InvokeAsync takes all three, along with the input values and a user state.
    ''' The fields have no initializers, so they hold Nothing when the client is created.
    ''' InvokeAsync throws if the begin or end delegate is Nothing, so whatever starts an
    ''' operation must assign them first. Declaration order has no effect, so a new group of
    ''' fields can go anywhere in the class. The class is Partial, so members can also live in
    ''' other files. GeneratedCodeAttribute marks this file as produced by the service reference
    ''' tool, and hand edits here are replaced when the reference is updated.
    ''' DebuggerStepThrough makes the debugger step over these members and land in the caller's
    ''' code.
    ''' </summary>
    Private onBeginDownloadVoiceDataByUserChannelidDelegate As BeginOperationDelegate
    
    ''' <summary>
    ''' The end delegate hands the operation's outputs back as an Object array, and the
    ''' completed callback reads that array by position. The two must agree on the order of the
    ''' elements. A mismatch shows up only at run time, as an invalid cast or a wrong value in
    ''' the event arguments. If the end step throws, InvokeAsync catches the exception and
    ''' passes it to the completed callback instead of results. A failed call therefore still
    ''' ends in the Completed event, not in an exception on the thread that started it.
    ''' </summary>
    Private onEndDownloadVoiceDataByUserChannelidDelegate As EndOperationDelegate
    
    ''' <summary>
    ''' InvokeAsync captures the SynchronizationContext that is current when the call starts and
    ''' posts this callback to it. If the call starts on a Windows Forms UI thread, the
    ''' Completed handlers run on that UI thread and can touch controls directly. If that UI
    ''' thread is blocked waiting for the result, the posted callback never runs and the wait
    ''' never ends. If the call starts in a Windows Service, or on any thread without a context,
    ''' handlers run on thread-pool threads, possibly several at once. Handlers there must lock
    ''' any state they share.
    ''' </summary>
    Private onDownloadVoiceDataByUserChannelidCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Both download operations return their data in a single reply. The client binding's
    ''' maxReceivedMessageSize bounds that reply, and the standard default is 65,536 bytes. A
    ''' reply of 70,000 bytes is rejected as a quota error before any handler sees data, even
    ''' though the service finished the work. The reader quotas apply on top of that limit. For
    ''' example, with the default maxStringContentLength of 8,192, one string longer than 8,192
    ''' characters is rejected even when the whole message fits.
    ''' </summary>
    Private onBeginDownloadVoiceDataByUserTidDelegate As BeginOperationDelegate
    
    ''' <summary>
    ''' Once the channel behind this client enters the Faulted state, it accepts no more calls,
    ''' and every later operation on this instance fails until the client is replaced. Close
    ''' throws on a faulted channel, so use Abort in that state. A Using block calls Close
    ''' through Dispose, and that second exception can hide the error that faulted the channel.
    ''' A replacement client starts with none of the event handlers attached to this one.
    ''' </summary>
    Private onEndDownloadVoiceDataByUserTidDelegate As EndOperationDelegate
    
    ''' <summary>
    ''' This callback has the SendOrPostCallback shape, Sub(state As Object). When
    ''' ClientBase.InvokeAsync posts it, the state is an InvokeAsyncCompletedEventArgs that carries
    ''' Results, Error, Cancelled and UserState. The callback has to cast that Object back before it
    ''' can build the typed event arguments. Because the parameter is typed Object, a wrong cast
    ''' still compiles and only fails when a completion actually arrives.
    ''' </summary>
    Private onDownloadVoiceDataByUserTidCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Visual Basic ignores letter case in identifiers, so YuE and Yue here count as the same
    ''' stem. These two operations stay distinct only because Add and Update differ. A new
    ''' operation whose name matched an existing one apart from case would not compile.
    ''' </summary>
    Private onBeginTaxiAddYuEByTidDelegate As BeginOperationDelegate
    
    ''' <summary>
    ''' An EndOperationDelegate has the shape Function(result As IAsyncResult) As Object().
    ''' InvokeAsync calls it once per call, from the AsyncCallback that fires when the begin step's
    ''' work finishes, and passes in the IAsyncResult that the begin delegate returned. The Object
    ''' array it returns is what the completed callback later finds in Results.
    ''' </summary>
    Private onEndTaxiAddYuEByTidDelegate As EndOperationDelegate
    
    ''' <summary>
    ''' The thread that runs this callback also runs every handler of TaxiAddYuEByTidCompleted, one
    ''' after another in the order they were attached, before it moves on. A slow handler delays
    ''' everything queued behind it. On a UI thread, ten completions whose handlers take 200 ms each
    ''' freeze the interface for two seconds in total, so long work belongs on another thread.
    ''' </summary>
    Private onTaxiAddYuEByTidCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' A call that ends in a timeout or a dropped connection says nothing about whether the
    ''' service applied the change. Repeating an add or update after such a failure can apply it
    ''' twice. Read the stored value back before trying again.
    ''' </summary>
    Private onBeginTaxiUpdateYueByTidDelegate As BeginOperationDelegate
    
    ''' <summary>
    ''' Failures reach Error as different kinds of exception. A SOAP fault sent by the service
    ''' arrives as a FaultException. A transport problem or an exceeded quota arrives as a
    ''' CommunicationException, and an elapsed timeout as a TimeoutException. FaultException derives
    ''' from CommunicationException, so a handler that retries only on transport problems has to
    ''' test for FaultException first. Otherwise it would also retry faults that the service itself
    ''' returned.
    ''' </summary>
    Private onEndTaxiUpdateYueByTidDelegate As EndOperationDelegate
    
    ''' <summary>
    ''' The synchronization context is taken when each call starts, not when the client is created.
    ''' One handler can therefore run on the UI thread for a call started from a button click, and
    ''' on a thread-pool thread for a call started from a System.Threading.Timer callback. A handler
    ''' shared by both paths has to work on either kind of thread.
    ''' </summary>
    Private onTaxiUpdateYueByTidCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' A BeginOperationDelegate has the shape Function(inValues As Object(), callback As
    ''' AsyncCallback, state As Object) As IAsyncResult. The inputs arrive packed in the Object
    ''' array in the order the starting code put them there, and they are read back by index. If
    ''' inputs packed as {a, b} get swapped, the code still compiles. When their types differ, an
    ''' invalid cast appears at run time; when they match, the wrong values reach the service
    ''' silently.
    ''' </summary>
    Private onBeginTaxiQueryYueByUserIdDelegate As BeginOperationDelegate
    
    Private onEndTaxiQueryYueByUserIdDelegate As EndOperationDelegate
    
    ''' <summary>
    ''' Handlers of this operation's event should catch their own exceptions. An exception that
    ''' escapes to the top of a thread-pool thread ends the process under the standard .NET
    ''' unhandled-exception policy. On a Windows Forms UI thread it goes to
    ''' Application.ThreadException or the default error dialog. In neither case does the code that
    ''' started the call see it.
    ''' </summary>
    Private onTaxiQueryYueByUserIdCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Over HTTP, a process that is not hosted in ASP.NET allows two simultaneous connections per
    ''' host by default, through ServicePointManager.DefaultConnectionLimit. Starting six queries at
    ''' once puts two on the wire and leaves four waiting for a connection, and that wait counts
    ''' toward each call's timeout. A higher limit only applies to hosts first contacted after it is
    ''' set, so it belongs in start-up code.
    ''' </summary>
    Private onBeginTaxiQueryJiFeiRecordDelegate As BeginOperationDelegate
    
    Private onEndTaxiQueryJiFeiRecordDelegate As EndOperationDelegate
    
    Private onTaxiQueryJiFeiRecordCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Numeric and date inputs are written in the invariant XML formats, whatever the current
    ''' culture. For example, 12.5 goes on the wire as 12.5 even where the culture writes 12,5. Code
    ''' that turns a number into a string argument with the current culture gets no such protection,
    ''' and the service then receives the culture's form of the number.
    ''' </summary>
    Private onBeginTaxiQueryAckTotalLogDelegate As BeginOperationDelegate
    
    Private onEndTaxiQueryAckTotalLogDelegate As EndOperationDelegate
    
    Private onTaxiQueryAckTotalLogCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The timeout is fixed per call but can be changed per client instance, through
    ''' InnerChannel.OperationTimeout. Setting it to three minutes before starting this report
    ''' affects every later call on this instance and no other instance. It does not change any
    ''' limit on the service side, which can still end the work on its own terms.
    ''' </summary>
    Private onBeginTaxiQueryAckTotalReportDelegate As BeginOperationDelegate
    
    Private onEndTaxiQueryAckTotalReportDelegate As EndOperationDelegate
    
    Private onTaxiQueryAckTotalReportCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginTaxiQueryAckSmsCountDelegate As BeginOperationDelegate
    
    Private onEndTaxiQueryAckSmsCountDelegate As EndOperationDelegate
    
    Private onTaxiQueryAckSmsCountCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' With basicHttpBinding in its default buffered mode, maxBufferSize must equal
    ''' maxReceivedMessageSize. Suppose only maxReceivedMessageSize is raised to 1,000,000 while
    ''' maxBufferSize stays at 65,536. The client then fails before any call is sent, so the two
    ''' settings have to change together.
    ''' </summary>
    Private onBeginTaxiQueryAckSmsListDelegate As BeginOperationDelegate
    
    Private onEndTaxiQueryAckSmsListDelegate As EndOperationDelegate
    
    Private onTaxiQueryAckSmsListCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Text passed in a call must be valid XML 1.0 character data. Control characters below U+0020,
    ''' other than tab, carriage return and line feed, are not allowed in an XML 1.0 document. Text
    ''' that carries, say, U+0007 makes the call fail while the message is written or when the other
    ''' side parses it. Removing or replacing such characters before the call avoids that failure.
    ''' </summary>
    Private onBeginTaxiSendSmsLcqxtDelegate As BeginOperationDelegate
    
    Private onEndTaxiSendSmsLcqxtDelegate As EndOperationDelegate
    
    Private onTaxiSendSmsLcqxtCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' A Nothing string and an empty string look different on the wire. For Nothing, the standard
    ''' SOAP serializers leave the element out or mark it nil; for a zero-length string, they send
    ''' an empty element. The service can therefore see null in one case and empty text in the
    ''' other. When the two must mean the same, normalize text arguments before the call.
    ''' </summary>
    Private onBeginTaxiBlackPhoneAddDelegate As BeginOperationDelegate
    
    Private onEndTaxiBlackPhoneAddDelegate As EndOperationDelegate
    
    Private onTaxiBlackPhoneAddCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' These fields are instance members, so every client object has its own set, and two clients
    ''' never share a begin, end or completed delegate. A call started on one instance reports only
    ''' through that instance's events, even when several instances talk to the same endpoint.
    ''' </summary>
    Private onBeginTaxiQueryJiFeiDeleteDelegate As BeginOperationDelegate
    
    Private onEndTaxiQueryJiFeiDeleteDelegate As EndOperationDelegate
    
    Private onTaxiQueryJiFeiDeleteCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginTaxiBlackPhoneQueryDelegate As BeginOperationDelegate
    
    Private onEndTaxiBlackPhoneQueryDelegate As EndOperationDelegate
    
    Private onTaxiBlackPhoneQueryCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' A client that has not been opened explicitly opens its channel on the first call. That
    ''' opening is bounded by the binding's openTimeout, one minute by default for the standard
    ''' bindings, so the first call on a fresh instance carries the extra step. Calling Open on an
    ''' instance that is already open throws an InvalidOperationException.
    ''' </summary>
    Private onBeginTaxiCallUserinfoQueryByOpenidDelegate As BeginOperationDelegate
    
    Private onEndTaxiCallUserinfoQueryByOpenidDelegate As EndOperationDelegate
    
    Private onTaxiCallUserinfoQueryByOpenidCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Calling Abort while calls are pending ends them. Their completions then arrive with an
    ''' exception in Error, typically a CommunicationObjectAbortedException, instead of results. A
    ''' message sent before Abort may still have been processed by the service, so an aborted add is
    ''' as uncertain as one that timed out.
    ''' </summary>
    Private onBeginTaxiCallMsgAddDelegate As BeginOperationDelegate
    
    Private onEndTaxiCallMsgAddDelegate As EndOperationDelegate
    
    Private onTaxiCallMsgAddCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginTaxiQueryNearbyDelegate As BeginOperationDelegate
    
    Private onEndTaxiQueryNearbyDelegate As EndOperationDelegate
    
    Private onTaxiQueryNearbyCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' After Close, Dispose or Abort, the instance cannot be opened again, because a closed
    ''' communication object stays closed. Starting a call on it fails, and the only way to continue
    ''' is to create a new instance.
    ''' </summary>
    Private onBeginTaxiCallRecordQueryByPhoneDelegate As BeginOperationDelegate
    
    Private onEndTaxiCallRecordQueryByPhoneDelegate As EndOperationDelegate
    
    Private onTaxiCallRecordQueryByPhoneCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Credentials set through ClientCredentials must be in place before the first call. When the
    ''' channel factory opens, its credentials become read-only, and assigning them afterwards
    ''' throws an InvalidOperationException. A change of user name or password therefore calls for a
    ''' new client instance rather than an update of this one.
    ''' </summary>
    Private onBeginTaxiDriverAckRecordQueryByVnoDelegate As BeginOperationDelegate
    
    Private onEndTaxiDriverAckRecordQueryByVnoDelegate As EndOperationDelegate
    
    Private onTaxiDriverAckRecordQueryByVnoCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Messages travel as text, UTF-8 by default for basicHttpBinding, so limits counted in bytes
    ''' and limits counted in characters diverge. An ASCII letter takes one byte in UTF-8 and a
    ''' Chinese character takes three. So 20,000 Chinese characters count as 20,000 toward a
    ''' character quota but add about 60,000 bytes toward a message-size limit.
    ''' </summary>
    Private onBeginTaxiCallTTSRecordAddDelegate As BeginOperationDelegate
    
    Private onEndTaxiCallTTSRecordAddDelegate As EndOperationDelegate
    
    Private onTaxiCallTTSRecordAddCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginTaxiCallUserinfoQueryByPhoneDelegate As BeginOperationDelegate
    
    Private onEndTaxiCallUserinfoQueryByPhoneDelegate As EndOperationDelegate
    
    Private onTaxiCallUserinfoQueryByPhoneCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginTaxiCallUserinfoRegisterDelegate As BeginOperationDelegate
    
    Private onEndTaxiCallUserinfoRegisterDelegate As EndOperationDelegate
    
    Private onTaxiCallUserinfoRegisterCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' On a channel without a session, a SOAP fault returned by the service leaves the client in
    ''' the Opened state, ready for the next call, while other communication errors can leave it
    ''' Faulted. A failing handler can compare State with CommunicationState.Faulted. That tells it
    ''' whether this instance can take another call or has to be aborted and replaced.
    ''' </summary>
    Private onBeginTaxiCallUserinfoUpdateDelegate As BeginOperationDelegate
    
    Private onEndTaxiCallUserinfoUpdateDelegate As EndOperationDelegate
    
    Private onTaxiCallUserinfoUpdateCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' If the rectangle's coordinates are passed as Double values, they are written with round-trip
    ''' precision, so 116.397128 reaches the service as exactly that Double. Any client-side loss of
    ''' precision would come from rounding or text formatting done before the call.
    ''' </summary>
    Private onBeginSearchVehicleListByRoadRectDelegate As BeginOperationDelegate
    
    Private onEndSearchVehicleListByRoadRectDelegate As EndOperationDelegate
    
    Private onSearchVehicleListByRoadRectCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Each batch import sends the whole batch in one SOAP message. The size limits for the
    ''' request are set on the service side, not by this client. The client binding's limits
    ''' still apply to the reply.
    ''' </summary>
    Private onBeginBatchZenriRenDailyReportSampleImportDelegate As BeginOperationDelegate
    
    ''' <summary>
    ''' When a batch request exceeds the service's size limit, the failure reaches this end step,
    ''' usually as a ProtocolException that reports HTTP 413 Request Entity Too Large. Splitting the
    ''' batch is the remedy on the client side. For example, 2,000 rows that fail together may pass
    ''' as four calls of 500 rows each.
    ''' </summary>
    Private onEndBatchZenriRenDailyReportSampleImportDelegate As EndOperationDelegate
    
    ''' <summary>
    ''' When a batch is split across several calls, their completions arrive independently. Set a
    ''' counter to the number of calls and lower it with Interlocked.Decrement in each completion.
    ''' Starting from 4, the completion that brings it to 0 can report the whole import as finished,
    ''' whichever part it belonged to.
    ''' </summary>
    Private onBatchZenriRenDailyReportSampleImportCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginBatchZenriRenYearReportImportDelegate As BeginOperationDelegate
    
    Private onEndBatchZenriRenYearReportImportDelegate As EndOperationDelegate
    
    Private onBatchZenriRenYearReportImportCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginBatchZenriRenMonthReportImportDelegate As BeginOperationDelegate
    
    Private onEndBatchZenriRenMonthReportImportDelegate As EndOperationDelegate
    
    Private onBatchZenriRenMonthReportImportCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginBatchZenriRenEntireReportImportDelegate As BeginOperationDelegate
    
    ''' <summary>
    ''' A successful end step only means that a reply arrived and could be read. Whether every part
    ''' of the import was stored can be told from the value the service returned, because the
    ''' transport reports on the call as a whole.
    ''' </summary>
    Private onEndBatchZenriRenEntireReportImportDelegate As EndOperationDelegate
    
    Private onBatchZenriRenEntireReportImportCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' When a date travels as a DateTime, its DateTimeKind decides how the standard serializers
    ''' write it. A Utc value gets a trailing Z, a Local value gets the machine's offset, and an
    ''' Unspecified value gets no offset at all. The same clock time, 08:00, can therefore name
    ''' three different instants to the service, depending only on how the DateTime was created.
    ''' </summary>
    Private onBeginGetTaxiCallRecordByCsnDateDelegate As BeginOperationDelegate
    
    Private onEndGetTaxiCallRecordByCsnDateDelegate As EndOperationDelegate
    
    Private onGetTaxiCallRecordByCsnDateCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginDeleteTaxiCallRecordBySnDelegate As BeginOperationDelegate
    
    Private onEndDeleteTaxiCallRecordBySnDelegate As EndOperationDelegate
    
    Private onDeleteTaxiCallRecordBySnCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginUpdateTaxiCallRecordBySnDelegate As BeginOperationDelegate
    
    Private onEndUpdateTaxiCallRecordBySnDelegate As EndOperationDelegate
    
    Private onUpdateTaxiCallRecordBySnCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginAddTaxiCallRecordDelegate As BeginOperationDelegate
    
    Private onEndAddTaxiCallRecordDelegate As EndOperationDelegate
    
    Private onAddTaxiCallRecordCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetTaxiVoiceCallRecordByDateVnoDelegate As BeginOperationDelegate
    
    Private onEndGetTaxiVoiceCallRecordByDateVnoDelegate As EndOperationDelegate
    
    Private onGetTaxiVoiceCallRecordByDateVnoCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetTaxiVoiceCallRecordByDateTidDelegate As BeginOperationDelegate
    
    Private onEndGetTaxiVoiceCallRecordByDateTidDelegate As EndOperationDelegate
    
    Private onGetTaxiVoiceCallRecordByDateTidCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetTaxiVoiceCallRecordByDateCallPhoneDelegate As BeginOperationDelegate
    
    Private onEndGetTaxiVoiceCallRecordByDateCallPhoneDelegate As EndOperationDelegate
    
    Private onGetTaxiVoiceCallRecordByDateCallPhoneCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetTaxiVoiceCallRecordByDateDelegate As BeginOperationDelegate
    
    Private onEndGetTaxiVoiceCallRecordByDateDelegate As EndOperationDelegate
    
    Private onGetTaxiVoiceCallRecordByDateCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Every value in a SOAP reply is wrapped in a start tag and an end tag, so element names count
    ''' toward the size limits as much as the data does. An element name of 10 letters costs 25
    ''' bytes of tags per value. A row of 8 such fields spends 200 bytes on markup, and 1,000 rows
    ''' spend about 200,000 bytes before any data is counted.
    ''' </summary>
    Private onBeginTaxiCompanyInfoSearchListDelegate As BeginOperationDelegate
    
    Private onEndTaxiCompanyInfoSearchListDelegate As EndOperationDelegate
    
    Private onTaxiCompanyInfoSearchListCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginTaxiCompanyInfoQueryDelegate As BeginOperationDelegate
    
    Private onEndTaxiCompanyInfoQueryDelegate As EndOperationDelegate
    
    Private onTaxiCompanyInfoQueryCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginTaxiCompanyInfoDeleteDelegate As BeginOperationDelegate
    
    Private onEndTaxiCompanyInfoDeleteDelegate As EndOperationDelegate
    
    Private onTaxiCompanyInfoDeleteCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginTaxiCompanyInfoUpdateDelegate As BeginOperationDelegate
    
    Private onEndTaxiCompanyInfoUpdateDelegate As EndOperationDelegate
    
    Private onTaxiCompanyInfoUpdateCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The service address can be changed through Endpoint.Address, for example to point the same
    ''' client at a test service. Set it before the first call, because the channel uses the address
    ''' in force when it opens.
    ''' </summary>
    Private onBeginTaxiCompanyInfoAddDelegate As BeginOperationDelegate
    
    Private onEndTaxiCompanyInfoAddDelegate As EndOperationDelegate
    
    Private onTaxiCompanyInfoAddCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetZenriRenDailyReportDelegate As BeginOperationDelegate
    
    Private onEndGetZenriRenDailyReportDelegate As EndOperationDelegate
    
    Private onGetZenriRenDailyReportCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetGaoDeTipsinfoDelegate As BeginOperationDelegate
    
    Private onEndGetGaoDeTipsinfoDelegate As EndOperationDelegate
    
    Private onGetGaoDeTipsinfoCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetGaoDeAddrByLngLatDelegate As BeginOperationDelegate
    
    Private onEndGetGaoDeAddrByLngLatDelegate As EndOperationDelegate
    
    Private onGetGaoDeAddrByLngLatCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetVehicleListInZonesDelegate As BeginOperationDelegate
    
    Private onEndGetVehicleListInZonesDelegate As EndOperationDelegate
    
    Private onGetVehicleListInZonesCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetCurrentUrlDelegate As BeginOperationDelegate
    
    Private onEndGetCurrentUrlDelegate As EndOperationDelegate
    
    Private onGetCurrentUrlCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' A report query must finish within the binding's sendTimeout, which is one minute by
    ''' default for the standard bindings. A report that takes 90 seconds on the service fails
    ''' here with a TimeoutException, even if the service goes on to finish it. Narrowing the
    ''' requested range shortens the call; the timeout itself does not change per call.
    ''' </summary>
    Private onBeginGetRoadTransReportDelegate As BeginOperationDelegate
    
    Private onEndGetRoadTransReportDelegate As EndOperationDelegate
    
    Private onGetRoadTransReportCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' InvokeAsyncCompletedEventArgs carries Results, Error, Cancelled and UserState, but not the
    ''' inputs. A handler that has to retry a save, or report what failed, must get the inputs from
    ''' the user state or from its own fields. Passing the saved object itself as the user state is
    ''' one way to keep it at hand.
    ''' </summary>
    Private onBeginRoadOrdersSaveDelegate As BeginOperationDelegate
    
    Private onEndRoadOrdersSaveDelegate As EndOperationDelegate
    
    Private onRoadOrdersSaveCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginRoadOrdersQueryDelegate As BeginOperationDelegate
    
    Private onEndRoadOrdersQueryDelegate As EndOperationDelegate
    
    Private onRoadOrdersQueryCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginTangCiInfoQueryDelegate As BeginOperationDelegate
    
    Private onEndTangCiInfoQueryDelegate As EndOperationDelegate
    
    Private onTangCiInfoQueryCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginTransOrdersEndDelegate As BeginOperationDelegate
    
    Private onEndTransOrdersEndDelegate As EndOperationDelegate
    
    Private onTransOrdersEndCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginTransOrdersCancelDelegate As BeginOperationDelegate
    
    Private onEndTransOrdersCancelDelegate As EndOperationDelegate
    
    Private onTransOrdersCancelCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginTransOrdersToOtherDelegate As BeginOperationDelegate
    
    Private onEndTransOrdersToOtherDelegate As EndOperationDelegate
    
    Private onTransOrdersToOtherCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginTangCiInfoDeleteDelegate As BeginOperationDelegate
    
    Private onEndTangCiInfoDeleteDelegate As EndOperationDelegate
    
    Private onTangCiInfoDeleteCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginTangCiInfoAddDelegate As BeginOperationDelegate
    
    Private onEndTangCiInfoAddDelegate As EndOperationDelegate
    
    Private onTangCiInfoAddCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ServicePointManager.Expect100Continue is True by default, so each HTTP POST first sends its
    ''' headers and then waits for the server's go-ahead before sending the body. If the server or a
    ''' proxy in between does not answer that request, each call waits up to 350 ms before the body
    ''' goes out anyway.
    ''' </summary>
    Private onBeginRoadOrdersModifyDelegate As BeginOperationDelegate
    
    Private onEndRoadOrdersModifyDelegate As EndOperationDelegate
    
    Private onRoadOrdersModifyCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginRoadOrdersDeleteDelegate As BeginOperationDelegate
    
    Private onEndRoadOrdersDeleteDelegate As EndOperationDelegate
    
    Private onRoadOrdersDeleteCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' When a list input goes as an array, Nothing and an empty array produce different messages.
    ''' The standard serializers leave out or nil the element for Nothing, and write an empty
    ''' wrapper element for a zero-length array. Duplicate entries are serialized exactly as given,
    ''' so a terminal listed twice is sent twice.
    ''' </summary>
    Private onBeginGetDriversWorkLogByTidListDelegate As BeginOperationDelegate
    
    Private onEndGetDriversWorkLogByTidListDelegate As EndOperationDelegate
    
    Private onGetDriversWorkLogByTidListCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetDriversWorkLogByDriverDelegate As BeginOperationDelegate
    
    Private onEndGetDriversWorkLogByDriverDelegate As EndOperationDelegate
    
    Private onGetDriversWorkLogByDriverCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginTransOrdersQueryByRoadOrdersnDelegate As BeginOperationDelegate
    
    Private onEndTransOrdersQueryByRoadOrdersnDelegate As EndOperationDelegate
    
    Private onTransOrdersQueryByRoadOrdersnCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' In Visual Basic, assigning Nothing to a Date gives DateTime.MinValue, and that value is
    ''' still serialized as an ordinary date. An unset start or end date therefore reaches the
    ''' service as the earliest representable date, not as a missing value, and the query runs with
    ''' that bound.
    ''' </summary>
    Private onBeginTransOrdersQueryByDateDelegate As BeginOperationDelegate
    
    Private onEndTransOrdersQueryByDateDelegate As EndOperationDelegate
    
    Private onTransOrdersQueryByDateCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginTransOrdersQueryByDateRoadDelegate As BeginOperationDelegate
    
    Private onEndTransOrdersQueryByDateRoadDelegate As EndOperationDelegate
    
    Private onTransOrdersQueryByDateRoadCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginTransOrdersVehicleStateDelegate As BeginOperationDelegate
    
    Private onEndTransOrdersVehicleStateDelegate As EndOperationDelegate
    
    Private onTransOrdersVehicleStateCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' String inputs are sent exactly as given, with leading and trailing spaces included, because
    ''' the serializers do not trim text. A search value typed as " abc " reaches the service with
    ''' both spaces, so trimming, if wanted, happens before the call.
    ''' </summary>
    Private onBeginHistoryRoadinfoByRoadNameDelegate As BeginOperationDelegate
    
    Private onEndHistoryRoadinfoByRoadNameDelegate As EndOperationDelegate
    
    Private onHistoryRoadinfoByRoadNameCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginHistoryRoadinfoByDepDestDelegate As BeginOperationDelegate
    
    Private onEndHistoryRoadinfoByDepDestDelegate As EndOperationDelegate
    
    Private onHistoryRoadinfoByDepDestCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginHistoryRoadinfoListNoDataDelegate As BeginOperationDelegate
    
    Private onEndHistoryRoadinfoListNoDataDelegate As EndOperationDelegate
    
    Private onHistoryRoadinfoListNoDataCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginHistoryRoadinfoBySnDelegate As BeginOperationDelegate
    
    Private onEndHistoryRoadinfoBySnDelegate As EndOperationDelegate
    
    Private onHistoryRoadinfoBySnCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginHistoryRoadinfoDeleteBySnDelegate As BeginOperationDelegate
    
    Private onEndHistoryRoadinfoDeleteBySnDelegate As EndOperationDelegate
    
    Private onHistoryRoadinfoDeleteBySnCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginHistoryRoadinfoQueryAdviseByDepDesDelegate As BeginOperationDelegate
    
    Private onEndHistoryRoadinfoQueryAdviseByDepDesDelegate As EndOperationDelegate
    
    Private onHistoryRoadinfoQueryAdviseByDepDesCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginHistoryRoadinfoQueryAdviseForZenriRenDelegate As BeginOperationDelegate
    
    Private onEndHistoryRoadinfoQueryAdviseForZenriRenDelegate As EndOperationDelegate
    
    Private onHistoryRoadinfoQueryAdviseForZenriRenCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginHistoryRoadinfoUpdateIsBestDelegate As BeginOperationDelegate
    
    Private onEndHistoryRoadinfoUpdateIsBestDelegate As EndOperationDelegate
    
    Private onHistoryRoadinfoUpdateIsBestCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' If a code with leading zeros is held as a number anywhere before the call, the zeros are
    ''' lost before it is serialized. For example, "010" converted to Integer becomes 10. Keeping
    ''' such codes as strings from input to call preserves them.
    ''' </summary>
    Private onBeginZipCodeQueryDelegate As BeginOperationDelegate
    
    Private onEndZipCodeQueryDelegate As EndOperationDelegate
    
    Private onZipCodeQueryCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginUserAdviseAddDelegate As BeginOperationDelegate
    
    Private onEndUserAdviseAddDelegate As EndOperationDelegate
    
    Private onUserAdviseAddCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginUserAdviseQueryByUsernameDelegate As BeginOperationDelegate
    
    Private onEndUserAdviseQueryByUsernameDelegate As EndOperationDelegate
    
    Private onUserAdviseQueryByUsernameCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginUserAdviseQueryByDateDelegate As BeginOperationDelegate
    
    Private onEndUserAdviseQueryByDateDelegate As EndOperationDelegate
    
    Private onUserAdviseQueryByDateCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Exports and list queries return their whole result in one reply, so the reply-size
    ''' limits described at the download fields apply. For example, 500 rows of about 200 bytes
    ''' each come to 100,000 bytes. That is over the default 65,536 and fails as a whole, with
    ''' no partial result.
    ''' </summary>
    Private onBeginGetPlanetDataExport2ExcelDelegate As BeginOperationDelegate
    
    ''' <summary>
    ''' If the exported file comes back as a byte array, it is carried as base64 text, which makes
    ''' it a third larger. A 60,000-byte file becomes 80,000 characters and exceeds the default
    ''' 65,536-byte message limit, even though the file itself is smaller.
    ''' </summary>
    Private onEndGetPlanetDataExport2ExcelDelegate As EndOperationDelegate
    
    Private onGetPlanetDataExport2ExcelCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginExportOnlineFiveDataReportForZenriRenDelegate As BeginOperationDelegate
    
    Private onEndExportOnlineFiveDataReportForZenriRenDelegate As EndOperationDelegate
    
    Private onExportOnlineFiveDataReportForZenriRenCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetDriverListFromVehicleDelegate As BeginOperationDelegate
    
    Private onEndGetDriverListFromVehicleDelegate As EndOperationDelegate
    
    Private onGetDriverListFromVehicleCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetDriverListDelegate As BeginOperationDelegate
    
    Private onEndGetDriverListDelegate As EndOperationDelegate
    
    Private onGetDriverListCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginUpdateDriverDelegate As BeginOperationDelegate
    
    Private onEndUpdateDriverDelegate As EndOperationDelegate
    
    Private onUpdateDriverCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginDeleteDriverVehicleDelegate As BeginOperationDelegate
    
    Private onEndDeleteDriverVehicleDelegate As EndOperationDelegate
    
    Private onDeleteDriverVehicleCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginDeleteDriverDelegate As BeginOperationDelegate
    
    Private onEndDeleteDriverDelegate As EndOperationDelegate
    
    Private onDeleteDriverCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginAddDriverDelegate As BeginOperationDelegate
    
    Private onEndAddDriverDelegate As EndOperationDelegate
    
    Private onAddDriverCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginAddDriverWithVehicleForZenriRenDelegate As BeginOperationDelegate
    
    Private onEndAddDriverWithVehicleForZenriRenDelegate As EndOperationDelegate
    
    Private onAddDriverWithVehicleForZenriRenCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginUpdateDriverVehicleLinkFromVehicleDelegate As BeginOperationDelegate
    
    Private onEndUpdateDriverVehicleLinkFromVehicleDelegate As EndOperationDelegate
    
    Private onUpdateDriverVehicleLinkFromVehicleCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginUpdateDriverVehicleLinkFromVehicleReginfoDelegate As BeginOperationDelegate
    
    Private onEndUpdateDriverVehicleLinkFromVehicleReginfoDelegate As EndOperationDelegate
    
    Private onUpdateDriverVehicleLinkFromVehicleReginfoCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetVehicleInfoByCsnVnoLikeDelegate As BeginOperationDelegate
    
    Private onEndGetVehicleInfoByCsnVnoLikeDelegate As EndOperationDelegate
    
    Private onGetVehicleInfoByCsnVnoLikeCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetVehicleInfoByVnoLikeDelegate As BeginOperationDelegate
    
    Private onEndGetVehicleInfoByVnoLikeDelegate As EndOperationDelegate
    
    Private onGetVehicleInfoByVnoLikeCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginInfopointAddDelegate As BeginOperationDelegate
    
    Private onEndInfopointAddDelegate As EndOperationDelegate
    
    Private onInfopointAddCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginInfopointModifyDelegate As BeginOperationDelegate
    
    Private onEndInfopointModifyDelegate As EndOperationDelegate
    
    Private onInfopointModifyCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginInfopointDeleteDelegate As BeginOperationDelegate
    
    Private onEndInfopointDeleteDelegate As EndOperationDelegate
    
    Private onInfopointDeleteCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginInfopointQueryByBianHaoDelegate As BeginOperationDelegate
    
    Private onEndInfopointQueryByBianHaoDelegate As EndOperationDelegate
    
    Private onInfopointQueryByBianHaoCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginTEnumsQueryDelegate As BeginOperationDelegate
    
    Private onEndTEnumsQueryDelegate As EndOperationDelegate
    
    Private onTEnumsQueryCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginTEnumsAddDelegate As BeginOperationDelegate
    
    Private onEndTEnumsAddDelegate As EndOperationDelegate
    
    Private onTEnumsAddCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginTEnumsModifyDelegate As BeginOperationDelegate
    
    Private onEndTEnumsModifyDelegate As EndOperationDelegate
    
    Private onTEnumsModifyCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginTEnumsDeleteDelegate As BeginOperationDelegate
    
    Private onEndTEnumsDeleteDelegate As EndOperationDelegate
    
    Private onTEnumsDeleteCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetVehicleRegInfoByVnoLikeDelegate As BeginOperationDelegate
    
    Private onEndGetVehicleRegInfoByVnoLikeDelegate As EndOperationDelegate
    
    Private onGetVehicleRegInfoByVnoLikeCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetVehicleRegInfoByVnoLikeForZenriRenDelegate As BeginOperationDelegate
    
    Private onEndGetVehicleRegInfoByVnoLikeForZenriRenDelegate As EndOperationDelegate
    
    Private onGetVehicleRegInfoByVnoLikeForZenriRenCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetVehicleRegInfoByVnoDelegate As BeginOperationDelegate
    
    Private onEndGetVehicleRegInfoByVnoDelegate As EndOperationDelegate
    
    Private onGetVehicleRegInfoByVnoCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetVehicleRegInfoListByCentersnDelegate As BeginOperationDelegate
    
    Private onEndGetVehicleRegInfoListByCentersnDelegate As EndOperationDelegate
    
    Private onGetVehicleRegInfoListByCentersnCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The size limits are properties of the binding, so raising maxReceivedMessageSize for a large
    ''' call such as this one raises it for every operation on the endpoint. To confine the larger
    ''' limit to some calls, use a separate endpoint configuration with bigger limits and a second
    ''' client instance built on it.
    ''' </summary>
    Private onBeginGetAllVehicleRegInfoNoZipPublicDelegate As BeginOperationDelegate
    
    Private onEndGetAllVehicleRegInfoNoZipPublicDelegate As EndOperationDelegate
    
    Private onGetAllVehicleRegInfoNoZipPublicCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginVehicleRegInfoInsertDelegate As BeginOperationDelegate
    
    Private onEndVehicleRegInfoInsertDelegate As EndOperationDelegate
    
    Private onVehicleRegInfoInsertCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginVehicleRegInfoUpdateDelegate As BeginOperationDelegate
    
    Private onEndVehicleRegInfoUpdateDelegate As EndOperationDelegate
    
    Private onVehicleRegInfoUpdateCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginVehicleRegInfoDeleteDelegate As BeginOperationDelegate
    
    Private onEndVehicleRegInfoDeleteDelegate As EndOperationDelegate
    
    Private onVehicleRegInfoDeleteCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetAccAlertSetByTerminalidDelegate As BeginOperationDelegate
    
    Private onEndGetAccAlertSetByTerminalidDelegate As EndOperationDelegate
    
    Private onGetAccAlertSetByTerminalidCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginAddFiveDataWithDetailDelegate As BeginOperationDelegate
    
    Private onEndAddFiveDataWithDetailDelegate As EndOperationDelegate
    
    Private onAddFiveDataWithDetailCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginUpdateFiveDataWithDetailByIDDelegate As BeginOperationDelegate
    
    Private onEndUpdateFiveDataWithDetailByIDDelegate As EndOperationDelegate
    
    Private onUpdateFiveDataWithDetailByIDCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginDeleteFiveDataByIDDelegate As BeginOperationDelegate
    
    Private onEndDeleteFiveDataByIDDelegate As EndOperationDelegate
    
    Private onDeleteFiveDataByIDCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetFiveDataByIDDelegate As BeginOperationDelegate
    
    Private onEndGetFiveDataByIDDelegate As EndOperationDelegate
    
    Private onGetFiveDataByIDCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetFiveDataBySearchTypeDelegate As BeginOperationDelegate
    
    Private onEndGetFiveDataBySearchTypeDelegate As EndOperationDelegate
    
    Private onGetFiveDataBySearchTypeCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetFiveDataByDocNumDuiChangDelegate As BeginOperationDelegate
    
    Private onEndGetFiveDataByDocNumDuiChangDelegate As EndOperationDelegate
    
    Private onGetFiveDataByDocNumDuiChangCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetFiveDataByDocNumProjectDelegate As BeginOperationDelegate
    
    Private onEndGetFiveDataByDocNumProjectDelegate As EndOperationDelegate
    
    Private onGetFiveDataByDocNumProjectCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetSignedFailedFiveDataListByOaDelegate As BeginOperationDelegate
    
    Private onEndGetSignedFailedFiveDataListByOaDelegate As EndOperationDelegate
    
    Private onGetSignedFailedFiveDataListByOaCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetFiveDataByDocNumForTrackDelegate As BeginOperationDelegate
    
    Private onEndGetFiveDataByDocNumForTrackDelegate As EndOperationDelegate
    
    Private onGetFiveDataByDocNumForTrackCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Polling a latest-value query from its own Completed handler keeps one call in flight at a
    ''' time; polling from a timer does not. With a 5-second timer and replies that take 8 seconds,
    ''' two calls overlap, and an older reply can arrive after a newer one and overwrite it. To
    ''' prevent that, the handler has to compare the data it receives.
    ''' </summary>
    Private onBeginGetLastPlanetDataByTidDelegate As BeginOperationDelegate
    
    Private onEndGetLastPlanetDataByTidDelegate As EndOperationDelegate
    
    Private onGetLastPlanetDataByTidCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetFiveDataByDocNumDelegate As BeginOperationDelegate
    
    Private onEndGetFiveDataByDocNumDelegate As EndOperationDelegate
    
    Private onGetFiveDataByDocNumCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetFiveDataByProjNameDelegate As BeginOperationDelegate
    
    Private onEndGetFiveDataByProjNameDelegate As EndOperationDelegate
    
    Private onGetFiveDataByProjNameCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetFiveDataByTIDDelegate As BeginOperationDelegate
    
    Private onEndGetFiveDataByTIDDelegate As EndOperationDelegate
    
    Private onGetFiveDataByTIDCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetFiveDataByDateDelegate As BeginOperationDelegate
    
    Private onEndGetFiveDataByDateDelegate As EndOperationDelegate
    
    Private onGetFiveDataByDateCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetDistanceTipsLogByDateDelegate As BeginOperationDelegate
    
    Private onEndGetDistanceTipsLogByDateDelegate As EndOperationDelegate
    
    Private onGetDistanceTipsLogByDateCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetDistanceTipsLogNoBatchByCsnDelegate As BeginOperationDelegate
    
    Private onEndGetDistanceTipsLogNoBatchByCsnDelegate As EndOperationDelegate
    
    Private onGetDistanceTipsLogNoBatchByCsnCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginDistanceTipsRefreshByCsnDelegate As BeginOperationDelegate
    
    Private onEndDistanceTipsRefreshByCsnDelegate As EndOperationDelegate
    
    Private onDistanceTipsRefreshByCsnCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginDistanceTipsUpdateDelegate As BeginOperationDelegate
    
    Private onEndDistanceTipsUpdateDelegate As EndOperationDelegate
    
    Private onDistanceTipsUpdateCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginDistanceTipsAddDelegate As BeginOperationDelegate
    
    Private onEndDistanceTipsAddDelegate As EndOperationDelegate
    
    Private onDistanceTipsAddCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginDistanceTipsDeleteDelegate As BeginOperationDelegate
    
    Private onEndDistanceTipsDeleteDelegate As EndOperationDelegate
    
    Private onDistanceTipsDeleteCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetMessagesByTidDelegate As BeginOperationDelegate
    
    Private onEndGetMessagesByTidDelegate As EndOperationDelegate
    
    Private onGetMessagesByTidCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginUpdateGroupingDelegate As BeginOperationDelegate
    
    Private onEndUpdateGroupingDelegate As EndOperationDelegate
    
    Private onUpdateGroupingCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' When a large import is split into several calls, each part succeeds or fails on its own. If
    ''' parts 1 and 3 of 4 fail, only parts 2 and 4 got a successful reply. The handler must then
    ''' track which parts to send again, for instance by passing the part number as the user state.
    ''' </summary>
    Private onBeginBatchVehicleRegInfoImportDelegate As BeginOperationDelegate
    
    Private onEndBatchVehicleRegInfoImportDelegate As EndOperationDelegate
    
    Private onBatchVehicleRegInfoImportCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginBatchVehicleInfoImportDelegate As BeginOperationDelegate
    
    Private onEndBatchVehicleInfoImportDelegate As EndOperationDelegate
    
    Private onBatchVehicleInfoImportCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetDriverWorkLogListDelegate As BeginOperationDelegate
    
    Private onEndGetDriverWorkLogListDelegate As EndOperationDelegate
    
    Private onGetDriverWorkLogListCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetLineSettingsDelegate As BeginOperationDelegate
    
    Private onEndGetLineSettingsDelegate As EndOperationDelegate
    
    Private onGetLineSettingsCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetPointSettingsDelegate As BeginOperationDelegate
    
    Private onEndGetPointSettingsDelegate As EndOperationDelegate
    
    Private onGetPointSettingsCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetZoneSettingsDelegate As BeginOperationDelegate
    
    Private onEndGetZoneSettingsDelegate As EndOperationDelegate
    
    Private onGetZoneSettingsCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginMoveInLineSettingsDelegate As BeginOperationDelegate
    
    Private onEndMoveInLineSettingsDelegate As EndOperationDelegate
    
    Private onMoveInLineSettingsCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginMoveInPointSettingsDelegate As BeginOperationDelegate
    
    Private onEndMoveInPointSettingsDelegate As EndOperationDelegate
    
    Private onMoveInPointSettingsCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginMoveInZoneSettingsDelegate As BeginOperationDelegate
    
    Private onEndMoveInZoneSettingsDelegate As EndOperationDelegate
    
    Private onMoveInZoneSettingsCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginMoveOutLineSettingsDelegate As BeginOperationDelegate
    
    Private onEndMoveOutLineSettingsDelegate As EndOperationDelegate
    
    Private onMoveOutLineSettingsCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginMoveOutPointSettingsDelegate As BeginOperationDelegate
    
    Private onEndMoveOutPointSettingsDelegate As EndOperationDelegate
    
    Private onMoveOutPointSettingsCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginMoveOutZoneSettingsDelegate As BeginOperationDelegate
    
    Private onEndMoveOutZoneSettingsDelegate As EndOperationDelegate
    
    Private onMoveOutZoneSettingsCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginMoveOutLineAllSettingsDelegate As BeginOperationDelegate
    
    Private onEndMoveOutLineAllSettingsDelegate As EndOperationDelegate
    
    Private onMoveOutLineAllSettingsCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginMoveOutPointAllSettingsDelegate As BeginOperationDelegate
    
    Private onEndMoveOutPointAllSettingsDelegate As EndOperationDelegate
    
    Private onMoveOutPointAllSettingsCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginMoveOutZoneAllSettingsDelegate As BeginOperationDelegate
    
    Private onEndMoveOutZoneAllSettingsDelegate As EndOperationDelegate
    
    Private onMoveOutZoneAllSettingsCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginMoveUsersToOtherDelegate As BeginOperationDelegate
    
    Private onEndMoveUsersToOtherDelegate As EndOperationDelegate
    
    Private onMoveUsersToOtherCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' In the default buffered transfer mode, the whole reply is held in memory while it is read. A
    ''' reply near 50 MB therefore needs at least that much memory on the client at once, on top of
    ''' the objects built from it.
    ''' </summary>
    Private onBeginExportAllUserinfoInCurrentUserDelegate As BeginOperationDelegate
    
    Private onEndExportAllUserinfoInCurrentUserDelegate As EndOperationDelegate
    
    Private onExportAllUserinfoInCurrentUserCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetAllUnRegisterVehiclesDelegate As BeginOperationDelegate
    
    Private onEndGetAllUnRegisterVehiclesDelegate As EndOperationDelegate
    
    Private onGetAllUnRegisterVehiclesCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginSyncUsersObjectsDelegate As BeginOperationDelegate
    
    Private onEndSyncUsersObjectsDelegate As EndOperationDelegate
    
    Private onSyncUsersObjectsCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginFiveDataSearchSenderDelegate As BeginOperationDelegate
    
    Private onEndFiveDataSearchSenderDelegate As EndOperationDelegate
    
    Private onFiveDataSearchSenderCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginFiveDataSearchSendAddrDelegate As BeginOperationDelegate
    
    Private onEndFiveDataSearchSendAddrDelegate As EndOperationDelegate
    
    Private onFiveDataSearchSendAddrCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginFiveDataSearchCarrierDelegate As BeginOperationDelegate
    
    Private onEndFiveDataSearchCarrierDelegate As EndOperationDelegate
    
    Private onFiveDataSearchCarrierCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginFiveDataSearchRcvNameProjectDelegate As BeginOperationDelegate
    
    Private onEndFiveDataSearchRcvNameProjectDelegate As EndOperationDelegate
    
    Private onFiveDataSearchRcvNameProjectCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginFiveDataSearchCategoryCodeDelegate As BeginOperationDelegate
    
    Private onEndFiveDataSearchCategoryCodeDelegate As EndOperationDelegate
    
    Private onFiveDataSearchCategoryCodeCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginFiveDataDeleteCategoryCodeDelegate As BeginOperationDelegate
    
    Private onEndFiveDataDeleteCategoryCodeDelegate As EndOperationDelegate
    
    Private onFiveDataDeleteCategoryCodeCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginFiveDataUpdateCategoryCodeDelegate As BeginOperationDelegate
    
    Private onEndFiveDataUpdateCategoryCodeDelegate As EndOperationDelegate
    
    Private onFiveDataUpdateCategoryCodeCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginFiveDataAddCategoryCodeDelegate As BeginOperationDelegate
    
    Private onEndFiveDataAddCategoryCodeDelegate As EndOperationDelegate
    
    Private onFiveDataAddCategoryCodeCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginFiveDataContractSearchDelegate As BeginOperationDelegate
    
    Private onEndFiveDataContractSearchDelegate As EndOperationDelegate
    
    Private onFiveDataContractSearchCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginFiveDataContractDeleteDelegate As BeginOperationDelegate
    
    Private onEndFiveDataContractDeleteDelegate As EndOperationDelegate
    
    Private onFiveDataContractDeleteCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginFiveDataContractUpdateDelegate As BeginOperationDelegate
    
    Private onEndFiveDataContractUpdateDelegate As EndOperationDelegate
    
    Private onFiveDataContractUpdateCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginFiveDataContractAddDelegate As BeginOperationDelegate
    
    Private onEndFiveDataContractAddDelegate As EndOperationDelegate
    
    Private onFiveDataContractAddCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginFiveDataYearReportSearchDelegate As BeginOperationDelegate
    
    Private onEndFiveDataYearReportSearchDelegate As EndOperationDelegate
    
    Private onFiveDataYearReportSearchCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginFiveDataYearReportDeleteDelegate As BeginOperationDelegate
    
    Private onEndFiveDataYearReportDeleteDelegate As EndOperationDelegate
    
    Private onFiveDataYearReportDeleteCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginFiveDataYearReportModifyDelegate As BeginOperationDelegate
    
    Private onEndFiveDataYearReportModifyDelegate As EndOperationDelegate
    
    Private onFiveDataYearReportModifyCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginFiveDataYearReportAddDelegate As BeginOperationDelegate
    
    Private onEndFiveDataYearReportAddDelegate As EndOperationDelegate
    
    Private onFiveDataYearReportAddCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginFiveDataMonthReportSearchDelegate As BeginOperationDelegate
    
    Private onEndFiveDataMonthReportSearchDelegate As EndOperationDelegate
    
    Private onFiveDataMonthReportSearchCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginFiveDataMonthReportDeleteDelegate As BeginOperationDelegate
    
    Private onEndFiveDataMonthReportDeleteDelegate As EndOperationDelegate
    
    Private onFiveDataMonthReportDeleteCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginFiveDataMonthReportUpdateDelegate As BeginOperationDelegate
    
    Private onEndFiveDataMonthReportUpdateDelegate As EndOperationDelegate
    
    Private onFiveDataMonthReportUpdateCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginFiveDataMonthReportAddDelegate As BeginOperationDelegate
    
    Private onEndFiveDataMonthReportAddDelegate As EndOperationDelegate
    
    Private onFiveDataMonthReportAddCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginFiveDataDailyReportModifyDelegate As BeginOperationDelegate
    
    Private onEndFiveDataDailyReportModifyDelegate As EndOperationDelegate
    
    Private onFiveDataDailyReportModifyCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginFiveDataCountReportDelegate As BeginOperationDelegate
    
    Private onEndFiveDataCountReportDelegate As EndOperationDelegate
    
    Private onFiveDataCountReportCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetPlanetDataByFivedatanumDelegate As BeginOperationDelegate
    
    Private onEndGetPlanetDataByFivedatanumDelegate As EndOperationDelegate
    
    Private onGetPlanetDataByFivedatanumCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginWuLiuStoreQueryByStoreIdDelegate As BeginOperationDelegate
    
    Private onEndWuLiuStoreQueryByStoreIdDelegate As EndOperationDelegate
    
    Private onWuLiuStoreQueryByStoreIdCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginWuLiuStoreQueryByStoreIdLikeDelegate As BeginOperationDelegate
    
    Private onEndWuLiuStoreQueryByStoreIdLikeDelegate As EndOperationDelegate
    
    Private onWuLiuStoreQueryByStoreIdLikeCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginWuLiuStoreAddDelegate As BeginOperationDelegate
    
    Private onEndWuLiuStoreAddDelegate As EndOperationDelegate
    
    Private onWuLiuStoreAddCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginWuLiuStoreUpdateDelegate As BeginOperationDelegate
    
    Private onEndWuLiuStoreUpdateDelegate As EndOperationDelegate
    
    Private onWuLiuStoreUpdateCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginWuLiuStoreDeleteDelegate As BeginOperationDelegate
    
    Private onEndWuLiuStoreDeleteDelegate As EndOperationDelegate
    
    Private onWuLiuStoreDeleteCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginWuLiuVendorsQueryByVendorIdDelegate As BeginOperationDelegate
    
    Private onEndWuLiuVendorsQueryByVendorIdDelegate As EndOperationDelegate
    
    Private onWuLiuVendorsQueryByVendorIdCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginWuLiuVendorsQueryByVendorIdLikeDelegate As BeginOperationDelegate
    
    Private onEndWuLiuVendorsQueryByVendorIdLikeDelegate As EndOperationDelegate
    
    Private onWuLiuVendorsQueryByVendorIdLikeCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginWuLiuVendorsAddDelegate As BeginOperationDelegate
    
    Private onEndWuLiuVendorsAddDelegate As EndOperationDelegate
    
    Private onWuLiuVendorsAddCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginWuLiuVendorsUpdateDelegate As BeginOperationDelegate
    
    Private onEndWuLiuVendorsUpdateDelegate As EndOperationDelegate
    
    Private onWuLiuVendorsUpdateCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginWuLiuVendorsDeleteDelegate As BeginOperationDelegate
    
    Private onEndWuLiuVendorsDeleteDelegate As EndOperationDelegate
    
    Private onWuLiuVendorsDeleteCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Elements set to Nothing inside an input array are still sent, as nil or empty entries, so
    ''' the service sees the array at its full length. An array of 50 users with 3 entries left
    ''' unset reaches the service as 50 entries, 3 of them empty.
    ''' </summary>
    Private onBeginAddUsersBatchDelegate As BeginOperationDelegate
    
    Private onEndAddUsersBatchDelegate As EndOperationDelegate
    
    Private onAddUsersBatchCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetHighWayInfoDelegate As BeginOperationDelegate
    
    Private onEndGetHighWayInfoDelegate As EndOperationDelegate
    
    Private onGetHighWayInfoCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginAddSharePointByCenterDelegate As BeginOperationDelegate
    
    Private onEndAddSharePointByCenterDelegate As EndOperationDelegate
    
    Private onAddSharePointByCenterCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetSharePointListByCenterDelegate As BeginOperationDelegate
    
    Private onEndGetSharePointListByCenterDelegate As EndOperationDelegate
    
    Private onGetSharePointListByCenterCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginDeleteSharePointListByCenterDelegate As BeginOperationDelegate
    
    Private onEndDeleteSharePointListByCenterDelegate As EndOperationDelegate
    
    Private onDeleteSharePointListByCenterCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetSharePointListByTerminalidDelegate As BeginOperationDelegate
    
    Private onEndGetSharePointListByTerminalidDelegate As EndOperationDelegate
    
    Private onGetSharePointListByTerminalidCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetSharePointListByImeiDelegate As BeginOperationDelegate
    
    Private onEndGetSharePointListByImeiDelegate As EndOperationDelegate
    
    Private onGetSharePointListByImeiCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetZenriRenOnlineReportListByFiveDataIDDelegate As BeginOperationDelegate
    
    Private onEndGetZenriRenOnlineReportListByFiveDataIDDelegate As EndOperationDelegate
    
    Private onGetZenriRenOnlineReportListByFiveDataIDCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetZenriRenUnXieHuoFDListByOADelegate As BeginOperationDelegate
    
    Private onEndGetZenriRenUnXieHuoFDListByOADelegate As EndOperationDelegate
    
    Private onGetZenriRenUnXieHuoFDListByOACompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetZenriRenUnSignedFDListByOADelegate As BeginOperationDelegate
    
    Private onEndGetZenriRenUnSignedFDListByOADelegate As EndOperationDelegate
    
    Private onGetZenriRenUnSignedFDListByOACompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' HTTP calls go through the system's default proxy unless the binding sets useDefaultWebProxy
    ''' to false. A slow or unreachable proxy therefore shows up as timeouts on every operation at
    ''' once, not on one.
    ''' </summary>
    Private onBeginGetZenriRenSignedResultDelegate As BeginOperationDelegate
    
    Private onEndGetZenriRenSignedResultDelegate As EndOperationDelegate
    
    Private onGetZenriRenSignedResultCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdTaxiRunningInfoReportDelegate As BeginOperationDelegate
    
    Private onEndCmdTaxiRunningInfoReportDelegate As EndOperationDelegate
    
    Private onCmdTaxiRunningInfoReportCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginRemoveGroupsFromUserDelegate As BeginOperationDelegate
    
    Private onEndRemoveGroupsFromUserDelegate As EndOperationDelegate
    
    Private onRemoveGroupsFromUserCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This call uses the same channel, binding and address as every other operation on the client.
    ''' Its outcome therefore shows whether the endpoint can be reached and the binding matches,
    ''' apart from any data that other calls send.
    ''' </summary>
    Private onBeginHelloWorldDelegate As BeginOperationDelegate
    
    Private onEndHelloWorldDelegate As EndOperationDelegate
    
    Private onHelloWorldCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Calls on this client finish independently, so a call started second can complete first.
    ''' If a LogOut is started right after a Login, nothing here makes it finish after that
    ''' Login. The same holds for a delete followed by an add. When the order matters, start the
    ''' second call from the first one's Completed handler.
    ''' </summary>
    Private onBeginLogOutDelegate As BeginOperationDelegate
    
    Private onEndLogOutDelegate As EndOperationDelegate
    
    Private onLogOutCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginSaveWeixinLogoutDelegate As BeginOperationDelegate
    
    Private onEndSaveWeixinLogoutDelegate As EndOperationDelegate
    
    Private onSaveWeixinLogoutCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginSaveWeixinLoginDelegate As BeginOperationDelegate
    
    Private onEndSaveWeixinLoginDelegate As EndOperationDelegate
    
    Private onSaveWeixinLoginCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Suppose the service tracks a login through an HTTP session cookie. With basicHttpBinding,
    ''' allowCookies is false by default, so the cookie from the login reply is not sent back, and
    ''' later calls look unrelated to it. Setting allowCookies to true keeps cookies for each client
    ''' instance, so the login and the calls that depend on it must share one instance.
    ''' </summary>
    Private onBeginLoginDelegate As BeginOperationDelegate
    
    Private onEndLoginDelegate As EndOperationDelegate
    
    Private onLoginCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetUserinfoByWeixinDelegate As BeginOperationDelegate
    
    Private onEndGetUserinfoByWeixinDelegate As EndOperationDelegate
    
    Private onGetUserinfoByWeixinCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginDengLuDelegate As BeginOperationDelegate
    
    Private onEndDengLuDelegate As EndOperationDelegate
    
    Private onDengLuCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetGroupInfoListByCentersnDelegate As BeginOperationDelegate
    
    Private onEndGetGroupInfoListByCentersnDelegate As EndOperationDelegate
    
    Private onGetGroupInfoListByCentersnCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' If the tree comes back as nested XML elements, every level of the tree adds to the XML
    ''' depth. The reader quota maxDepth, 32 by default, rejects a reply nested more deeply, however
    ''' small the message is. When each level adds two elements, such as an item and its child list,
    ''' the limit is reached at fewer than 16 levels, since the envelope and body add depth too.
    ''' </summary>
    Private onBeginGetGroupInfoListTreeByCentersnDelegate As BeginOperationDelegate
    
    Private onEndGetGroupInfoListTreeByCentersnDelegate As EndOperationDelegate
    
    Private onGetGroupInfoListTreeByCentersnCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetVehicleListByGroupIDCentersnDelegate As BeginOperationDelegate
    
    Private onEndGetVehicleListByGroupIDCentersnDelegate As EndOperationDelegate
    
    Private onGetVehicleListByGroupIDCentersnCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetVehicleListByCentersnDelegate As BeginOperationDelegate
    
    Private onEndGetVehicleListByCentersnDelegate As EndOperationDelegate
    
    Private onGetVehicleListByCentersnCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetVehicleInfoByTidDelegate As BeginOperationDelegate
    
    Private onEndGetVehicleInfoByTidDelegate As EndOperationDelegate
    
    Private onGetVehicleInfoByTidCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetVehicleInfoListByUsernameNoZipDelegate As BeginOperationDelegate
    
    Private onEndGetVehicleInfoListByUsernameNoZipDelegate As EndOperationDelegate
    
    Private onGetVehicleInfoListByUsernameNoZipCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetTerminalListNotBindForZenriRenDelegate As BeginOperationDelegate
    
    Private onEndGetTerminalListNotBindForZenriRenDelegate As EndOperationDelegate
    
    Private onGetTerminalListNotBindForZenriRenCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetVehicleListNotBindForZenriRenDelegate As BeginOperationDelegate
    
    Private onEndGetVehicleListNotBindForZenriRenDelegate As EndOperationDelegate
    
    Private onGetVehicleListNotBindForZenriRenCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetVehicleListByUsernameDelegate As BeginOperationDelegate
    
    Private onEndGetVehicleListByUsernameDelegate As EndOperationDelegate
    
    Private onGetVehicleListByUsernameCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' HTTP keep-alive lets later calls reuse an open connection. The first call after a long idle
    ''' period can meet a connection that the server has already closed. That shows up as a
    ''' CommunicationException on that one call, while the next call succeeds on a fresh connection.
    ''' </summary>
    Private onBeginGetPlanetDataByTerminalidNoZipDelegate As BeginOperationDelegate
    
    Private onEndGetPlanetDataByTerminalidNoZipDelegate As EndOperationDelegate
    
    Private onGetPlanetDataByTerminalidNoZipCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetPlanetDataByTerminalidDelegate As BeginOperationDelegate
    
    Private onEndGetPlanetDataByTerminalidDelegate As EndOperationDelegate
    
    Private onGetPlanetDataByTerminalidCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetPlanetDataByCenterSNVehicleSNDelegate As BeginOperationDelegate
    
    Private onEndGetPlanetDataByCenterSNVehicleSNDelegate As EndOperationDelegate
    
    Private onGetPlanetDataByCenterSNVehicleSNCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetPlanetDataWithReportDelegate As BeginOperationDelegate
    
    Private onEndGetPlanetDataWithReportDelegate As EndOperationDelegate
    
    Private onGetPlanetDataWithReportCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetStopPointsReportDelegate As BeginOperationDelegate
    
    Private onEndGetStopPointsReportDelegate As EndOperationDelegate
    
    Private onGetStopPointsReportCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginUpdateGroupByCenterSnGroupSnDelegate As BeginOperationDelegate
    
    Private onEndUpdateGroupByCenterSnGroupSnDelegate As EndOperationDelegate
    
    Private onUpdateGroupByCenterSnGroupSnCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginAddGroupByCenterSnGroupSnDelegate As BeginOperationDelegate
    
    Private onEndAddGroupByCenterSnGroupSnDelegate As EndOperationDelegate
    
    Private onAddGroupByCenterSnGroupSnCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginDeleteGroupByCenterSnGroupSnDelegate As BeginOperationDelegate
    
    Private onEndDeleteGroupByCenterSnGroupSnDelegate As EndOperationDelegate
    
    Private onDeleteGroupByCenterSnGroupSnCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginUpdateVehicleByCenterSnVehicleSnDelegate As BeginOperationDelegate
    
    Private onEndUpdateVehicleByCenterSnVehicleSnDelegate As EndOperationDelegate
    
    Private onUpdateVehicleByCenterSnVehicleSnCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginAddIMEIVehicleByCenterSnForZenriRenDelegate As BeginOperationDelegate
    
    Private onEndAddIMEIVehicleByCenterSnForZenriRenDelegate As EndOperationDelegate
    
    Private onAddIMEIVehicleByCenterSnForZenriRenCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginAddVehicleByCenterSnVehicleSnDelegate As BeginOperationDelegate
    
    Private onEndAddVehicleByCenterSnVehicleSnDelegate As EndOperationDelegate
    
    Private onAddVehicleByCenterSnVehicleSnCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onAddExistsVehicleByCenterSnVehicleSnCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onDeleteVehicleByCenterSnVehicleSnCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onQueryVehicleByCenterSnVehicleNoCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onQueryVehicleByCenterSnTerminalidCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginQueryVehicleByTerminalidForZenriRenDelegate As BeginOperationDelegate
    
    Private onEndQueryVehicleByTerminalidForZenriRenDelegate As EndOperationDelegate
    
    Private onQueryVehicleByTerminalidForZenriRenCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Each command or report request is one web-service call. Its Completed event reports that
    ''' call only. Nothing in this class waits for the vehicle terminal itself, so the
    ''' terminal's reaction has to come from the returned result or from later queries.
    ''' </summary>
    Private onBeginCmdNormalReportDelegate As BeginOperationDelegate
    
    Private onEndCmdNormalReportDelegate As EndOperationDelegate
    
    Private onCmdNormalReportCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdVehicleDistanceReportDelegate As BeginOperationDelegate
    
    Private onEndCmdVehicleDistanceReportDelegate As EndOperationDelegate
    
    Private onCmdVehicleDistanceReportCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdOilReportExtendDelegate As BeginOperationDelegate
    
    Private onEndCmdOilReportExtendDelegate As EndOperationDelegate
    
    Private onCmdOilReportExtendCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdOilReportExtendOilDelegate As BeginOperationDelegate
    
    Private onEndCmdOilReportExtendOilDelegate As EndOperationDelegate
    
    Private onCmdOilReportExtendOilCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdDailyReportDelegate As BeginOperationDelegate
    
    Private onEndCmdDailyReportDelegate As EndOperationDelegate
    
    Private onCmdDailyReportCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdPhotoReportDelegate As BeginOperationDelegate
    
    Private onEndCmdPhotoReportDelegate As EndOperationDelegate
    
    Private onCmdPhotoReportCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdPhotoDeleteDelegate As BeginOperationDelegate
    
    Private onEndCmdPhotoDeleteDelegate As EndOperationDelegate
    
    Private onCmdPhotoDeleteCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' With several identifiers in one call, a single failure fails all of them, because the call
    ''' returns either one reply for the whole set or one Error. Splitting 300 identifiers into
    ''' three calls of 100 confines a failure to a third of them, at the cost of three round trips.
    ''' </summary>
    Private onBeginGetLastPlanetDataByCenterSNMultiVsnDelegate As BeginOperationDelegate
    
    Private onEndGetLastPlanetDataByCenterSNMultiVsnDelegate As EndOperationDelegate
    
    Private onGetLastPlanetDataByCenterSNMultiVsnCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The reply here covers every entry the service returns in one message. It grows with that
    ''' number, so the reply-size limits described at the download fields apply as it grows.
    ''' </summary>
    Private onBeginGetAllLastPlanetDataByCenterSNDelegate As BeginOperationDelegate
    
    Private onEndGetAllLastPlanetDataByCenterSNDelegate As EndOperationDelegate
    
    Private onGetAllLastPlanetDataByCenterSNCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetAllNextLevelSubUsersByCenterSNDelegate As BeginOperationDelegate
    
    Private onEndGetAllNextLevelSubUsersByCenterSNDelegate As EndOperationDelegate
    
    Private onGetAllNextLevelSubUsersByCenterSNCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetAllSubObjectByCenterSNDelegate As BeginOperationDelegate
    
    Private onEndGetAllSubObjectByCenterSNDelegate As EndOperationDelegate
    
    Private onGetAllSubObjectByCenterSNCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCreateUserByCenterSNDelegate As BeginOperationDelegate
    
    Private onEndCreateUserByCenterSNDelegate As EndOperationDelegate
    
    Private onCreateUserByCenterSNCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginModifyUserByCenterSNDelegate As BeginOperationDelegate
    
    Private onEndModifyUserByCenterSNDelegate As EndOperationDelegate
    
    Private onModifyUserByCenterSNCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginDeleteUserByCenterSNDelegate As BeginOperationDelegate
    
    Private onEndDeleteUserByCenterSNDelegate As EndOperationDelegate
    
    Private onDeleteUserByCenterSNCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Moving a vehicle out and moving it in are two separate calls, each with its own result
    ''' and its own Completed event. If one fails, that says nothing about the other. Starting
    ''' the second from the first's handler keeps them in order.
    ''' </summary>
    Private onBeginMoveVehicleFromUserDelegate As BeginOperationDelegate
    
    Private onEndMoveVehicleFromUserDelegate As EndOperationDelegate
    
    Private onMoveVehicleFromUserCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginMoveVehicleToUserDelegate As BeginOperationDelegate
    
    Private onEndMoveVehicleToUserDelegate As EndOperationDelegate
    
    Private onMoveVehicleToUserCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginMoveGroupsToDstGroupDelegate As BeginOperationDelegate
    
    Private onEndMoveGroupsToDstGroupDelegate As EndOperationDelegate
    
    Private onMoveGroupsToDstGroupCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginChangeUserPwdDelegate As BeginOperationDelegate
    
    Private onEndChangeUserPwdDelegate As EndOperationDelegate
    
    Private onChangeUserPwdCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetAlertLogByTidDelegate As BeginOperationDelegate
    
    Private onEndGetAlertLogByTidDelegate As EndOperationDelegate
    
    Private onGetAlertLogByTidCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetAlertLogByVnoForZenriRenDelegate As BeginOperationDelegate
    
    Private onEndGetAlertLogByVnoForZenriRenDelegate As EndOperationDelegate
    
    Private onGetAlertLogByVnoForZenriRenCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetAlertLogDelegate As BeginOperationDelegate
    
    Private onEndGetAlertLogDelegate As EndOperationDelegate
    
    Private onGetAlertLogCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginUpdateAlertLogByTidDateDelegate As BeginOperationDelegate
    
    Private onEndUpdateAlertLogByTidDateDelegate As EndOperationDelegate
    
    Private onUpdateAlertLogByTidDateCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetLastestAlertLogDelegate As BeginOperationDelegate
    
    Private onEndGetLastestAlertLogDelegate As EndOperationDelegate
    
    Private onGetLastestAlertLogCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetOprLogDelegate As BeginOperationDelegate
    
    Private onEndGetOprLogDelegate As EndOperationDelegate
    
    Private onGetOprLogCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetMapAdditionalsSingleDelegate As BeginOperationDelegate
    
    Private onEndGetMapAdditionalsSingleDelegate As EndOperationDelegate
    
    Private onGetMapAdditionalsSingleCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetMapAdditionalsDelegate As BeginOperationDelegate
    
    Private onEndGetMapAdditionalsDelegate As EndOperationDelegate
    
    Private onGetMapAdditionalsCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetComOilSetByVsnDelegate As BeginOperationDelegate
    
    Private onEndGetComOilSetByVsnDelegate As EndOperationDelegate
    
    Private onGetComOilSetByVsnCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginUpdateComOilSetByVsnDelegate As BeginOperationDelegate
    
    Private onEndUpdateComOilSetByVsnDelegate As EndOperationDelegate
    
    Private onUpdateComOilSetByVsnCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetOilOmSetByVsnDelegate As BeginOperationDelegate
    
    Private onEndGetOilOmSetByVsnDelegate As EndOperationDelegate
    
    Private onGetOilOmSetByVsnCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginUpdateOilOmSetByVsnDelegate As BeginOperationDelegate
    
    Private onEndUpdateOilOmSetByVsnDelegate As EndOperationDelegate
    
    Private onUpdateOilOmSetByVsnCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginImportOilOmSampleDelegate As BeginOperationDelegate
    
    Private onEndImportOilOmSampleDelegate As EndOperationDelegate
    
    Private onImportOilOmSampleCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetOilOmSampleListDelegate As BeginOperationDelegate
    
    Private onEndGetOilOmSampleListDelegate As EndOperationDelegate
    
    Private onGetOilOmSampleListCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginImportDriversDelegate As BeginOperationDelegate
    
    Private onEndImportDriversDelegate As EndOperationDelegate
    
    Private onImportDriversCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginUpdateOilOmSampleDelegate As BeginOperationDelegate
    
    Private onEndUpdateOilOmSampleDelegate As EndOperationDelegate
    
    Private onUpdateOilOmSampleCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginDeleteOilOmSampleDelegate As BeginOperationDelegate
    
    Private onEndDeleteOilOmSampleDelegate As EndOperationDelegate
    
    Private onDeleteOilOmSampleCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginInsertOilOmSampleDelegate As BeginOperationDelegate
    
    Private onEndInsertOilOmSampleDelegate As EndOperationDelegate
    
    Private onInsertOilOmSampleCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetUpdateLogDelegate As BeginOperationDelegate
    
    Private onEndGetUpdateLogDelegate As EndOperationDelegate
    
    Private onGetUpdateLogCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginUpdateMapAddtionalsPointDelegate As BeginOperationDelegate
    
    Private onEndUpdateMapAddtionalsPointDelegate As EndOperationDelegate
    
    Private onUpdateMapAddtionalsPointCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginUpdateMapAddtionalsLineDelegate As BeginOperationDelegate
    
    Private onEndUpdateMapAddtionalsLineDelegate As EndOperationDelegate
    
    Private onUpdateMapAddtionalsLineCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginUpdateMapAddtionalsRegionDelegate As BeginOperationDelegate
    
    Private onEndUpdateMapAddtionalsRegionDelegate As EndOperationDelegate
    
    Private onUpdateMapAddtionalsRegionCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginAddMapAddtionalsPointDelegate As BeginOperationDelegate
    
    Private onEndAddMapAddtionalsPointDelegate As EndOperationDelegate
    
    Private onAddMapAddtionalsPointCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginAddMapAddtionalsLineDelegate As BeginOperationDelegate
    
    Private onEndAddMapAddtionalsLineDelegate As EndOperationDelegate
    
    Private onAddMapAddtionalsLineCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginAddMapAddtionalsRegionDelegate As BeginOperationDelegate
    
    Private onEndAddMapAddtionalsRegionDelegate As EndOperationDelegate
    
    Private onAddMapAddtionalsRegionCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginDeleteMapAddtionalsPointDelegate As BeginOperationDelegate
    
    Private onEndDeleteMapAddtionalsPointDelegate As EndOperationDelegate
    
    Private onDeleteMapAddtionalsPointCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginDeleteMapAddtionalsLineDelegate As BeginOperationDelegate
    
    Private onEndDeleteMapAddtionalsLineDelegate As EndOperationDelegate
    
    Private onDeleteMapAddtionalsLineCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' If the file comes back as a byte array, the reader quota maxArrayLength limits its decoded
    ''' length to 16,384 bytes by default, separately from maxReceivedMessageSize. A 20,000-byte
    ''' file encodes to 26,668 base64 characters, well under 65,536, and is still rejected by the
    ''' array quota.
    ''' </summary>
    Private onBeginGetAndroidUpdateFileDelegate As BeginOperationDelegate
    
    Private onEndGetAndroidUpdateFileDelegate As EndOperationDelegate
    
    Private onGetAndroidUpdateFileCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginDeleteMapAddtionalsRegionDelegate As BeginOperationDelegate
    
    Private onEndDeleteMapAddtionalsRegionDelegate As EndOperationDelegate
    
    Private onDeleteMapAddtionalsRegionCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetOnlineVehicleReportByCentersnDelegate As BeginOperationDelegate
    
    Private onEndGetOnlineVehicleReportByCentersnDelegate As EndOperationDelegate
    
    Private onGetOnlineVehicleReportByCentersnCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetWorkStateReportDelegate As BeginOperationDelegate
    
    Private onEndGetWorkStateReportDelegate As EndOperationDelegate
    
    Private onGetWorkStateReportCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetOfflineVehicleReportByCentersnDelegate As BeginOperationDelegate
    
    Private onEndGetOfflineVehicleReportByCentersnDelegate As EndOperationDelegate
    
    Private onGetOfflineVehicleReportByCentersnCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginConvertIp2CoorDelegate As BeginOperationDelegate
    
    Private onEndConvertIp2CoorDelegate As EndOperationDelegate
    
    Private onConvertIp2CoorCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Terminal commands follow the same rule as the report commands above. Completion means
    ''' the web-service call returned, not that the terminal acted. The one-minute default
    ''' sendTimeout applies to each command as well.
    ''' </summary>
    Private onBeginCmdQueryDelegate As BeginOperationDelegate
    
    Private onEndCmdQueryDelegate As EndOperationDelegate
    
    Private onCmdQueryCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdCutDelegate As BeginOperationDelegate
    
    Private onEndCmdCutDelegate As EndOperationDelegate
    
    Private onCmdCutCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdOverSpeedDelegate As BeginOperationDelegate
    
    Private onEndCmdOverSpeedDelegate As EndOperationDelegate
    
    Private onCmdOverSpeedCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdTimeIntervalDelegate As BeginOperationDelegate
    
    Private onEndCmdTimeIntervalDelegate As EndOperationDelegate
    
    Private onCmdTimeIntervalCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Characters such as &lt; and &amp; in text arguments need no escaping by the caller, because
    ''' the serializer escapes them. Text that is already escaped, such as &amp;amp;lt;, is escaped
    ''' again and reaches the service as those literal characters.
    ''' </summary>
    Private onBeginCmdSendMsgDelegate As BeginOperationDelegate
    
    Private onEndCmdSendMsgDelegate As EndOperationDelegate
    
    Private onCmdSendMsgCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdModifyIdDelegate As BeginOperationDelegate
    
    Private onEndCmdModifyIdDelegate As EndOperationDelegate
    
    Private onCmdModifyIdCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdModifyIpDelegate As BeginOperationDelegate
    
    Private onEndCmdModifyIpDelegate As EndOperationDelegate
    
    Private onCmdModifyIpCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdVoiceQueryParaDelegate As BeginOperationDelegate
    
    Private onEndCmdVoiceQueryParaDelegate As EndOperationDelegate
    
    Private onCmdVoiceQueryParaCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdVoiceModifyServerDelegate As BeginOperationDelegate
    
    Private onEndCmdVoiceModifyServerDelegate As EndOperationDelegate
    
    Private onCmdVoiceModifyServerCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdVoiceModifyListenChannelDelegate As BeginOperationDelegate
    
    Private onEndCmdVoiceModifyListenChannelDelegate As EndOperationDelegate
    
    Private onCmdVoiceModifyListenChannelCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdVoiceModifyLockStatusDelegate As BeginOperationDelegate
    
    Private onEndCmdVoiceModifyLockStatusDelegate As EndOperationDelegate
    
    Private onCmdVoiceModifyLockStatusCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdVoiceMoidfySpkChannelDelegate As BeginOperationDelegate
    
    Private onEndCmdVoiceMoidfySpkChannelDelegate As EndOperationDelegate
    
    Private onCmdVoiceMoidfySpkChannelCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdVoiceAdvDelegate As BeginOperationDelegate
    
    Private onEndCmdVoiceAdvDelegate As EndOperationDelegate
    
    Private onCmdVoiceAdvCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdVoiceOpenCloseDelegate As BeginOperationDelegate
    
    Private onEndCmdVoiceOpenCloseDelegate As EndOperationDelegate
    
    Private onCmdVoiceOpenCloseCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdCancelAlertDelegate As BeginOperationDelegate
    
    Private onEndCmdCancelAlertDelegate As EndOperationDelegate
    
    Private onCmdCancelAlertCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdSetShakeAlertDelegate As BeginOperationDelegate
    
    Private onEndCmdSetShakeAlertDelegate As EndOperationDelegate
    
    Private onCmdSetShakeAlertCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdCtrlEquipmentForZALNOTORDelegate As BeginOperationDelegate
    
    Private onEndCmdCtrlEquipmentForZALNOTORDelegate As EndOperationDelegate
    
    Private onCmdCtrlEquipmentForZALNOTORCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdListenDelegate As BeginOperationDelegate
    
    Private onEndCmdListenDelegate As EndOperationDelegate
    
    Private onCmdListenCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdResetDelegate As BeginOperationDelegate
    
    Private onEndCmdResetDelegate As EndOperationDelegate
    
    Private onCmdResetCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdTakePhotoDelegate As BeginOperationDelegate
    
    Private onEndCmdTakePhotoDelegate As EndOperationDelegate
    
    Private onCmdTakePhotoCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Commands started together are matched to their terminals through the user state. Suppose
    ''' commands go to terminals A, B and C, each with its terminal's identifier as the user state,
    ''' and the completions arrive as C, A, B. Each handler run reads UserState from its event
    ''' arguments and knows which terminal its result belongs to, without relying on arrival order.
    ''' </summary>
    Private onBeginCmdPositionDelegate As BeginOperationDelegate
    
    Private onEndCmdPositionDelegate As EndOperationDelegate
    
    Private onCmdPositionCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdTransMsgDelegate As BeginOperationDelegate
    
    Private onEndCmdTransMsgDelegate As EndOperationDelegate
    
    Private onCmdTransMsgCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdAutoTakePhotoDelegate As BeginOperationDelegate
    
    Private onEndCmdAutoTakePhotoDelegate As EndOperationDelegate
    
    Private onCmdAutoTakePhotoCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdAccAlertDelegate As BeginOperationDelegate
    
    Private onEndCmdAccAlertDelegate As EndOperationDelegate
    
    Private onCmdAccAlertCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdSetLTIntervalDelegate As BeginOperationDelegate
    
    Private onEndCmdSetLTIntervalDelegate As EndOperationDelegate
    
    Private onCmdSetLTIntervalCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdTransModeSelectDelegate As BeginOperationDelegate
    
    Private onEndCmdTransModeSelectDelegate As EndOperationDelegate
    
    Private onCmdTransModeSelectCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdSetDistanceDelegate As BeginOperationDelegate
    
    Private onEndCmdSetDistanceDelegate As EndOperationDelegate
    
    Private onCmdSetDistanceCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdUpdateDelegate As BeginOperationDelegate
    
    Private onEndCmdUpdateDelegate As EndOperationDelegate
    
    Private onCmdUpdateCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdGuaiDianDelegate As BeginOperationDelegate
    
    Private onEndCmdGuaiDianDelegate As EndOperationDelegate
    
    Private onCmdGuaiDianCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdDistanceIntervalDelegate As BeginOperationDelegate
    
    Private onEndCmdDistanceIntervalDelegate As EndOperationDelegate
    
    Private onCmdDistanceIntervalCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdLowSpeedAlertDelegate As BeginOperationDelegate
    
    Private onEndCmdLowSpeedAlertDelegate As EndOperationDelegate
    
    Private onCmdLowSpeedAlertCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdStopLongTimeAlertDelegate As BeginOperationDelegate
    
    Private onEndCmdStopLongTimeAlertDelegate As EndOperationDelegate
    
    Private onCmdStopLongTimeAlertCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdSleepDelegate As BeginOperationDelegate
    
    Private onEndCmdSleepDelegate As EndOperationDelegate
    
    Private onCmdSleepCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdDriveLongTimeAlertDelegate As BeginOperationDelegate
    
    Private onEndCmdDriveLongTimeAlertDelegate As EndOperationDelegate
    
    Private onCmdDriveLongTimeAlertCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdWeiYiAlertDelegate As BeginOperationDelegate
    
    Private onEndCmdWeiYiAlertDelegate As EndOperationDelegate
    
    Private onCmdWeiYiAlertCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdCompressModeDelegate As BeginOperationDelegate
    
    Private onEndCmdCompressModeDelegate As EndOperationDelegate
    
    Private onCmdCompressModeCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginCmdSealAlertDelegate As BeginOperationDelegate
    
    Private onEndCmdSealAlertDelegate As EndOperationDelegate
    
    Private onCmdSealAlertCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetLastWebCommansDelegate As BeginOperationDelegate
    
    Private onEndGetLastWebCommansDelegate As EndOperationDelegate
    
    Private onGetLastWebCommansCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetDriverListFromVehicleReginfoDelegate As BeginOperationDelegate
    
    Private onEndGetDriverListFromVehicleReginfoDelegate As EndOperationDelegate
    
    Private onGetDriverListFromVehicleReginfoCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Each operation has exactly one Completed event, and every pending call of that operation
    ''' reports through it. If the same operation is started twice before the first call
    ''' finishes, the completions can arrive in either order. Handlers can tell the calls apart
    ''' only by the user state passed when each call was started. These are instance events, so
    ''' handlers belong to this client object alone.
    ''' </summary>
    Public Event DownloadVoiceDataByUserChannelidCompleted As System.EventHandler(Of DownloadVoiceDataByUserChannelidCompletedEventArgs)
    
    ''' <summary>
    ''' A handler added with AddHandler stays attached until RemoveHandler is called. Adding the
    ''' same handler before every call stacks the copies. With three additions in place, each
    ''' completion runs the handler three times. While the client lives, it also keeps each
    ''' handler's target object reachable.
    ''' </summary>
    Public Event DownloadVoiceDataByUserTidCompleted As System.EventHandler(Of DownloadVoiceDataByUserTidCompletedEventArgs)
    
    ''' <summary>
    ''' Attach handlers before starting the call. Without a synchronization context, the
    ''' completion can run on another thread before a handler added just after the start is in
    ''' place. RaiseEvent does nothing when no handler is attached, so that result would be
    ''' lost.
    ''' </summary>
    Public Event TaxiAddYuEByTidCompleted As System.EventHandler(Of TaxiAddYuEByTidCompletedEventArgs)
    
    ''' <summary>
    ''' Public events can be handled from outside the class but raised only from inside it. Code
    ''' elsewhere can use AddHandler and RemoveHandler on TaxiUpdateYueByTidCompleted. Only code in
    ''' a part of this partial class can use RaiseEvent on it, and a class derived from this client
    ''' cannot raise it either.
    ''' </summary>
    Public Event TaxiUpdateYueByTidCompleted As System.EventHandler(Of TaxiUpdateYueByTidCompletedEventArgs)
    
    ''' <summary>
    ''' Visual Basic keeps each event's handlers in a hidden private field named after the event
    ''' with Event appended, here TaxiQueryYueByUserIdCompletedEvent. Declaring another member with
    ''' that name in any part of the partial class fails to compile. The field is Nothing while no
    ''' handler is attached.
    ''' </summary>
    Public Event TaxiQueryYueByUserIdCompleted As System.EventHandler(Of TaxiQueryYueByUserIdCompletedEventArgs)
    
    ''' <summary>
    ''' A handler added as a lambda can be removed only through the same delegate instance.
    ''' RemoveHandler with a second, identical-looking lambda creates a new delegate that matches
    ''' nothing, so the first one stays attached. Keep the delegate in a variable when it has to be
    ''' removed later.
    ''' </summary>
    Public Event TaxiQueryJiFeiRecordCompleted As System.EventHandler(Of TaxiQueryJiFeiRecordCompletedEventArgs)
    
    ''' <summary>
    ''' Handlers added with AddressOf can be removed with AddressOf of the same method on the same
    ''' object, because delegates compare equal by target and method. A handler added twice needs
    ''' two RemoveHandler calls, and each call removes one copy, starting with the last one added.
    ''' </summary>
    Public Event TaxiQueryAckTotalLogCompleted As System.EventHandler(Of TaxiQueryAckTotalLogCompletedEventArgs)
    
    ''' <summary>
    ''' A client held in a WithEvents variable with Handles clauses keeps its handlers when
    ''' replaced. Assigning a new instance to that variable detaches the handlers from the old
    ''' object and attaches them to the new one. Handlers added with AddHandler get no such help and
    ''' have to be added to the replacement again.
    ''' </summary>
    Public Event TaxiQueryAckTotalReportCompleted As System.EventHandler(Of TaxiQueryAckTotalReportCompletedEventArgs)
    
    ''' <summary>
    ''' Visual Basic's relaxed delegate conversion lets a method with no parameters at all handle
    ''' this event, for example a Sub that just refreshes a list. Such a handler cannot see Error or
    ''' UserState, so it runs the same way whether the call succeeded or failed.
    ''' </summary>
    Public Event TaxiQueryAckSmsCountCompleted As System.EventHandler(Of TaxiQueryAckSmsCountCompletedEventArgs)
    
    ''' <summary>
    ''' RaiseEvent calls the handler list as it stood when raising began. A handler that removes
    ''' itself, or another handler, during that call does not stop the handlers already in the list
    ''' from running this time. The removal takes effect from the next completion, and a handler
    ''' added during the call also runs only from the next completion on.
    ''' </summary>
    Public Event TaxiQueryAckSmsListCompleted As System.EventHandler(Of TaxiQueryAckSmsListCompletedEventArgs)
    
    ''' <summary>
    ''' Handlers run one after another, and an exception from one of them ends the raise. Handlers
    ''' attached after it do not run for that completion, so a logging handler attached last misses
    ''' every completion in which an earlier handler throws.
    ''' </summary>
    Public Event TaxiSendSmsLcqxtCompleted As System.EventHandler(Of TaxiSendSmsLcqxtCompletedEventArgs)
    
    ''' <summary>
    ''' When several forms share one client, every form's handler runs for every call of this
    ''' operation, whichever form started it. A form can skip completions that are not its own by
    ''' passing itself as the user state and comparing UserState with Me in its handler.
    ''' </summary>
    Public Event TaxiBlackPhoneAddCompleted As System.EventHandler(Of TaxiBlackPhoneAddCompletedEventArgs)
    
    ''' <summary>
    ''' With a Windows Forms context, the completion still runs after the form that started the call
    ''' has closed, as long as the thread's message loop keeps running. A handler that touches that
    ''' form's controls then meets disposed objects and throws ObjectDisposedException. Checking
    ''' IsDisposed first, or removing the handler when the form closes, prevents that.
    ''' </summary>
    Public Event TaxiQueryJiFeiDeleteCompleted As System.EventHandler(Of TaxiQueryJiFeiDeleteCompletedEventArgs)
    
    ''' <summary>
    ''' Posted completions also run inside modal message loops. While a handler shows a MessageBox,
    ''' the UI thread keeps pumping messages, so another completion, even of the same operation, can
    ''' run its handler before the first one returns. Handlers that change shared form state must
    ''' allow for that re-entry.
    ''' </summary>
    Public Event TaxiBlackPhoneQueryCompleted As System.EventHandler(Of TaxiBlackPhoneQueryCompletedEventArgs)
    
    ''' <summary>
    ''' A completion posted to a UI thread runs only while that thread's message loop is running.
    ''' Once the loop has ended, for example after the main form closed and Application.Run
    ''' returned, posted completions never run, and their results are lost without any error.
    ''' </summary>
    Public Event TaxiCallUserinfoQueryByOpenidCompleted As System.EventHandler(Of TaxiCallUserinfoQueryByOpenidCompletedEventArgs)
    
    Public Event TaxiCallMsgAddCompleted As System.EventHandler(Of TaxiCallMsgAddCompletedEventArgs)
    
    ''' <summary>
    ''' A call started inside a BackgroundWorker's DoWork handler runs without a UI context, so its
    ''' completion comes on a thread-pool thread even when the worker was started from a form. Only
    ''' the worker's own RunWorkerCompleted and ProgressChanged events return to the UI thread.
    ''' </summary>
    Public Event TaxiQueryNearbyCompleted As System.EventHandler(Of TaxiQueryNearbyCompletedEventArgs)
    
    ''' <summary>
    ''' Thread-pool threads are background threads. A console program that starts this call and then
    ''' returns from Main can end before the completion runs, and the handler is never called.
    ''' Keeping the main thread alive until the handler signals, for instance through a
    ''' ManualResetEvent, prevents that.
    ''' </summary>
    Public Event TaxiCallRecordQueryByPhoneCompleted As System.EventHandler(Of TaxiCallRecordQueryByPhoneCompletedEventArgs)
    
    Public Event TaxiDriverAckRecordQueryByVnoCompleted As System.EventHandler(Of TaxiDriverAckRecordQueryByVnoCompletedEventArgs)
    
    Public Event TaxiCallTTSRecordAddCompleted As System.EventHandler(Of TaxiCallTTSRecordAddCompletedEventArgs)
    
    Public Event TaxiCallUserinfoQueryByPhoneCompleted As System.EventHandler(Of TaxiCallUserinfoQueryByPhoneCompletedEventArgs)
    
    Public Event TaxiCallUserinfoRegisterCompleted As System.EventHandler(Of TaxiCallUserinfoRegisterCompletedEventArgs)
    
    Public Event TaxiCallUserinfoUpdateCompleted As System.EventHandler(Of TaxiCallUserinfoUpdateCompletedEventArgs)
    
    ''' <summary>
    ''' Completions on thread-pool threads can run at the same moment. Two handlers that add to the
    ''' same List(Of T) without a SyncLock can lose an item or throw, because List(Of T) does not
    ''' support concurrent writes. One lock object, used by every handler that touches the list,
    ''' keeps the additions intact.
    ''' </summary>
    Public Event SearchVehicleListByRoadRectCompleted As System.EventHandler(Of SearchVehicleListByRoadRectCompletedEventArgs)
    
    Public Event BatchZenriRenDailyReportSampleImportCompleted As System.EventHandler(Of BatchZenriRenDailyReportSampleImportCompletedEventArgs)
    
    Public Event BatchZenriRenYearReportImportCompleted As System.EventHandler(Of BatchZenriRenYearReportImportCompletedEventArgs)
    
    Public Event BatchZenriRenMonthReportImportCompleted As System.EventHandler(Of BatchZenriRenMonthReportImportCompletedEventArgs)
    
    Public Event BatchZenriRenEntireReportImportCompleted As System.EventHandler(Of BatchZenriRenEntireReportImportCompletedEventArgs)
    
    ''' <summary>
    ''' Under a thread-pool completion, handlers must not touch Windows Forms controls directly.
    ''' Checking InvokeRequired and calling BeginInvoke on the control moves the update to the UI
    ''' thread. Under the debugger, direct access from the wrong thread raises an
    ''' InvalidOperationException; outside it, the failure can be erratic.
    ''' </summary>
    Public Event GetTaxiCallRecordByCsnDateCompleted As System.EventHandler(Of GetTaxiCallRecordByCsnDateCompletedEventArgs)
    
    Public Event DeleteTaxiCallRecordBySnCompleted As System.EventHandler(Of DeleteTaxiCallRecordBySnCompletedEventArgs)
    
    Public Event UpdateTaxiCallRecordBySnCompleted As System.EventHandler(Of UpdateTaxiCallRecordBySnCompletedEventArgs)
    
    ''' <summary>
    ''' Handlers are looked up when the completion arrives, not when the call starts. A handler
    ''' removed between the start of a call and its completion is not called for it, while a handler
    ''' added in between is called.
    ''' </summary>
    Public Event AddTaxiCallRecordCompleted As System.EventHandler(Of AddTaxiCallRecordCompletedEventArgs)
    
    Public Event GetTaxiVoiceCallRecordByDateVnoCompleted As System.EventHandler(Of GetTaxiVoiceCallRecordByDateVnoCompletedEventArgs)
    
    Public Event GetTaxiVoiceCallRecordByDateTidCompleted As System.EventHandler(Of GetTaxiVoiceCallRecordByDateTidCompletedEventArgs)
    
    Public Event GetTaxiVoiceCallRecordByDateCallPhoneCompleted As System.EventHandler(Of GetTaxiVoiceCallRecordByDateCallPhoneCompletedEventArgs)
    
    Public Event GetTaxiVoiceCallRecordByDateCompleted As System.EventHandler(Of GetTaxiVoiceCallRecordByDateCompletedEventArgs)
    
    ''' <summary>
    ''' The user state can be Nothing, and UserState in the event arguments is then Nothing as well.
    ''' A handler that casts UserState to a specific type has to allow for that case, or every call
    ''' started without a state fails in the handler.
    ''' </summary>
    Public Event TaxiCompanyInfoSearchListCompleted As System.EventHandler(Of TaxiCompanyInfoSearchListCompletedEventArgs)
    
    Public Event TaxiCompanyInfoQueryCompleted As System.EventHandler(Of TaxiCompanyInfoQueryCompletedEventArgs)
    
    Public Event TaxiCompanyInfoDeleteCompleted As System.EventHandler(Of TaxiCompanyInfoDeleteCompletedEventArgs)
    
    Public Event TaxiCompanyInfoUpdateCompleted As System.EventHandler(Of TaxiCompanyInfoUpdateCompletedEventArgs)
    
    Public Event TaxiCompanyInfoAddCompleted As System.EventHandler(Of TaxiCompanyInfoAddCompletedEventArgs)
    
    Public Event GetZenriRenDailyReportCompleted As System.EventHandler(Of GetZenriRenDailyReportCompletedEventArgs)
    
    Public Event GetGaoDeTipsinfoCompleted As System.EventHandler(Of GetGaoDeTipsinfoCompletedEventArgs)
    
    Public Event GetGaoDeAddrByLngLatCompleted As System.EventHandler(Of GetGaoDeAddrByLngLatCompletedEventArgs)
    
    Public Event GetVehicleListInZonesCompleted As System.EventHandler(Of GetVehicleListInZonesCompletedEventArgs)
    
    ''' <summary>
    ''' The sender parameter of EventHandler(Of T) is typed Object. Any use of it as a specific type
    ''' needs a cast, such as TryCast, that copes with a value of another type or with Nothing.
    ''' </summary>
    Public Event GetCurrentUrlCompleted As System.EventHandler(Of GetCurrentUrlCompletedEventArgs)
    
    Public Event GetRoadTransReportCompleted As System.EventHandler(Of GetRoadTransReportCompletedEventArgs)
    
    Public Event RoadOrdersSaveCompleted As System.EventHandler(Of RoadOrdersSaveCompletedEventArgs)
    
    Public Event RoadOrdersQueryCompleted As System.EventHandler(Of RoadOrdersQueryCompletedEventArgs)
    
    Public Event TangCiInfoQueryCompleted As System.EventHandler(Of TangCiInfoQueryCompletedEventArgs)
    
    ''' <summary>
    ''' An event-based call can be wrapped in a Task with a TaskCompletionSource. Attach a handler
    ''' and start the call with a unique object as the user state. In the handler, ignore other
    ''' states, remove the handler, and then call SetException if Error is set or SetResult
    ''' otherwise. Removing the handler matters, since each wrapped call would otherwise leave one
    ''' behind.
    ''' </summary>
    Public Event TransOrdersEndCompleted As System.EventHandler(Of TransOrdersEndCompletedEventArgs)
    
    Public Event TransOrdersCancelCompleted As System.EventHandler(Of TransOrdersCancelCompletedEventArgs)
    
    Public Event TransOrdersToOtherCompleted As System.EventHandler(Of TransOrdersToOtherCompletedEventArgs)
    
    Public Event TangCiInfoDeleteCompleted As System.EventHandler(Of TangCiInfoDeleteCompletedEventArgs)
    
    Public Event TangCiInfoAddCompleted As System.EventHandler(Of TangCiInfoAddCompletedEventArgs)
    
    Public Event RoadOrdersModifyCompleted As System.EventHandler(Of RoadOrdersModifyCompletedEventArgs)
    
    Public Event RoadOrdersDeleteCompleted As System.EventHandler(Of RoadOrdersDeleteCompletedEventArgs)
    
    ''' <summary>
    ''' Under ASP.NET Web Forms, the event-based asynchronous pattern requires the page to be marked
    ''' Async. Starting such a call from a page without that mark throws an
    ''' InvalidOperationException stating that asynchronous operations are not allowed in this
    ''' context.
    ''' </summary>
    Public Event GetDriversWorkLogByTidListCompleted As System.EventHandler(Of GetDriversWorkLogByTidListCompletedEventArgs)
    
    Public Event GetDriversWorkLogByDriverCompleted As System.EventHandler(Of GetDriversWorkLogByDriverCompletedEventArgs)
    
    Public Event TransOrdersQueryByRoadOrdersnCompleted As System.EventHandler(Of TransOrdersQueryByRoadOrdersnCompletedEventArgs)
    
    Public Event TransOrdersQueryByDateCompleted As System.EventHandler(Of TransOrdersQueryByDateCompletedEventArgs)
    
    Public Event TransOrdersQueryByDateRoadCompleted As System.EventHandler(Of TransOrdersQueryByDateRoadCompletedEventArgs)
    
    Public Event TransOrdersVehicleStateCompleted As System.EventHandler(Of TransOrdersVehicleStateCompletedEventArgs)
    
    ''' <summary>
    ''' In WPF, the context belongs to the Dispatcher. A call started on the UI thread completes on
    ''' that thread, so its handlers can update elements directly, just as with Windows Forms.
    ''' </summary>
    Public Event HistoryRoadinfoByRoadNameCompleted As System.EventHandler(Of HistoryRoadinfoByRoadNameCompletedEventArgs)
    
    Public Event HistoryRoadinfoByDepDestCompleted As System.EventHandler(Of HistoryRoadinfoByDepDestCompletedEventArgs)
    
    Public Event HistoryRoadinfoListNoDataCompleted As System.EventHandler(Of HistoryRoadinfoListNoDataCompletedEventArgs)
    
    Public Event HistoryRoadinfoBySnCompleted As System.EventHandler(Of HistoryRoadinfoBySnCompletedEventArgs)
    
    Public Event HistoryRoadinfoDeleteBySnCompleted As System.EventHandler(Of HistoryRoadinfoDeleteBySnCompletedEventArgs)
    
    Public Event HistoryRoadinfoQueryAdviseByDepDesCompleted As System.EventHandler(Of HistoryRoadinfoQueryAdviseByDepDesCompletedEventArgs)
    
    Public Event HistoryRoadinfoQueryAdviseForZenriRenCompleted As System.EventHandler(Of HistoryRoadinfoQueryAdviseForZenriRenCompletedEventArgs)
    
    Public Event HistoryRoadinfoUpdateIsBestCompleted As System.EventHandler(Of HistoryRoadinfoUpdateIsBestCompletedEventArgs)
    
    ''' <summary>
    ''' In a Windows Service, completions run on thread-pool threads, which are background threads.
    ''' When the service's process ends, completions still pending are dropped without running. A
    ''' service that must record every result has to wait for its outstanding calls in OnStop.
    ''' </summary>
    Public Event ZipCodeQueryCompleted As System.EventHandler(Of ZipCodeQueryCompletedEventArgs)
    
    Public Event UserAdviseAddCompleted As System.EventHandler(Of UserAdviseAddCompletedEventArgs)
    
    Public Event UserAdviseQueryByUsernameCompleted As System.EventHandler(Of UserAdviseQueryByUsernameCompletedEventArgs)
    
    Public Event UserAdviseQueryByDateCompleted As System.EventHandler(Of UserAdviseQueryByDateCompletedEventArgs)
    
    ''' <summary>
    ''' Starting the next call from inside a Completed handler does not nest the calls. With a UI
    ''' context, the next completion is posted and runs after the current handler returns, and
    ''' without a context it arrives as a separate thread-pool work item. A long chain of calls
    ''' therefore does not deepen the stack.
    ''' </summary>
    Public Event GetPlanetDataExport2ExcelCompleted As System.EventHandler(Of GetPlanetDataExport2ExcelCompletedEventArgs)
    
    Public Event ExportOnlineFiveDataReportForZenriRenCompleted As System.EventHandler(Of ExportOnlineFiveDataReportForZenriRenCompletedEventArgs)
    
    Public Event GetDriverListFromVehicleCompleted As System.EventHandler(Of GetDriverListFromVehicleCompletedEventArgs)
    
    Public Event GetDriverListCompleted As System.EventHandler(Of GetDriverListCompletedEventArgs)
    
    Public Event UpdateDriverCompleted As System.EventHandler(Of UpdateDriverCompletedEventArgs)
    
    Public Event DeleteDriverVehicleCompleted As System.EventHandler(Of DeleteDriverVehicleCompletedEventArgs)
    
    Public Event DeleteDriverCompleted As System.EventHandler(Of DeleteDriverCompletedEventArgs)
    
    ''' <summary>
    ''' If the event argument types derive from AsyncCompletedEventArgs, one method taking (sender
    ''' As Object, e As AsyncCompletedEventArgs) can be attached to this and other Completed events
    ''' through relaxed delegate conversion. It can read Error, Cancelled and UserState for all of
    ''' them, for example to log every failed call in one place.
    ''' </summary>
    Public Event AddDriverCompleted As System.EventHandler(Of AddDriverCompletedEventArgs)
    
    Public Event AddDriverWithVehicleForZenriRenCompleted As System.EventHandler(Of AddDriverWithVehicleForZenriRenCompletedEventArgs)
    
    Public Event UpdateDriverVehicleLinkFromVehicleCompleted As System.EventHandler(Of UpdateDriverVehicleLinkFromVehicleCompletedEventArgs)
    
    Public Event UpdateDriverVehicleLinkFromVehicleReginfoCompleted As System.EventHandler(Of UpdateDriverVehicleLinkFromVehicleReginfoCompletedEventArgs)
    
    Public Event GetVehicleInfoByCsnVnoLikeCompleted As System.EventHandler(Of GetVehicleInfoByCsnVnoLikeCompletedEventArgs)
    
    Public Event GetVehicleInfoByVnoLikeCompleted As System.EventHandler(Of GetVehicleInfoByVnoLikeCompletedEventArgs)
    
    ''' <summary>
    ''' One method can handle several of these events in a single Handles clause when its parameters
    ''' accept each argument type. Such a handler receives completions of different operations in
    ''' any order, and has to tell them apart by the argument type or the user state.
    ''' </summary>
    Public Event InfopointAddCompleted As System.EventHandler(Of InfopointAddCompletedEventArgs)
    
    Public Event InfopointModifyCompleted As System.EventHandler(Of InfopointModifyCompletedEventArgs)
    
    Public Event InfopointDeleteCompleted As System.EventHandler(Of InfopointDeleteCompletedEventArgs)
    
    Public Event InfopointQueryByBianHaoCompleted As System.EventHandler(Of InfopointQueryByBianHaoCompletedEventArgs)
    
    Public Event TEnumsQueryCompleted As System.EventHandler(Of TEnumsQueryCompletedEventArgs)
    
    Public Event TEnumsAddCompleted As System.EventHandler(Of TEnumsAddCompletedEventArgs)
    
    Public Event TEnumsModifyCompleted As System.EventHandler(Of TEnumsModifyCompletedEventArgs)
    
    Public Event TEnumsDeleteCompleted As System.EventHandler(Of TEnumsDeleteCompletedEventArgs)
    
    ''' <summary>
    ''' If these arguments follow the AsyncCompletedEventArgs pattern, reading a result property of
    ''' a failed call throws a TargetInvocationException that wraps Error. Checking Error first, and
    ''' Cancelled after it, keeps that second exception out of the handler.
    ''' </summary>
    Public Event GetVehicleRegInfoByVnoLikeCompleted As System.EventHandler(Of GetVehicleRegInfoByVnoLikeCompletedEventArgs)
    
    Public Event GetVehicleRegInfoByVnoLikeForZenriRenCompleted As System.EventHandler(Of GetVehicleRegInfoByVnoLikeForZenriRenCompletedEventArgs)
    
    Public Event GetVehicleRegInfoByVnoCompleted As System.EventHandler(Of GetVehicleRegInfoByVnoCompletedEventArgs)
    
    Public Event GetVehicleRegInfoListByCentersnCompleted As System.EventHandler(Of GetVehicleRegInfoListByCentersnCompletedEventArgs)
    
    Public Event GetAllVehicleRegInfoNoZipPublicCompleted As System.EventHandler(Of GetAllVehicleRegInfoNoZipPublicCompletedEventArgs)
    
    Public Event VehicleRegInfoInsertCompleted As System.EventHandler(Of VehicleRegInfoInsertCompletedEventArgs)
    
    Public Event VehicleRegInfoUpdateCompleted As System.EventHandler(Of VehicleRegInfoUpdateCompletedEventArgs)
    
    Public Event VehicleRegInfoDeleteCompleted As System.EventHandler(Of VehicleRegInfoDeleteCompletedEventArgs)
    
    Public Event GetAccAlertSetByTerminalidCompleted As System.EventHandler(Of GetAccAlertSetByTerminalidCompletedEventArgs)
    
    ''' <summary>
    ''' A button that starts a call can be clicked again before the completion arrives. Disable it
    ''' when the call starts and enable it again in the handler, on both the success path and the
    ''' error path. That prevents duplicate calls, which matters most for operations that add or
    ''' change data.
    ''' </summary>
    Public Event AddFiveDataWithDetailCompleted As System.EventHandler(Of AddFiveDataWithDetailCompletedEventArgs)
    
    Public Event UpdateFiveDataWithDetailByIDCompleted As System.EventHandler(Of UpdateFiveDataWithDetailByIDCompletedEventArgs)
    
    Public Event DeleteFiveDataByIDCompleted As System.EventHandler(Of DeleteFiveDataByIDCompletedEventArgs)
    
    Public Event GetFiveDataByIDCompleted As System.EventHandler(Of GetFiveDataByIDCompletedEventArgs)
    
    Public Event GetFiveDataBySearchTypeCompleted As System.EventHandler(Of GetFiveDataBySearchTypeCompletedEventArgs)
    
    Public Event GetFiveDataByDocNumDuiChangCompleted As System.EventHandler(Of GetFiveDataByDocNumDuiChangCompletedEventArgs)
    
    Public Event GetFiveDataByDocNumProjectCompleted As System.EventHandler(Of GetFiveDataByDocNumProjectCompletedEventArgs)
    
    Public Event GetSignedFailedFiveDataListByOaCompleted As System.EventHandler(Of GetSignedFailedFiveDataListByOaCompletedEventArgs)
    
    Public Event GetFiveDataByDocNumForTrackCompleted As System.EventHandler(Of GetFiveDataByDocNumForTrackCompletedEventArgs)
    
    ''' <summary>
    ''' When the same mutable object is passed as the user state to several calls, every handler
    ''' sees the object's latest contents, not its contents when each call started. A separate
    ''' object per call keeps each completion tied to the values it was started with.
    ''' </summary>
    Public Event GetLastPlanetDataByTidCompleted As System.EventHandler(Of GetLastPlanetDataByTidCompletedEventArgs)
    
    Public Event GetFiveDataByDocNumCompleted As System.EventHandler(Of GetFiveDataByDocNumCompletedEventArgs)
    
    Public Event GetFiveDataByProjNameCompleted As System.EventHandler(Of GetFiveDataByProjNameCompletedEventArgs)
    
    Public Event GetFiveDataByTIDCompleted As System.EventHandler(Of GetFiveDataByTIDCompletedEventArgs)
    
    Public Event GetFiveDataByDateCompleted As System.EventHandler(Of GetFiveDataByDateCompletedEventArgs)
    
    Public Event GetDistanceTipsLogByDateCompleted As System.EventHandler(Of GetDistanceTipsLogByDateCompletedEventArgs)
    
    Public Event GetDistanceTipsLogNoBatchByCsnCompleted As System.EventHandler(Of GetDistanceTipsLogNoBatchByCsnCompletedEventArgs)
    
    Public Event DistanceTipsRefreshByCsnCompleted As System.EventHandler(Of DistanceTipsRefreshByCsnCompletedEventArgs)
    
    Public Event DistanceTipsUpdateCompleted As System.EventHandler(Of DistanceTipsUpdateCompletedEventArgs)
    
    Public Event DistanceTipsAddCompleted As System.EventHandler(Of DistanceTipsAddCompletedEventArgs)
    
    Public Event DistanceTipsDeleteCompleted As System.EventHandler(Of DistanceTipsDeleteCompletedEventArgs)
    
    ''' <summary>
    ''' Time measured from the start of a call to its handler includes more than service time. It
    ''' also covers waiting for a free connection and, with a UI context, waiting in the message
    ''' queue. A Stopwatch started before the call therefore overstates the service's share when
    ''' many calls run at once.
    ''' </summary>
    Public Event GetMessagesByTidCompleted As System.EventHandler(Of GetMessagesByTidCompletedEventArgs)
    
    Public Event UpdateGroupingCompleted As System.EventHandler(Of UpdateGroupingCompletedEventArgs)
    
    Public Event BatchVehicleRegInfoImportCompleted As System.EventHandler(Of BatchVehicleRegInfoImportCompletedEventArgs)
    
    Public Event BatchVehicleInfoImportCompleted As System.EventHandler(Of BatchVehicleInfoImportCompletedEventArgs)
    
    Public Event GetDriverWorkLogListCompleted As System.EventHandler(Of GetDriverWorkLogListCompletedEventArgs)
    
    Public Event GetLineSettingsCompleted As System.EventHandler(Of GetLineSettingsCompletedEventArgs)
    
    Public Event GetPointSettingsCompleted As System.EventHandler(Of GetPointSettingsCompletedEventArgs)
    
    Public Event GetZoneSettingsCompleted As System.EventHandler(Of GetZoneSettingsCompletedEventArgs)
    
    ''' <summary>
    ''' For quota errors, Error.InnerException carries the underlying cause. A
    ''' CommunicationException that wraps a QuotaExceededException names the quota that was hit,
    ''' which tells whether the message size or a reader quota has to be raised.
    ''' </summary>
    Public Event MoveInLineSettingsCompleted As System.EventHandler(Of MoveInLineSettingsCompletedEventArgs)
    
    Public Event MoveInPointSettingsCompleted As System.EventHandler(Of MoveInPointSettingsCompletedEventArgs)
    
    Public Event MoveInZoneSettingsCompleted As System.EventHandler(Of MoveInZoneSettingsCompletedEventArgs)
    
    Public Event MoveOutLineSettingsCompleted As System.EventHandler(Of MoveOutLineSettingsCompletedEventArgs)
    
    Public Event MoveOutPointSettingsCompleted As System.EventHandler(Of MoveOutPointSettingsCompletedEventArgs)
    
    Public Event MoveOutZoneSettingsCompleted As System.EventHandler(Of MoveOutZoneSettingsCompletedEventArgs)
    
    Public Event MoveOutLineAllSettingsCompleted As System.EventHandler(Of MoveOutLineAllSettingsCompletedEventArgs)
    
    Public Event MoveOutPointAllSettingsCompleted As System.EventHandler(Of MoveOutPointAllSettingsCompletedEventArgs)
    
    Public Event MoveOutZoneAllSettingsCompleted As System.EventHandler(Of MoveOutZoneAllSettingsCompletedEventArgs)
    
    Public Event MoveUsersToOtherCompleted As System.EventHandler(Of MoveUsersToOtherCompletedEventArgs)
    
    ''' <summary>
    ''' Each operation reports only through its Completed event, with no progress notification. A
    ''' long export therefore shows nothing until its reply has fully arrived and been read, and any
    ''' progress display has to be driven by the caller, for example as an indicator that runs until
    ''' the handler stops it.
    ''' </summary>
    Public Event ExportAllUserinfoInCurrentUserCompleted As System.EventHandler(Of ExportAllUserinfoInCurrentUserCompletedEventArgs)
    
    Public Event GetAllUnRegisterVehiclesCompleted As System.EventHandler(Of GetAllUnRegisterVehiclesCompletedEventArgs)
    
    Public Event SyncUsersObjectsCompleted As System.EventHandler(Of SyncUsersObjectsCompletedEventArgs)
    
    Public Event FiveDataSearchSenderCompleted As System.EventHandler(Of FiveDataSearchSenderCompletedEventArgs)
    
    Public Event FiveDataSearchSendAddrCompleted As System.EventHandler(Of FiveDataSearchSendAddrCompletedEventArgs)
    
    Public Event FiveDataSearchCarrierCompleted As System.EventHandler(Of FiveDataSearchCarrierCompletedEventArgs)
    
    Public Event FiveDataSearchRcvNameProjectCompleted As System.EventHandler(Of FiveDataSearchRcvNameProjectCompletedEventArgs)
    
    Public Event FiveDataSearchCategoryCodeCompleted As System.EventHandler(Of FiveDataSearchCategoryCodeCompletedEventArgs)
    
    Public Event FiveDataDeleteCategoryCodeCompleted As System.EventHandler(Of FiveDataDeleteCategoryCodeCompletedEventArgs)
    
    Public Event FiveDataUpdateCategoryCodeCompleted As System.EventHandler(Of FiveDataUpdateCategoryCodeCompletedEventArgs)
    
    Public Event FiveDataAddCategoryCodeCompleted As System.EventHandler(Of FiveDataAddCategoryCodeCompletedEventArgs)
    
    Public Event FiveDataContractSearchCompleted As System.EventHandler(Of FiveDataContractSearchCompletedEventArgs)
    
    Public Event FiveDataContractDeleteCompleted As System.EventHandler(Of FiveDataContractDeleteCompletedEventArgs)
    
    Public Event FiveDataContractUpdateCompleted As System.EventHandler(Of FiveDataContractUpdateCompletedEventArgs)
    
    Public Event FiveDataContractAddCompleted As System.EventHandler(Of FiveDataContractAddCompletedEventArgs)
    
    Public Event FiveDataYearReportSearchCompleted As System.EventHandler(Of FiveDataYearReportSearchCompletedEventArgs)
    
    Public Event FiveDataYearReportDeleteCompleted As System.EventHandler(Of FiveDataYearReportDeleteCompletedEventArgs)
    
    Public Event FiveDataYearReportModifyCompleted As System.EventHandler(Of FiveDataYearReportModifyCompletedEventArgs)
    
    Public Event FiveDataYearReportAddCompleted As System.EventHandler(Of FiveDataYearReportAddCompletedEventArgs)
    
    Public Event FiveDataMonthReportSearchCompleted As System.EventHandler(Of FiveDataMonthReportSearchCompletedEventArgs)
    
    Public Event FiveDataMonthReportDeleteCompleted As System.EventHandler(Of FiveDataMonthReportDeleteCompletedEventArgs)
    
    Public Event FiveDataMonthReportUpdateCompleted As System.EventHandler(Of FiveDataMonthReportUpdateCompletedEventArgs)
    
    Public Event FiveDataMonthReportAddCompleted As System.EventHandler(Of FiveDataMonthReportAddCompletedEventArgs)
    
    Public Event FiveDataDailyReportModifyCompleted As System.EventHandler(Of FiveDataDailyReportModifyCompletedEventArgs)
    
    Public Event FiveDataCountReportCompleted As System.EventHandler(Of FiveDataCountReportCompletedEventArgs)
    
    Public Event GetPlanetDataByFivedatanumCompleted As System.EventHandler(Of GetPlanetDataByFivedatanumCompletedEventArgs)
    
    ''' <summary>
    ''' A System.Windows.Forms.Timer ticks on the UI thread, so calls it starts complete on the UI
    ''' thread. A System.Threading.Timer, or a System.Timers.Timer without a SynchronizingObject,
    ''' ticks on thread-pool threads, so calls started there complete on thread-pool threads.
    ''' </summary>
    Public Event WuLiuStoreQueryByStoreIdCompleted As System.EventHandler(Of WuLiuStoreQueryByStoreIdCompletedEventArgs)
    
    Public Event WuLiuStoreQueryByStoreIdLikeCompleted As System.EventHandler(Of WuLiuStoreQueryByStoreIdLikeCompletedEventArgs)
    
    Public Event WuLiuStoreAddCompleted As System.EventHandler(Of WuLiuStoreAddCompletedEventArgs)
    
    Public Event WuLiuStoreUpdateCompleted As System.EventHandler(Of WuLiuStoreUpdateCompletedEventArgs)
    
    Public Event WuLiuStoreDeleteCompleted As System.EventHandler(Of WuLiuStoreDeleteCompletedEventArgs)
    
    Public Event WuLiuVendorsQueryByVendorIdCompleted As System.EventHandler(Of WuLiuVendorsQueryByVendorIdCompletedEventArgs)
    
    Public Event WuLiuVendorsQueryByVendorIdLikeCompleted As System.EventHandler(Of WuLiuVendorsQueryByVendorIdLikeCompletedEventArgs)
    
    Public Event WuLiuVendorsAddCompleted As System.EventHandler(Of WuLiuVendorsAddCompletedEventArgs)
    
    Public Event WuLiuVendorsUpdateCompleted As System.EventHandler(Of WuLiuVendorsUpdateCompletedEventArgs)
    
    Public Event WuLiuVendorsDeleteCompleted As System.EventHandler(Of WuLiuVendorsDeleteCompletedEventArgs)
    
    ''' <summary>
    ''' Handles clauses and handler signatures name the argument type, here
    ''' AddUsersBatchCompletedEventArgs. Updating the service reference regenerates these types. If
    ''' an operation is renamed or removed on the service, its event and argument type disappear,
    ''' and every handler that names them stops compiling, which points to each place that needs
    ''' attention.
    ''' </summary>
    Public Event AddUsersBatchCompleted As System.EventHandler(Of AddUsersBatchCompletedEventArgs)
    
    Public Event GetHighWayInfoCompleted As System.EventHandler(Of GetHighWayInfoCompletedEventArgs)
    
    Public Event AddSharePointByCenterCompleted As System.EventHandler(Of AddSharePointByCenterCompletedEventArgs)
    
    Public Event GetSharePointListByCenterCompleted As System.EventHandler(Of GetSharePointListByCenterCompletedEventArgs)
    
    Public Event DeleteSharePointListByCenterCompleted As System.EventHandler(Of DeleteSharePointListByCenterCompletedEventArgs)
    
    Public Event GetSharePointListByTerminalidCompleted As System.EventHandler(Of GetSharePointListByTerminalidCompletedEventArgs)
    
    Public Event GetSharePointListByImeiCompleted As System.EventHandler(Of GetSharePointListByImeiCompletedEventArgs)
    
    Public Event GetZenriRenOnlineReportListByFiveDataIDCompleted As System.EventHandler(Of GetZenriRenOnlineReportListByFiveDataIDCompletedEventArgs)
    
    Public Event GetZenriRenUnXieHuoFDListByOACompleted As System.EventHandler(Of GetZenriRenUnXieHuoFDListByOACompletedEventArgs)
    
    Public Event GetZenriRenUnSignedFDListByOACompleted As System.EventHandler(Of GetZenriRenUnSignedFDListByOACompletedEventArgs)
    
    Public Event GetZenriRenSignedResultCompleted As System.EventHandler(Of GetZenriRenSignedResultCompletedEventArgs)
    
    ''' <summary>
    ''' A thread created with New Thread has no synchronization context. Calls started on it
    ''' complete on thread-pool threads, not back on the thread that started them.
    ''' </summary>
    Public Event CmdTaxiRunningInfoReportCompleted As System.EventHandler(Of CmdTaxiRunningInfoReportCompletedEventArgs)
    
    ''' <summary>
    ''' Events that report a change, such as removing groups from a user, fire once the call
    ''' returns. A handler that refreshes a list in response reads the state after that change.
    ''' A handler started from an earlier query can still deliver data from before the change.
    ''' </summary>
    Public Event RemoveGroupsFromUserCompleted As System.EventHandler(Of RemoveGroupsFromUserCompletedEventArgs)
    
    Public Event HelloWorldCompleted As System.EventHandler(Of HelloWorldCompletedEventArgs)
    
    ''' <summary>
    ''' A LogOut started while the application is closing may never report back. With a UI context,
    ''' its completion needs the message loop; with thread-pool threads, it needs the process to
    ''' stay up. Waiting for this event before closing is how the caller learns that the call
    ''' finished.
    ''' </summary>
    Public Event LogOutCompleted As System.EventHandler(Of LogOutCompletedEventArgs)
    
    Public Event SaveWeixinLogoutCompleted As System.EventHandler(Of SaveWeixinLogoutCompletedEventArgs)
    
    Public Event SaveWeixinLoginCompleted As System.EventHandler(Of SaveWeixinLoginCompletedEventArgs)
    
    ''' <summary>
    ''' The message of a FaultException comes from the service, and its wording depends on the
    ''' service's settings for exception detail. Handlers can show or log that text but should not
    ''' parse it to decide what happened.
    ''' </summary>
    Public Event LoginCompleted As System.EventHandler(Of LoginCompletedEventArgs)
    
    Public Event GetUserinfoByWeixinCompleted As System.EventHandler(Of GetUserinfoByWeixinCompletedEventArgs)
    
    Public Event DengLuCompleted As System.EventHandler(Of DengLuCompletedEventArgs)
    
    Public Event GetGroupInfoListByCentersnCompleted As System.EventHandler(Of GetGroupInfoListByCentersnCompletedEventArgs)
    
    Public Event GetGroupInfoListTreeByCentersnCompleted As System.EventHandler(Of GetGroupInfoListTreeByCentersnCompletedEventArgs)
    
    Public Event GetVehicleListByGroupIDCentersnCompleted As System.EventHandler(Of GetVehicleListByGroupIDCentersnCompletedEventArgs)
    
    Public Event GetVehicleListByCentersnCompleted As System.EventHandler(Of GetVehicleListByCentersnCompletedEventArgs)
    
    Public Event GetVehicleInfoByTidCompleted As System.EventHandler(Of GetVehicleInfoByTidCompletedEventArgs)
    
    Public Event GetVehicleInfoListByUsernameNoZipCompleted As System.EventHandler(Of GetVehicleInfoListByUsernameNoZipCompletedEventArgs)
    
    Public Event GetTerminalListNotBindForZenriRenCompleted As System.EventHandler(Of GetTerminalListNotBindForZenriRenCompletedEventArgs)
    
    Public Event GetVehicleListNotBindForZenriRenCompleted As System.EventHandler(Of GetVehicleListNotBindForZenriRenCompletedEventArgs)
    
    Public Event GetVehicleListByUsernameCompleted As System.EventHandler(Of GetVehicleListByUsernameCompletedEventArgs)
    
    Public Event GetPlanetDataByTerminalidNoZipCompleted As System.EventHandler(Of GetPlanetDataByTerminalidNoZipCompletedEventArgs)
    
    Public Event GetPlanetDataByTerminalidCompleted As System.EventHandler(Of GetPlanetDataByTerminalidCompletedEventArgs)
    
    Public Event GetPlanetDataByCenterSNVehicleSNCompleted As System.EventHandler(Of GetPlanetDataByCenterSNVehicleSNCompletedEventArgs)
    
    Public Event GetPlanetDataWithReportCompleted As System.EventHandler(Of GetPlanetDataWithReportCompletedEventArgs)
    
    Public Event GetStopPointsReportCompleted As System.EventHandler(Of GetStopPointsReportCompletedEventArgs)
    
    Public Event UpdateGroupByCenterSnGroupSnCompleted As System.EventHandler(Of UpdateGroupByCenterSnGroupSnCompletedEventArgs)
    
    Public Event AddGroupByCenterSnGroupSnCompleted As System.EventHandler(Of AddGroupByCenterSnGroupSnCompletedEventArgs)
    
    Public Event DeleteGroupByCenterSnGroupSnCompleted As System.EventHandler(Of DeleteGroupByCenterSnGroupSnCompletedEventArgs)
    
    Public Event UpdateVehicleByCenterSnVehicleSnCompleted As System.EventHandler(Of UpdateVehicleByCenterSnVehicleSnCompletedEventArgs)
    
    Public Event AddIMEIVehicleByCenterSnForZenriRenCompleted As System.EventHandler(Of AddIMEIVehicleByCenterSnForZenriRenCompletedEventArgs)
    
    Public Event AddVehicleByCenterSnVehicleSnCompleted As System.EventHandler(Of AddVehicleByCenterSnVehicleSnCompletedEventArgs)
    
    Public Event AddExistsVehicleByCenterSnVehicleSnCompleted As System.EventHandler(Of AddExistsVehicleByCenterSnVehicleSnCompletedEventArgs)
    
    Public Event DeleteVehicleByCenterSnVehicleSnCompleted As System.EventHandler(Of DeleteVehicleByCenterSnVehicleSnCompletedEventArgs)
    
    Public Event QueryVehicleByCenterSnVehicleNoCompleted As System.EventHandler(Of QueryVehicleByCenterSnVehicleNoCompletedEventArgs)
    
    Public Event QueryVehicleByCenterSnTerminalidCompleted As System.EventHandler(Of QueryVehicleByCenterSnTerminalidCompletedEventArgs)
    
    Public Event QueryVehicleByTerminalidForZenriRenCompleted As System.EventHandler(Of QueryVehicleByTerminalidForZenriRenCompletedEventArgs)
    
    Public Event CmdNormalReportCompleted As System.EventHandler(Of CmdNormalReportCompletedEventArgs)
    
    Public Event CmdVehicleDistanceReportCompleted As System.EventHandler(Of CmdVehicleDistanceReportCompletedEventArgs)
    
    Public Event CmdOilReportExtendCompleted As System.EventHandler(Of CmdOilReportExtendCompletedEventArgs)
    
    Public Event CmdOilReportExtendOilCompleted As System.EventHandler(Of CmdOilReportExtendOilCompletedEventArgs)
    
    Public Event CmdDailyReportCompleted As System.EventHandler(Of CmdDailyReportCompletedEventArgs)
    
    Public Event CmdPhotoReportCompleted As System.EventHandler(Of CmdPhotoReportCompletedEventArgs)
    
    Public Event CmdPhotoDeleteCompleted As System.EventHandler(Of CmdPhotoDeleteCompletedEventArgs)
    
    ''' <summary>
    ''' A result for many vehicles arrives in one event, so the handler's work grows with the
    ''' result. Updating 2,000 grid rows on the UI thread in one handler blocks input for the whole
    ''' update. Splitting the update into chunks that are posted one after another keeps the
    ''' interface responsive.
    ''' </summary>
    Public Event GetLastPlanetDataByCenterSNMultiVsnCompleted As System.EventHandler(Of GetLastPlanetDataByCenterSNMultiVsnCompletedEventArgs)
    
    Public Event GetAllLastPlanetDataByCenterSNCompleted As System.EventHandler(Of GetAllLastPlanetDataByCenterSNCompletedEventArgs)
    
    Public Event GetAllNextLevelSubUsersByCenterSNCompleted As System.EventHandler(Of GetAllNextLevelSubUsersByCenterSNCompletedEventArgs)
    
    Public Event GetAllSubObjectByCenterSNCompleted As System.EventHandler(Of GetAllSubObjectByCenterSNCompletedEventArgs)
    
    Public Event CreateUserByCenterSNCompleted As System.EventHandler(Of CreateUserByCenterSNCompletedEventArgs)
    
    Public Event ModifyUserByCenterSNCompleted As System.EventHandler(Of ModifyUserByCenterSNCompletedEventArgs)
    
    Public Event DeleteUserByCenterSNCompleted As System.EventHandler(Of DeleteUserByCenterSNCompletedEventArgs)
    
    Public Event MoveVehicleFromUserCompleted As System.EventHandler(Of MoveVehicleFromUserCompletedEventArgs)
    
    Public Event MoveVehicleToUserCompleted As System.EventHandler(Of MoveVehicleToUserCompletedEventArgs)
    
    Public Event MoveGroupsToDstGroupCompleted As System.EventHandler(Of MoveGroupsToDstGroupCompletedEventArgs)
    
    Public Event ChangeUserPwdCompleted As System.EventHandler(Of ChangeUserPwdCompletedEventArgs)
    
    Public Event GetAlertLogByTidCompleted As System.EventHandler(Of GetAlertLogByTidCompletedEventArgs)
    
    Public Event GetAlertLogByVnoForZenriRenCompleted As System.EventHandler(Of GetAlertLogByVnoForZenriRenCompletedEventArgs)
    
    Public Event GetAlertLogCompleted As System.EventHandler(Of GetAlertLogCompletedEventArgs)
    
    Public Event UpdateAlertLogByTidDateCompleted As System.EventHandler(Of UpdateAlertLogByTidDateCompletedEventArgs)
    
    Public Event GetLastestAlertLogCompleted As System.EventHandler(Of GetLastestAlertLogCompletedEventArgs)
    
    Public Event GetOprLogCompleted As System.EventHandler(Of GetOprLogCompletedEventArgs)
    
    Public Event GetMapAdditionalsSingleCompleted As System.EventHandler(Of GetMapAdditionalsSingleCompletedEventArgs)
    
    Public Event GetMapAdditionalsCompleted As System.EventHandler(Of GetMapAdditionalsCompletedEventArgs)
    
    Public Event GetComOilSetByVsnCompleted As System.EventHandler(Of GetComOilSetByVsnCompletedEventArgs)
    
    Public Event UpdateComOilSetByVsnCompleted As System.EventHandler(Of UpdateComOilSetByVsnCompletedEventArgs)
    
    Public Event GetOilOmSetByVsnCompleted As System.EventHandler(Of GetOilOmSetByVsnCompletedEventArgs)
    
    Public Event UpdateOilOmSetByVsnCompleted As System.EventHandler(Of UpdateOilOmSetByVsnCompletedEventArgs)
    
    Public Event ImportOilOmSampleCompleted As System.EventHandler(Of ImportOilOmSampleCompletedEventArgs)
    
    Public Event GetOilOmSampleListCompleted As System.EventHandler(Of GetOilOmSampleListCompletedEventArgs)
    
    Public Event ImportDriversCompleted As System.EventHandler(Of ImportDriversCompletedEventArgs)
    
    Public Event UpdateOilOmSampleCompleted As System.EventHandler(Of UpdateOilOmSampleCompletedEventArgs)
    
    Public Event DeleteOilOmSampleCompleted As System.EventHandler(Of DeleteOilOmSampleCompletedEventArgs)
    
    Public Event InsertOilOmSampleCompleted As System.EventHandler(Of InsertOilOmSampleCompletedEventArgs)
    
    Public Event GetUpdateLogCompleted As System.EventHandler(Of GetUpdateLogCompletedEventArgs)
    
    Public Event UpdateMapAddtionalsPointCompleted As System.EventHandler(Of UpdateMapAddtionalsPointCompletedEventArgs)
    
    Public Event UpdateMapAddtionalsLineCompleted As System.EventHandler(Of UpdateMapAddtionalsLineCompletedEventArgs)
    
    Public Event UpdateMapAddtionalsRegionCompleted As System.EventHandler(Of UpdateMapAddtionalsRegionCompletedEventArgs)
    
    Public Event AddMapAddtionalsPointCompleted As System.EventHandler(Of AddMapAddtionalsPointCompletedEventArgs)
    
    Public Event AddMapAddtionalsLineCompleted As System.EventHandler(Of AddMapAddtionalsLineCompletedEventArgs)
    
    Public Event AddMapAddtionalsRegionCompleted As System.EventHandler(Of AddMapAddtionalsRegionCompletedEventArgs)
    
    Public Event DeleteMapAddtionalsPointCompleted As System.EventHandler(Of DeleteMapAddtionalsPointCompletedEventArgs)
    
    Public Event DeleteMapAddtionalsLineCompleted As System.EventHandler(Of DeleteMapAddtionalsLineCompletedEventArgs)
    
    ''' <summary>
    ''' If the result is file content to be written to disk, write it under a temporary name and
    ''' rename it once the write has finished. A failure halfway, such as a full disk, then leaves
    ''' no truncated file under the final name.
    ''' </summary>
    Public Event GetAndroidUpdateFileCompleted As System.EventHandler(Of GetAndroidUpdateFileCompletedEventArgs)
    
    Public Event DeleteMapAddtionalsRegionCompleted As System.EventHandler(Of DeleteMapAddtionalsRegionCompletedEventArgs)
    
    Public Event GetOnlineVehicleReportByCentersnCompleted As System.EventHandler(Of GetOnlineVehicleReportByCentersnCompletedEventArgs)
    
    Public Event GetWorkStateReportCompleted As System.EventHandler(Of GetWorkStateReportCompletedEventArgs)
    
    Public Event GetOfflineVehicleReportByCentersnCompleted As System.EventHandler(Of GetOfflineVehicleReportByCentersnCompletedEventArgs)
    
    Public Event ConvertIp2CoorCompleted As System.EventHandler(Of ConvertIp2CoorCompletedEventArgs)
    
    Public Event CmdQueryCompleted As System.EventHandler(Of CmdQueryCompletedEventArgs)
    
    Public Event CmdCutCompleted As System.EventHandler(Of CmdCutCompletedEventArgs)
    
    Public Event CmdOverSpeedCompleted As System.EventHandler(Of CmdOverSpeedCompletedEventArgs)
    
    Public Event CmdTimeIntervalCompleted As System.EventHandler(Of CmdTimeIntervalCompletedEventArgs)
    
    Public Event CmdSendMsgCompleted As System.EventHandler(Of CmdSendMsgCompletedEventArgs)
    
    Public Event CmdModifyIdCompleted As System.EventHandler(Of CmdModifyIdCompletedEventArgs)
    
    Public Event CmdModifyIpCompleted As System.EventHandler(Of CmdModifyIpCompletedEventArgs)
    
    Public Event CmdVoiceQueryParaCompleted As System.EventHandler(Of CmdVoiceQueryParaCompletedEventArgs)
    
    Public Event CmdVoiceModifyServerCompleted As System.EventHandler(Of CmdVoiceModifyServerCompletedEventArgs)
    
    Public Event CmdVoiceModifyListenChannelCompleted As System.EventHandler(Of CmdVoiceModifyListenChannelCompletedEventArgs)
    
    Public Event CmdVoiceModifyLockStatusCompleted As System.EventHandler(Of CmdVoiceModifyLockStatusCompletedEventArgs)
    
    Public Event CmdVoiceMoidfySpkChannelCompleted As System.EventHandler(Of CmdVoiceMoidfySpkChannelCompletedEventArgs)
    
    Public Event CmdVoiceAdvCompleted As System.EventHandler(Of CmdVoiceAdvCompletedEventArgs)
    
    Public Event CmdVoiceOpenCloseCompleted As System.EventHandler(Of CmdVoiceOpenCloseCompletedEventArgs)
    
    Public Event CmdCancelAlertCompleted As System.EventHandler(Of CmdCancelAlertCompletedEventArgs)
    
    Public Event CmdSetShakeAlertCompleted As System.EventHandler(Of CmdSetShakeAlertCompletedEventArgs)
    
    Public Event CmdCtrlEquipmentForZALNOTORCompleted As System.EventHandler(Of CmdCtrlEquipmentForZALNOTORCompletedEventArgs)
    
    Public Event CmdListenCompleted As System.EventHandler(Of CmdListenCompletedEventArgs)
    
    Public Event CmdResetCompleted As System.EventHandler(Of CmdResetCompletedEventArgs)
    
    Public Event CmdTakePhotoCompleted As System.EventHandler(Of CmdTakePhotoCompletedEventArgs)
    
    Public Event CmdPositionCompleted As System.EventHandler(Of CmdPositionCompletedEventArgs)
    
    Public Event CmdTransMsgCompleted As System.EventHandler(Of CmdTransMsgCompletedEventArgs)
    
    Public Event CmdAutoTakePhotoCompleted As System.EventHandler(Of CmdAutoTakePhotoCompletedEventArgs)
    
    Public Event CmdAccAlertCompleted As System.EventHandler(Of CmdAccAlertCompletedEventArgs)
    
    Public Event CmdSetLTIntervalCompleted As System.EventHandler(Of CmdSetLTIntervalCompletedEventArgs)
    
    Public Event CmdTransModeSelectCompleted As System.EventHandler(Of CmdTransModeSelectCompletedEventArgs)
    
    Public Event CmdSetDistanceCompleted As System.EventHandler(Of CmdSetDistanceCompletedEventArgs)
    
    Public Event CmdUpdateCompleted As System.EventHandler(Of CmdUpdateCompletedEventArgs)
    
    Public Event CmdGuaiDianCompleted As System.EventHandler(Of CmdGuaiDianCompletedEventArgs)
    
    Public Event CmdDistanceIntervalCompleted As System.EventHandler(Of CmdDistanceIntervalCompletedEventArgs)
    
    Public Event CmdLowSpeedAlertCompleted As System.EventHandler(Of CmdLowSpeedAlertCompletedEventArgs)
    
    Public Event CmdStopLongTimeAlertCompleted As System.EventHandler(Of CmdStopLongTimeAlertCompletedEventArgs)
    
    Public Event CmdSleepCompleted As System.EventHandler(Of CmdSleepCompletedEventArgs)
    
    Public Event CmdDriveLongTimeAlertCompleted As System.EventHandler(Of CmdDriveLongTimeAlertCompletedEventArgs)
    
    Public Event CmdWeiYiAlertCompleted As System.EventHandler(Of CmdWeiYiAlertCompletedEventArgs)
    
    Public Event CmdCompressModeCompleted As System.EventHandler(Of CmdCompressModeCompletedEventArgs)
    
    Public Event CmdSealAlertCompleted As System.EventHandler(Of CmdSealAlertCompletedEventArgs)
    
    Public Event GetLastWebCommansCompleted As System.EventHandler(Of GetLastWebCommansCompletedEventArgs)
    
    ''' <summary>
    ''' A form that attached handlers to a longer-lived client should remove them in its FormClosed
    ''' handler. Without that, each pending completion of this operation still calls into the closed
    ''' form, and the client keeps the form reachable for as long as the client lives.
    ''' </summary>
    Public Event GetDriverListFromVehicleReginfoCompleted As System.EventHandler(Of GetDriverListFromVehicleReginfoCompletedEventArgs)
    
End Class

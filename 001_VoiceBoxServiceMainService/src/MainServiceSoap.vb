Option Strict On
Option Explicit On

Imports System.ServiceModel


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://tempuri.org/", ConfigurationName:="MainService.MainServiceSoap")>  _
Public Interface MainServiceSoap
    
    ''' <summary>
    ''' Blocking form: the calling thread waits until the reply for DownloadVoiceDataByUserChannelid
    ''' arrives, or until the binding's send timeout raises a TimeoutException. All inputs go out
    ''' inside the one request wrapper.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DownloadVoiceDataByUserChannelid", ReplyAction:="*")>  _
    Function DownloadVoiceDataByUserChannelid(ByVal request As VoiceBoxService.MainService.DownloadVoiceDataByUserChannelidRequest) As VoiceBoxService.MainService.DownloadVoiceDataByUserChannelidResponse
    
    ''' <summary>
    ''' AsyncPattern:=true declares this as the start half of an asynchronous pair with the same
    ''' Action as the blocking method, so both send an identical SOAP message. It returns an
    ''' IAsyncResult at once instead of waiting for the reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/DownloadVoiceDataByUserChannelid", ReplyAction:="*")>  _
    Function BeginDownloadVoiceDataByUserChannelid(ByVal request As VoiceBoxService.MainService.DownloadVoiceDataByUserChannelidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Has no OperationContract attribute because WCF finds it by pairing the End prefix with the
    ''' same suffix as its Begin method. Renaming only one of the two makes the contract fail
    ''' validation when the channel is built.
    ''' </summary>
    Function EndDownloadVoiceDataByUserChannelid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DownloadVoiceDataByUserChannelidResponse
    
    ''' <summary>
    ''' The Action literal must match the server's expected SOAPAction exactly, including letter
    ''' case, or the request is not dispatched to DownloadVoiceDataByUserTid.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DownloadVoiceDataByUserTid", ReplyAction:="*")>  _
    Function DownloadVoiceDataByUserTid(ByVal request As VoiceBoxService.MainService.DownloadVoiceDataByUserTidRequest) As VoiceBoxService.MainService.DownloadVoiceDataByUserTidResponse
    
    ''' <summary>
    ''' The callback argument runs when the DownloadVoiceDataByUserTid reply is ready, usually on a
    ''' pool or I/O thread rather than the caller's thread. asyncState comes back unchanged through
    ''' IAsyncResult.AsyncState.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/DownloadVoiceDataByUserTid", ReplyAction:="*")>  _
    Function BeginDownloadVoiceDataByUserTid(ByVal request As VoiceBoxService.MainService.DownloadVoiceDataByUserTidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Pass the IAsyncResult that BeginDownloadVoiceDataByUserTid returned. Calling this before the
    ''' reply has arrived blocks until it does.
    ''' </summary>
    Function EndDownloadVoiceDataByUserTid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DownloadVoiceDataByUserTidResponse
    
    ''' <summary>
    ''' ReplyAction "*" means the reply is accepted whatever Action header it carries, so only the
    ''' request Action has to line up with the server for TaxiAddYuEByTid.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TaxiAddYuEByTid", ReplyAction:="*")>  _
    Function TaxiAddYuEByTid(ByVal request As VoiceBoxService.MainService.TaxiAddYuEByTidRequest) As VoiceBoxService.MainService.TaxiAddYuEByTidResponse
    
    ''' <summary>
    ''' Starts TaxiAddYuEByTid without blocking; any transport fault is held back and rethrown when
    ''' the matching End is called, not here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TaxiAddYuEByTid", ReplyAction:="*")>  _
    Function BeginTaxiAddYuEByTid(ByVal request As VoiceBoxService.MainService.TaxiAddYuEByTidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Rethrows any FaultException, CommunicationException or TimeoutException that occurred during
    ''' the call started by BeginTaxiAddYuEByTid, and otherwise yields the response wrapper.
    ''' </summary>
    Function EndTaxiAddYuEByTid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiAddYuEByTidResponse
    
    ''' <summary>
    ''' Synchronous TaxiUpdateYueByTid: the request wrapper is serialized as the message body and
    ''' the call returns only after the response wrapper has been deserialized.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TaxiUpdateYueByTid", ReplyAction:="*")>  _
    Function TaxiUpdateYueByTid(ByVal request As VoiceBoxService.MainService.TaxiUpdateYueByTidRequest) As VoiceBoxService.MainService.TaxiUpdateYueByTidResponse
    
    ''' <summary>
    ''' Shares the TaxiUpdateYueByTid Action with the blocking method; AsyncPattern is what keeps
    ''' the contract from treating it as a separate operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TaxiUpdateYueByTid", ReplyAction:="*")>  _
    Function BeginTaxiUpdateYueByTid(ByVal request As VoiceBoxService.MainService.TaxiUpdateYueByTidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Must be called exactly once for each BeginTaxiUpdateYueByTid call, with that call's
    ''' IAsyncResult; a result from a different operation is not valid here.
    ''' </summary>
    Function EndTaxiUpdateYueByTid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiUpdateYueByTidResponse
    
    ''' <summary>
    ''' Blocking call for TaxiQueryYueByUserId; a SOAP fault sent by the server surfaces to the
    ''' caller as a FaultException thrown from this method.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TaxiQueryYueByUserId", ReplyAction:="*")>  _
    Function TaxiQueryYueByUserId(ByVal request As VoiceBoxService.MainService.TaxiQueryYueByUserIdRequest) As VoiceBoxService.MainService.TaxiQueryYueByUserIdResponse
    
    ''' <summary>
    ''' Returns immediately. The IAsyncResult it yields is the only handle for collecting the
    ''' TaxiQueryYueByUserId reply later through EndTaxiQueryYueByUserId.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TaxiQueryYueByUserId", ReplyAction:="*")>  _
    Function BeginTaxiQueryYueByUserId(ByVal request As VoiceBoxService.MainService.TaxiQueryYueByUserIdRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes TaxiQueryYueByUserId. It is found by name pairing with BeginTaxiQueryYueByUserId
    ''' rather than by any attribute of its own.
    ''' </summary>
    Function EndTaxiQueryYueByUserId(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiQueryYueByUserIdResponse
    
    ''' <summary>
    ''' Sends the TaxiQueryJiFeiRecord request wrapper as a single SOAP message under the Action
    ''' literal and waits for its response wrapper.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TaxiQueryJiFeiRecord", ReplyAction:="*")>  _
    Function TaxiQueryJiFeiRecord(ByVal request As VoiceBoxService.MainService.TaxiQueryJiFeiRecordRequest) As VoiceBoxService.MainService.TaxiQueryJiFeiRecordResponse
    
    ''' <summary>
    ''' Asynchronous start for TaxiQueryJiFeiRecord; the callback may be Nothing when the caller
    ''' intends to block in End or poll IsCompleted instead.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TaxiQueryJiFeiRecord", ReplyAction:="*")>  _
    Function BeginTaxiQueryJiFeiRecord(ByVal request As VoiceBoxService.MainService.TaxiQueryJiFeiRecordRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Yields the TaxiQueryJiFeiRecordResponse; if the reply has not arrived yet, this call blocks
    ''' the calling thread until it does.
    ''' </summary>
    Function EndTaxiQueryJiFeiRecord(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiQueryJiFeiRecordResponse
    
    ''' <summary>
    ''' Request and response types follow the naming rule of operation name plus Request or
    ''' Response; TaxiQueryAckTotalLog keeps that rule like every other operation here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TaxiQueryAckTotalLog", ReplyAction:="*")>  _
    Function TaxiQueryAckTotalLog(ByVal request As VoiceBoxService.MainService.TaxiQueryAckTotalLogRequest) As VoiceBoxService.MainService.TaxiQueryAckTotalLogResponse
    
    ''' <summary>
    ''' Begin form of TaxiQueryAckTotalLog; the request object is captured when this is called, so
    ''' later changes to it do not affect the message already in flight.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TaxiQueryAckTotalLog", ReplyAction:="*")>  _
    Function BeginTaxiQueryAckTotalLog(ByVal request As VoiceBoxService.MainService.TaxiQueryAckTotalLogRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends TaxiQueryAckTotalLog; any exception raised by the exchange is thrown here instead of
    ''' inside the callback's caller.
    ''' </summary>
    Function EndTaxiQueryAckTotalLog(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiQueryAckTotalLogResponse
    
    ''' <summary>
    ''' Blocking TaxiQueryAckTotalReport call. A caller on a UI thread waits for the full round
    ''' trip, so the Begin/End pair exists for callers that must not block.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TaxiQueryAckTotalReport", ReplyAction:="*")>  _
    Function TaxiQueryAckTotalReport(ByVal request As VoiceBoxService.MainService.TaxiQueryAckTotalReportRequest) As VoiceBoxService.MainService.TaxiQueryAckTotalReportResponse
    
    ''' <summary>
    ''' AsyncPattern pair start for TaxiQueryAckTotalReport; asyncState is opaque to WCF and is
    ''' handed back through IAsyncResult.AsyncState to identify the call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TaxiQueryAckTotalReport", ReplyAction:="*")>  _
    Function BeginTaxiQueryAckTotalReport(ByVal request As VoiceBoxService.MainService.TaxiQueryAckTotalReportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Collects the TaxiQueryAckTotalReport reply for the IAsyncResult from its Begin method; a
    ''' second call with the same result is not supported.
    ''' </summary>
    Function EndTaxiQueryAckTotalReport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiQueryAckTotalReportResponse
    
    ''' <summary>
    ''' The TaxiQueryAckSmsCount Action string is the only thing the server uses to choose the
    ''' operation, so the method name itself could change without affecting the wire format.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TaxiQueryAckSmsCount", ReplyAction:="*")>  _
    Function TaxiQueryAckSmsCount(ByVal request As VoiceBoxService.MainService.TaxiQueryAckSmsCountRequest) As VoiceBoxService.MainService.TaxiQueryAckSmsCountResponse
    
    ''' <summary>
    ''' Starts TaxiQueryAckSmsCount asynchronously; the Action attribute here must stay identical to
    ''' the one on the blocking method or the two become mismatched operations.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TaxiQueryAckSmsCount", ReplyAction:="*")>  _
    Function BeginTaxiQueryAckSmsCount(ByVal request As VoiceBoxService.MainService.TaxiQueryAckSmsCountRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Finishes TaxiQueryAckSmsCount and returns its response wrapper, which holds every output
    ''' value of the operation.
    ''' </summary>
    Function EndTaxiQueryAckSmsCount(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiQueryAckSmsCountResponse
    
    ''' <summary>
    ''' Synchronous TaxiQueryAckSmsList; its result reaches the caller only through the
    ''' TaxiQueryAckSmsListResponse wrapper object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TaxiQueryAckSmsList", ReplyAction:="*")>  _
    Function TaxiQueryAckSmsList(ByVal request As VoiceBoxService.MainService.TaxiQueryAckSmsListRequest) As VoiceBoxService.MainService.TaxiQueryAckSmsListResponse
    
    ''' <summary>
    ''' Begins TaxiQueryAckSmsList. When the callback fires, it should call EndTaxiQueryAckSmsList
    ''' with the IAsyncResult it receives to obtain the reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TaxiQueryAckSmsList", ReplyAction:="*")>  _
    Function BeginTaxiQueryAckSmsList(ByVal request As VoiceBoxService.MainService.TaxiQueryAckSmsListRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes TaxiQueryAckSmsList; communication errors from the exchange surface from this
    ''' call.
    ''' </summary>
    Function EndTaxiQueryAckSmsList(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiQueryAckSmsListResponse
    
    ''' <summary>
    ''' Blocking call whose Action ends in TaxiSendSmsLcqxt; the request wrapper's members become
    ''' the SOAP body elements.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TaxiSendSmsLcqxt", ReplyAction:="*")>  _
    Function TaxiSendSmsLcqxt(ByVal request As VoiceBoxService.MainService.TaxiSendSmsLcqxtRequest) As VoiceBoxService.MainService.TaxiSendSmsLcqxtResponse
    
    ''' <summary>
    ''' Async start for TaxiSendSmsLcqxt, returning before the request is necessarily on the wire.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TaxiSendSmsLcqxt", ReplyAction:="*")>  _
    Function BeginTaxiSendSmsLcqxt(ByVal request As VoiceBoxService.MainService.TaxiSendSmsLcqxtRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Retrieves the TaxiSendSmsLcqxt reply from the pending call identified by the IAsyncResult
    ''' argument.
    ''' </summary>
    Function EndTaxiSendSmsLcqxt(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiSendSmsLcqxtResponse
    
    ''' <summary>
    ''' TaxiBlackPhoneAdd in blocking form. The binding's send timeout bounds how long the caller
    ''' can wait here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TaxiBlackPhoneAdd", ReplyAction:="*")>  _
    Function TaxiBlackPhoneAdd(ByVal request As VoiceBoxService.MainService.TaxiBlackPhoneAddRequest) As VoiceBoxService.MainService.TaxiBlackPhoneAddResponse
    
    ''' <summary>
    ''' Non-blocking start for TaxiBlackPhoneAdd under the same Action as its synchronous twin.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TaxiBlackPhoneAdd", ReplyAction:="*")>  _
    Function BeginTaxiBlackPhoneAdd(ByVal request As VoiceBoxService.MainService.TaxiBlackPhoneAddRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Paired by name with BeginTaxiBlackPhoneAdd; returns TaxiBlackPhoneAddResponse or rethrows
    ''' the call's failure.
    ''' </summary>
    Function EndTaxiBlackPhoneAdd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiBlackPhoneAddResponse
    
    ''' <summary>
    ''' Synchronous TaxiQueryJiFeiDelete. Its Action differs from TaxiQueryJiFeiRecord only in the
    ''' last word, so a mistyped literal would silently target the other operation if the server had
    ''' it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TaxiQueryJiFeiDelete", ReplyAction:="*")>  _
    Function TaxiQueryJiFeiDelete(ByVal request As VoiceBoxService.MainService.TaxiQueryJiFeiDeleteRequest) As VoiceBoxService.MainService.TaxiQueryJiFeiDeleteResponse
    
    ''' <summary>
    ''' Starts TaxiQueryJiFeiDelete; the returned IAsyncResult must be kept until End is called.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TaxiQueryJiFeiDelete", ReplyAction:="*")>  _
    Function BeginTaxiQueryJiFeiDelete(ByVal request As VoiceBoxService.MainService.TaxiQueryJiFeiDeleteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes the pending TaxiQueryJiFeiDelete call and hands back its response wrapper.
    ''' </summary>
    Function EndTaxiQueryJiFeiDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiQueryJiFeiDeleteResponse
    
    ''' <summary>
    ''' Blocking TaxiBlackPhoneQuery; a server-side fault arrives here as a FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TaxiBlackPhoneQuery", ReplyAction:="*")>  _
    Function TaxiBlackPhoneQuery(ByVal request As VoiceBoxService.MainService.TaxiBlackPhoneQueryRequest) As VoiceBoxService.MainService.TaxiBlackPhoneQueryResponse
    
    ''' <summary>
    ''' TaxiBlackPhoneQuery async start; callback and state behave as in every other Begin method of
    ''' the contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TaxiBlackPhoneQuery", ReplyAction:="*")>  _
    Function BeginTaxiBlackPhoneQuery(ByVal request As VoiceBoxService.MainService.TaxiBlackPhoneQueryRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends TaxiBlackPhoneQuery; blocks when the reply is still outstanding.
    ''' </summary>
    Function EndTaxiBlackPhoneQuery(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiBlackPhoneQueryResponse
    
    ''' <summary>
    ''' TaxiCallUserinfoQueryByOpenid round trip in a single blocking call using the request and
    ''' response wrappers named after it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TaxiCallUserinfoQueryByOpenid", ReplyAction:="*")>  _
    Function TaxiCallUserinfoQueryByOpenid(ByVal request As VoiceBoxService.MainService.TaxiCallUserinfoQueryByOpenidRequest) As VoiceBoxService.MainService.TaxiCallUserinfoQueryByOpenidResponse
    
    ''' <summary>
    ''' Asynchronous half for TaxiCallUserinfoQueryByOpenid; AsyncPattern keeps it merged with the
    ''' synchronous definition.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TaxiCallUserinfoQueryByOpenid", ReplyAction:="*")>  _
    Function BeginTaxiCallUserinfoQueryByOpenid(ByVal request As VoiceBoxService.MainService.TaxiCallUserinfoQueryByOpenidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Yields TaxiCallUserinfoQueryByOpenidResponse for the IAsyncResult produced by the matching
    ''' Begin.
    ''' </summary>
    Function EndTaxiCallUserinfoQueryByOpenid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiCallUserinfoQueryByOpenidResponse
    
    ''' <summary>
    ''' Synchronous TaxiCallMsgAdd; returns only after the full response has been received and
    ''' deserialized.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TaxiCallMsgAdd", ReplyAction:="*")>  _
    Function TaxiCallMsgAdd(ByVal request As VoiceBoxService.MainService.TaxiCallMsgAddRequest) As VoiceBoxService.MainService.TaxiCallMsgAddResponse
    
    ''' <summary>
    ''' Begins TaxiCallMsgAdd without waiting; errors are deferred to the End call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TaxiCallMsgAdd", ReplyAction:="*")>  _
    Function BeginTaxiCallMsgAdd(ByVal request As VoiceBoxService.MainService.TaxiCallMsgAddRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes TaxiCallMsgAdd; must be called once per Begin.
    ''' </summary>
    Function EndTaxiCallMsgAdd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiCallMsgAddResponse
    
    ''' <summary>
    ''' TaxiQueryNearby in blocking form; the Action literal is the dispatch key on the server.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TaxiQueryNearby", ReplyAction:="*")>  _
    Function TaxiQueryNearby(ByVal request As VoiceBoxService.MainService.TaxiQueryNearbyRequest) As VoiceBoxService.MainService.TaxiQueryNearbyResponse
    
    ''' <summary>
    ''' Starts TaxiQueryNearby asynchronously; the callback receives the same IAsyncResult that is
    ''' returned here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TaxiQueryNearby", ReplyAction:="*")>  _
    Function BeginTaxiQueryNearby(ByVal request As VoiceBoxService.MainService.TaxiQueryNearbyRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Finishes TaxiQueryNearby and returns the response wrapper.
    ''' </summary>
    Function EndTaxiQueryNearby(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiQueryNearbyResponse
    
    ''' <summary>
    ''' Blocking TaxiCallRecordQueryByPhone call carrying its inputs in the request wrapper.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TaxiCallRecordQueryByPhone", ReplyAction:="*")>  _
    Function TaxiCallRecordQueryByPhone(ByVal request As VoiceBoxService.MainService.TaxiCallRecordQueryByPhoneRequest) As VoiceBoxService.MainService.TaxiCallRecordQueryByPhoneResponse
    
    ''' <summary>
    ''' Begin half for TaxiCallRecordQueryByPhone; shares its Action with the synchronous method
    ''' above.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TaxiCallRecordQueryByPhone", ReplyAction:="*")>  _
    Function BeginTaxiCallRecordQueryByPhone(ByVal request As VoiceBoxService.MainService.TaxiCallRecordQueryByPhoneRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Paired with BeginTaxiCallRecordQueryByPhone by name; rethrows faults and timeouts from the
    ''' exchange.
    ''' </summary>
    Function EndTaxiCallRecordQueryByPhone(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiCallRecordQueryByPhoneResponse
    
    ''' <summary>
    ''' TaxiDriverAckRecordQueryByVno sent synchronously; waits for the reply or the binding
    ''' timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TaxiDriverAckRecordQueryByVno", ReplyAction:="*")>  _
    Function TaxiDriverAckRecordQueryByVno(ByVal request As VoiceBoxService.MainService.TaxiDriverAckRecordQueryByVnoRequest) As VoiceBoxService.MainService.TaxiDriverAckRecordQueryByVnoResponse
    
    ''' <summary>
    ''' Async start of TaxiDriverAckRecordQueryByVno; asyncState travels back through
    ''' IAsyncResult.AsyncState.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TaxiDriverAckRecordQueryByVno", ReplyAction:="*")>  _
    Function BeginTaxiDriverAckRecordQueryByVno(ByVal request As VoiceBoxService.MainService.TaxiDriverAckRecordQueryByVnoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes TaxiDriverAckRecordQueryByVno for the given IAsyncResult.
    ''' </summary>
    Function EndTaxiDriverAckRecordQueryByVno(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiDriverAckRecordQueryByVnoResponse
    
    ''' <summary>
    ''' Blocking TaxiCallTTSRecordAdd; the reply is matched only by position in the request/reply
    ''' exchange because ReplyAction is "*".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TaxiCallTTSRecordAdd", ReplyAction:="*")>  _
    Function TaxiCallTTSRecordAdd(ByVal request As VoiceBoxService.MainService.TaxiCallTTSRecordAddRequest) As VoiceBoxService.MainService.TaxiCallTTSRecordAddResponse
    
    ''' <summary>
    ''' Begins TaxiCallTTSRecordAdd; returns an IAsyncResult at once.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TaxiCallTTSRecordAdd", ReplyAction:="*")>  _
    Function BeginTaxiCallTTSRecordAdd(ByVal request As VoiceBoxService.MainService.TaxiCallTTSRecordAddRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends TaxiCallTTSRecordAdd and returns its response wrapper.
    ''' </summary>
    Function EndTaxiCallTTSRecordAdd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiCallTTSRecordAddResponse
    
    ''' <summary>
    ''' Synchronous TaxiCallUserinfoQueryByPhone, a sibling of the Openid lookup with its own
    ''' distinct Action and wrapper types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TaxiCallUserinfoQueryByPhone", ReplyAction:="*")>  _
    Function TaxiCallUserinfoQueryByPhone(ByVal request As VoiceBoxService.MainService.TaxiCallUserinfoQueryByPhoneRequest) As VoiceBoxService.MainService.TaxiCallUserinfoQueryByPhoneResponse
    
    ''' <summary>
    ''' Non-blocking start for TaxiCallUserinfoQueryByPhone.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TaxiCallUserinfoQueryByPhone", ReplyAction:="*")>  _
    Function BeginTaxiCallUserinfoQueryByPhone(ByVal request As VoiceBoxService.MainService.TaxiCallUserinfoQueryByPhoneRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Collects the TaxiCallUserinfoQueryByPhone reply; blocks if it is still pending.
    ''' </summary>
    Function EndTaxiCallUserinfoQueryByPhone(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiCallUserinfoQueryByPhoneResponse
    
    ''' <summary>
    ''' Blocking TaxiCallUserinfoRegister call; any fault returned by the server is thrown here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TaxiCallUserinfoRegister", ReplyAction:="*")>  _
    Function TaxiCallUserinfoRegister(ByVal request As VoiceBoxService.MainService.TaxiCallUserinfoRegisterRequest) As VoiceBoxService.MainService.TaxiCallUserinfoRegisterResponse
    
    ''' <summary>
    ''' Starts TaxiCallUserinfoRegister asynchronously under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TaxiCallUserinfoRegister", ReplyAction:="*")>  _
    Function BeginTaxiCallUserinfoRegister(ByVal request As VoiceBoxService.MainService.TaxiCallUserinfoRegisterRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Finishes TaxiCallUserinfoRegister; exactly one End call per Begin.
    ''' </summary>
    Function EndTaxiCallUserinfoRegister(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiCallUserinfoRegisterResponse
    
    ''' <summary>
    ''' TaxiCallUserinfoUpdate, synchronous form, using its own Request and Response wrappers.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TaxiCallUserinfoUpdate", ReplyAction:="*")>  _
    Function TaxiCallUserinfoUpdate(ByVal request As VoiceBoxService.MainService.TaxiCallUserinfoUpdateRequest) As VoiceBoxService.MainService.TaxiCallUserinfoUpdateResponse
    
    ''' <summary>
    ''' Asynchronous start for TaxiCallUserinfoUpdate; the callback may run on a thread other than
    ''' the caller's.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TaxiCallUserinfoUpdate", ReplyAction:="*")>  _
    Function BeginTaxiCallUserinfoUpdate(ByVal request As VoiceBoxService.MainService.TaxiCallUserinfoUpdateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes TaxiCallUserinfoUpdate and rethrows any failure from the exchange.
    ''' </summary>
    Function EndTaxiCallUserinfoUpdate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiCallUserinfoUpdateResponse
    
    ''' <summary>
    ''' Blocking SearchVehicleListByRoadRect; the Action literal must match the server's SOAPAction
    ''' exactly.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SearchVehicleListByRoadRect", ReplyAction:="*")>  _
    Function SearchVehicleListByRoadRect(ByVal request As VoiceBoxService.MainService.SearchVehicleListByRoadRectRequest) As VoiceBoxService.MainService.SearchVehicleListByRoadRectResponse
    
    ''' <summary>
    ''' Begin half of SearchVehicleListByRoadRect, merged with the synchronous method through
    ''' AsyncPattern.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/SearchVehicleListByRoadRect", ReplyAction:="*")>  _
    Function BeginSearchVehicleListByRoadRect(ByVal request As VoiceBoxService.MainService.SearchVehicleListByRoadRectRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends SearchVehicleListByRoadRect for the IAsyncResult returned by its Begin.
    ''' </summary>
    Function EndSearchVehicleListByRoadRect(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.SearchVehicleListByRoadRectResponse
    
    ''' <summary>
    ''' BatchZenriRenDailyReportSampleImport in blocking form; a large request is still sent as one
    ''' SOAP message, so the binding's message size limits apply to it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/BatchZenriRenDailyReportSampleImport", ReplyAction:="*")>  _
    Function BatchZenriRenDailyReportSampleImport(ByVal request As VoiceBoxService.MainService.BatchZenriRenDailyReportSampleImportRequest) As VoiceBoxService.MainService.BatchZenriRenDailyReportSampleImportResponse
    
    ''' <summary>
    ''' Starts BatchZenriRenDailyReportSampleImport without blocking the caller during the upload
    ''' and the server's processing.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/BatchZenriRenDailyReportSampleImport", ReplyAction:="*")>  _
    Function BeginBatchZenriRenDailyReportSampleImport(ByVal request As VoiceBoxService.MainService.BatchZenriRenDailyReportSampleImportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Collects the BatchZenriRenDailyReportSampleImport result; errors such as an exceeded message
    ''' quota surface here.
    ''' </summary>
    Function EndBatchZenriRenDailyReportSampleImport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.BatchZenriRenDailyReportSampleImportResponse
    
    ''' <summary>
    ''' Synchronous BatchZenriRenYearReportImport; its request wrapper is the whole payload of the
    ''' call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/BatchZenriRenYearReportImport", ReplyAction:="*")>  _
    Function BatchZenriRenYearReportImport(ByVal request As VoiceBoxService.MainService.BatchZenriRenYearReportImportRequest) As VoiceBoxService.MainService.BatchZenriRenYearReportImportResponse
    
    ''' <summary>
    ''' Asynchronous start for BatchZenriRenYearReportImport under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/BatchZenriRenYearReportImport", ReplyAction:="*")>  _
    Function BeginBatchZenriRenYearReportImport(ByVal request As VoiceBoxService.MainService.BatchZenriRenYearReportImportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes BatchZenriRenYearReportImport; pair it with the IAsyncResult from its Begin.
    ''' </summary>
    Function EndBatchZenriRenYearReportImport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.BatchZenriRenYearReportImportResponse
    
    ''' <summary>
    ''' Blocking BatchZenriRenMonthReportImport; the binding send timeout covers both transfer and
    ''' server processing time.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/BatchZenriRenMonthReportImport", ReplyAction:="*")>  _
    Function BatchZenriRenMonthReportImport(ByVal request As VoiceBoxService.MainService.BatchZenriRenMonthReportImportRequest) As VoiceBoxService.MainService.BatchZenriRenMonthReportImportResponse
    
    ''' <summary>
    ''' Begins BatchZenriRenMonthReportImport and returns immediately.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/BatchZenriRenMonthReportImport", ReplyAction:="*")>  _
    Function BeginBatchZenriRenMonthReportImport(ByVal request As VoiceBoxService.MainService.BatchZenriRenMonthReportImportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends BatchZenriRenMonthReportImport and returns the response wrapper or rethrows.
    ''' </summary>
    Function EndBatchZenriRenMonthReportImport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.BatchZenriRenMonthReportImportResponse
    
    ''' <summary>
    ''' BatchZenriRenEntireReportImport, synchronous; one of four import operations that differ only
    ''' in name and wrapper types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/BatchZenriRenEntireReportImport", ReplyAction:="*")>  _
    Function BatchZenriRenEntireReportImport(ByVal request As VoiceBoxService.MainService.BatchZenriRenEntireReportImportRequest) As VoiceBoxService.MainService.BatchZenriRenEntireReportImportResponse
    
    ''' <summary>
    ''' Non-blocking start for BatchZenriRenEntireReportImport.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/BatchZenriRenEntireReportImport", ReplyAction:="*")>  _
    Function BeginBatchZenriRenEntireReportImport(ByVal request As VoiceBoxService.MainService.BatchZenriRenEntireReportImportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Finishes BatchZenriRenEntireReportImport; blocks if called before completion.
    ''' </summary>
    Function EndBatchZenriRenEntireReportImport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.BatchZenriRenEntireReportImportResponse
    
    ''' <summary>
    ''' GetTaxiCallRecordByCsnDate in blocking form; all query inputs live in the request wrapper.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetTaxiCallRecordByCsnDate", ReplyAction:="*")>  _
    Function GetTaxiCallRecordByCsnDate(ByVal request As VoiceBoxService.MainService.GetTaxiCallRecordByCsnDateRequest) As VoiceBoxService.MainService.GetTaxiCallRecordByCsnDateResponse
    
    ''' <summary>
    ''' Async start for GetTaxiCallRecordByCsnDate; the callback receives the returned IAsyncResult.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetTaxiCallRecordByCsnDate", ReplyAction:="*")>  _
    Function BeginGetTaxiCallRecordByCsnDate(ByVal request As VoiceBoxService.MainService.GetTaxiCallRecordByCsnDateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetTaxiCallRecordByCsnDate and yields its response wrapper.
    ''' </summary>
    Function EndGetTaxiCallRecordByCsnDate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetTaxiCallRecordByCsnDateResponse
    
    ''' <summary>
    ''' Blocking DeleteTaxiCallRecordBySn; a fault from the server arrives as a FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DeleteTaxiCallRecordBySn", ReplyAction:="*")>  _
    Function DeleteTaxiCallRecordBySn(ByVal request As VoiceBoxService.MainService.DeleteTaxiCallRecordBySnRequest) As VoiceBoxService.MainService.DeleteTaxiCallRecordBySnResponse
    
    ''' <summary>
    ''' Begins DeleteTaxiCallRecordBySn asynchronously; failures are deferred to End.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/DeleteTaxiCallRecordBySn", ReplyAction:="*")>  _
    Function BeginDeleteTaxiCallRecordBySn(ByVal request As VoiceBoxService.MainService.DeleteTaxiCallRecordBySnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends DeleteTaxiCallRecordBySn; name-paired with its Begin method.
    ''' </summary>
    Function EndDeleteTaxiCallRecordBySn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DeleteTaxiCallRecordBySnResponse
    
    ''' <summary>
    ''' Synchronous UpdateTaxiCallRecordBySn with its own Request and Response wrappers.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/UpdateTaxiCallRecordBySn", ReplyAction:="*")>  _
    Function UpdateTaxiCallRecordBySn(ByVal request As VoiceBoxService.MainService.UpdateTaxiCallRecordBySnRequest) As VoiceBoxService.MainService.UpdateTaxiCallRecordBySnResponse
    
    ''' <summary>
    ''' Starts UpdateTaxiCallRecordBySn without waiting for the reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/UpdateTaxiCallRecordBySn", ReplyAction:="*")>  _
    Function BeginUpdateTaxiCallRecordBySn(ByVal request As VoiceBoxService.MainService.UpdateTaxiCallRecordBySnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes UpdateTaxiCallRecordBySn for the given IAsyncResult.
    ''' </summary>
    Function EndUpdateTaxiCallRecordBySn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateTaxiCallRecordBySnResponse
    
    ''' <summary>
    ''' Blocking AddTaxiCallRecord; returns after the reply has been deserialized into
    ''' AddTaxiCallRecordResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/AddTaxiCallRecord", ReplyAction:="*")>  _
    Function AddTaxiCallRecord(ByVal request As VoiceBoxService.MainService.AddTaxiCallRecordRequest) As VoiceBoxService.MainService.AddTaxiCallRecordResponse
    
    ''' <summary>
    ''' Async start of AddTaxiCallRecord; the Action attribute here duplicates the synchronous one
    ''' on purpose.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/AddTaxiCallRecord", ReplyAction:="*")>  _
    Function BeginAddTaxiCallRecord(ByVal request As VoiceBoxService.MainService.AddTaxiCallRecordRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Finishes AddTaxiCallRecord and rethrows any exception from the exchange.
    ''' </summary>
    Function EndAddTaxiCallRecord(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.AddTaxiCallRecordResponse
    
    ''' <summary>
    ''' GetTaxiVoiceCallRecordByDateVno, blocking; the first of four by-date voice call record
    ''' queries, each with its own Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetTaxiVoiceCallRecordByDateVno", ReplyAction:="*")>  _
    Function GetTaxiVoiceCallRecordByDateVno(ByVal request As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateVnoRequest) As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateVnoResponse
    
    ''' <summary>
    ''' Begin half of GetTaxiVoiceCallRecordByDateVno.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetTaxiVoiceCallRecordByDateVno", ReplyAction:="*")>  _
    Function BeginGetTaxiVoiceCallRecordByDateVno(ByVal request As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateVnoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetTaxiVoiceCallRecordByDateVno; call once per Begin.
    ''' </summary>
    Function EndGetTaxiVoiceCallRecordByDateVno(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateVnoResponse
    
    ''' <summary>
    ''' Synchronous GetTaxiVoiceCallRecordByDateTid; differs from the Vno variant only in Action and
    ''' wrapper types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetTaxiVoiceCallRecordByDateTid", ReplyAction:="*")>  _
    Function GetTaxiVoiceCallRecordByDateTid(ByVal request As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateTidRequest) As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateTidResponse
    
    ''' <summary>
    ''' Non-blocking start for GetTaxiVoiceCallRecordByDateTid.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetTaxiVoiceCallRecordByDateTid", ReplyAction:="*")>  _
    Function BeginGetTaxiVoiceCallRecordByDateTid(ByVal request As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateTidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Collects the GetTaxiVoiceCallRecordByDateTid reply; blocks while pending.
    ''' </summary>
    Function EndGetTaxiVoiceCallRecordByDateTid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateTidResponse
    
    ''' <summary>
    ''' Blocking GetTaxiVoiceCallRecordByDateCallPhone call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetTaxiVoiceCallRecordByDateCallPhone", ReplyAction:="*")>  _
    Function GetTaxiVoiceCallRecordByDateCallPhone(ByVal request As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateCallPhoneRequest) As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateCallPhoneResponse
    
    ''' <summary>
    ''' Async start for GetTaxiVoiceCallRecordByDateCallPhone under the shared Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetTaxiVoiceCallRecordByDateCallPhone", ReplyAction:="*")>  _
    Function BeginGetTaxiVoiceCallRecordByDateCallPhone(ByVal request As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateCallPhoneRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetTaxiVoiceCallRecordByDateCallPhone and yields its response wrapper.
    ''' </summary>
    Function EndGetTaxiVoiceCallRecordByDateCallPhone(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateCallPhoneResponse
    
    ''' <summary>
    ''' GetTaxiVoiceCallRecordByDate, synchronous; its Action is a prefix of the three variants
    ''' above, but SOAP Action matching is exact, so the server sees it as a different operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetTaxiVoiceCallRecordByDate", ReplyAction:="*")>  _
    Function GetTaxiVoiceCallRecordByDate(ByVal request As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateRequest) As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateResponse
    
    ''' <summary>
    ''' Starts GetTaxiVoiceCallRecordByDate asynchronously.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetTaxiVoiceCallRecordByDate", ReplyAction:="*")>  _
    Function BeginGetTaxiVoiceCallRecordByDate(ByVal request As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetTaxiVoiceCallRecordByDate for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndGetTaxiVoiceCallRecordByDate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateResponse
    
    ''' <summary>
    ''' Blocking TaxiCompanyInfoSearchList; the inputs are wrapped in
    ''' TaxiCompanyInfoSearchListRequest.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TaxiCompanyInfoSearchList", ReplyAction:="*")>  _
    Function TaxiCompanyInfoSearchList(ByVal request As VoiceBoxService.MainService.TaxiCompanyInfoSearchListRequest) As VoiceBoxService.MainService.TaxiCompanyInfoSearchListResponse
    
    ''' <summary>
    ''' Begin half of TaxiCompanyInfoSearchList; returns immediately.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TaxiCompanyInfoSearchList", ReplyAction:="*")>  _
    Function BeginTaxiCompanyInfoSearchList(ByVal request As VoiceBoxService.MainService.TaxiCompanyInfoSearchListRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes TaxiCompanyInfoSearchList and rethrows faults or timeouts.
    ''' </summary>
    Function EndTaxiCompanyInfoSearchList(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiCompanyInfoSearchListResponse
    
    ''' <summary>
    ''' Synchronous TaxiCompanyInfoQuery; a distinct Action from the SearchList operation above.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TaxiCompanyInfoQuery", ReplyAction:="*")>  _
    Function TaxiCompanyInfoQuery(ByVal request As VoiceBoxService.MainService.TaxiCompanyInfoQueryRequest) As VoiceBoxService.MainService.TaxiCompanyInfoQueryResponse
    
    ''' <summary>
    ''' Async start for TaxiCompanyInfoQuery; asyncState is handed back unchanged.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TaxiCompanyInfoQuery", ReplyAction:="*")>  _
    Function BeginTaxiCompanyInfoQuery(ByVal request As VoiceBoxService.MainService.TaxiCompanyInfoQueryRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends TaxiCompanyInfoQuery; name-paired with BeginTaxiCompanyInfoQuery.
    ''' </summary>
    Function EndTaxiCompanyInfoQuery(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiCompanyInfoQueryResponse
    
    ''' <summary>
    ''' Blocking TaxiCompanyInfoDelete; waits for the reply or the send timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TaxiCompanyInfoDelete", ReplyAction:="*")>  _
    Function TaxiCompanyInfoDelete(ByVal request As VoiceBoxService.MainService.TaxiCompanyInfoDeleteRequest) As VoiceBoxService.MainService.TaxiCompanyInfoDeleteResponse
    
    ''' <summary>
    ''' Starts TaxiCompanyInfoDelete without blocking.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TaxiCompanyInfoDelete", ReplyAction:="*")>  _
    Function BeginTaxiCompanyInfoDelete(ByVal request As VoiceBoxService.MainService.TaxiCompanyInfoDeleteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Finishes TaxiCompanyInfoDelete and yields its response wrapper.
    ''' </summary>
    Function EndTaxiCompanyInfoDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiCompanyInfoDeleteResponse
    
    ''' <summary>
    ''' TaxiCompanyInfoUpdate in synchronous form.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TaxiCompanyInfoUpdate", ReplyAction:="*")>  _
    Function TaxiCompanyInfoUpdate(ByVal request As VoiceBoxService.MainService.TaxiCompanyInfoUpdateRequest) As VoiceBoxService.MainService.TaxiCompanyInfoUpdateResponse
    
    ''' <summary>
    ''' Non-blocking start for TaxiCompanyInfoUpdate under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TaxiCompanyInfoUpdate", ReplyAction:="*")>  _
    Function BeginTaxiCompanyInfoUpdate(ByVal request As VoiceBoxService.MainService.TaxiCompanyInfoUpdateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Collects the TaxiCompanyInfoUpdate reply for the matching IAsyncResult.
    ''' </summary>
    Function EndTaxiCompanyInfoUpdate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiCompanyInfoUpdateResponse
    
    ''' <summary>
    ''' Blocking TaxiCompanyInfoAdd; a server fault is thrown to the caller as a FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TaxiCompanyInfoAdd", ReplyAction:="*")>  _
    Function TaxiCompanyInfoAdd(ByVal request As VoiceBoxService.MainService.TaxiCompanyInfoAddRequest) As VoiceBoxService.MainService.TaxiCompanyInfoAddResponse
    
    ''' <summary>
    ''' Async start for TaxiCompanyInfoAdd.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TaxiCompanyInfoAdd", ReplyAction:="*")>  _
    Function BeginTaxiCompanyInfoAdd(ByVal request As VoiceBoxService.MainService.TaxiCompanyInfoAddRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes TaxiCompanyInfoAdd; call exactly once per Begin.
    ''' </summary>
    Function EndTaxiCompanyInfoAdd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TaxiCompanyInfoAddResponse
    
    ''' <summary>
    ''' Synchronous GetZenriRenDailyReport round trip.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetZenriRenDailyReport", ReplyAction:="*")>  _
    Function GetZenriRenDailyReport(ByVal request As VoiceBoxService.MainService.GetZenriRenDailyReportRequest) As VoiceBoxService.MainService.GetZenriRenDailyReportResponse
    
    ''' <summary>
    ''' Begins GetZenriRenDailyReport; the callback may run on an I/O thread.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetZenriRenDailyReport", ReplyAction:="*")>  _
    Function BeginGetZenriRenDailyReport(ByVal request As VoiceBoxService.MainService.GetZenriRenDailyReportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetZenriRenDailyReport and returns its response wrapper.
    ''' </summary>
    Function EndGetZenriRenDailyReport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetZenriRenDailyReportResponse
    
    ''' <summary>
    ''' Blocking GetGaoDeTipsinfo call whose Action literal carries the name exactly as written,
    ''' casing included.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetGaoDeTipsinfo", ReplyAction:="*")>  _
    Function GetGaoDeTipsinfo(ByVal request As VoiceBoxService.MainService.GetGaoDeTipsinfoRequest) As VoiceBoxService.MainService.GetGaoDeTipsinfoResponse
    
    ''' <summary>
    ''' Async start of GetGaoDeTipsinfo.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetGaoDeTipsinfo", ReplyAction:="*")>  _
    Function BeginGetGaoDeTipsinfo(ByVal request As VoiceBoxService.MainService.GetGaoDeTipsinfoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Finishes GetGaoDeTipsinfo; blocks until the reply arrives if still pending.
    ''' </summary>
    Function EndGetGaoDeTipsinfo(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetGaoDeTipsinfoResponse
    
    ''' <summary>
    ''' Synchronous GetGaoDeAddrByLngLat; its inputs travel in the request wrapper.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetGaoDeAddrByLngLat", ReplyAction:="*")>  _
    Function GetGaoDeAddrByLngLat(ByVal request As VoiceBoxService.MainService.GetGaoDeAddrByLngLatRequest) As VoiceBoxService.MainService.GetGaoDeAddrByLngLatResponse
    
    ''' <summary>
    ''' Begin half of GetGaoDeAddrByLngLat.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetGaoDeAddrByLngLat", ReplyAction:="*")>  _
    Function BeginGetGaoDeAddrByLngLat(ByVal request As VoiceBoxService.MainService.GetGaoDeAddrByLngLatRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetGaoDeAddrByLngLat and rethrows any failure from the exchange.
    ''' </summary>
    Function EndGetGaoDeAddrByLngLat(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetGaoDeAddrByLngLatResponse
    
    ''' <summary>
    ''' Blocking GetVehicleListInZones call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetVehicleListInZones", ReplyAction:="*")>  _
    Function GetVehicleListInZones(ByVal request As VoiceBoxService.MainService.GetVehicleListInZonesRequest) As VoiceBoxService.MainService.GetVehicleListInZonesResponse
    
    ''' <summary>
    ''' Non-blocking start for GetVehicleListInZones under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetVehicleListInZones", ReplyAction:="*")>  _
    Function BeginGetVehicleListInZones(ByVal request As VoiceBoxService.MainService.GetVehicleListInZonesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetVehicleListInZones for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndGetVehicleListInZones(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetVehicleListInZonesResponse
    
    ''' <summary>
    ''' GetCurrentUrl, synchronous; its request still travels as a wrapper object even if it carries
    ''' no values.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetCurrentUrl", ReplyAction:="*")>  _
    Function GetCurrentUrl(ByVal request As VoiceBoxService.MainService.GetCurrentUrlRequest) As VoiceBoxService.MainService.GetCurrentUrlResponse
    
    ''' <summary>
    ''' Async start for GetCurrentUrl.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetCurrentUrl", ReplyAction:="*")>  _
    Function BeginGetCurrentUrl(ByVal request As VoiceBoxService.MainService.GetCurrentUrlRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetCurrentUrl and yields the response wrapper.
    ''' </summary>
    Function EndGetCurrentUrl(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetCurrentUrlResponse
    
    ''' <summary>
    ''' Blocking GetRoadTransReport; subject to the binding's send timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetRoadTransReport", ReplyAction:="*")>  _
    Function GetRoadTransReport(ByVal request As VoiceBoxService.MainService.GetRoadTransReportRequest) As VoiceBoxService.MainService.GetRoadTransReportResponse
    
    ''' <summary>
    ''' Begins GetRoadTransReport and returns at once.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetRoadTransReport", ReplyAction:="*")>  _
    Function BeginGetRoadTransReport(ByVal request As VoiceBoxService.MainService.GetRoadTransReportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetRoadTransReport; faults and timeouts surface here.
    ''' </summary>
    Function EndGetRoadTransReport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetRoadTransReportResponse
    
    ''' <summary>
    ''' Synchronous RoadOrdersSave with RoadOrdersSaveRequest as its only input.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/RoadOrdersSave", ReplyAction:="*")>  _
    Function RoadOrdersSave(ByVal request As VoiceBoxService.MainService.RoadOrdersSaveRequest) As VoiceBoxService.MainService.RoadOrdersSaveResponse
    
    ''' <summary>
    ''' Async start of RoadOrdersSave; shares the Action with the blocking method.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/RoadOrdersSave", ReplyAction:="*")>  _
    Function BeginRoadOrdersSave(ByVal request As VoiceBoxService.MainService.RoadOrdersSaveRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Finishes RoadOrdersSave; name-paired with its Begin method.
    ''' </summary>
    Function EndRoadOrdersSave(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.RoadOrdersSaveResponse
    
    ''' <summary>
    ''' Blocking RoadOrdersQuery call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/RoadOrdersQuery", ReplyAction:="*")>  _
    Function RoadOrdersQuery(ByVal request As VoiceBoxService.MainService.RoadOrdersQueryRequest) As VoiceBoxService.MainService.RoadOrdersQueryResponse
    
    ''' <summary>
    ''' Non-blocking start for RoadOrdersQuery.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/RoadOrdersQuery", ReplyAction:="*")>  _
    Function BeginRoadOrdersQuery(ByVal request As VoiceBoxService.MainService.RoadOrdersQueryRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Collects the RoadOrdersQuery reply; blocks while it is pending.
    ''' </summary>
    Function EndRoadOrdersQuery(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.RoadOrdersQueryResponse
    
    ''' <summary>
    ''' Synchronous TangCiInfoQuery; dispatched solely by its Action literal.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TangCiInfoQuery", ReplyAction:="*")>  _
    Function TangCiInfoQuery(ByVal request As VoiceBoxService.MainService.TangCiInfoQueryRequest) As VoiceBoxService.MainService.TangCiInfoQueryResponse
    
    ''' <summary>
    ''' Async start for TangCiInfoQuery.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TangCiInfoQuery", ReplyAction:="*")>  _
    Function BeginTangCiInfoQuery(ByVal request As VoiceBoxService.MainService.TangCiInfoQueryRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes TangCiInfoQuery and yields its response wrapper.
    ''' </summary>
    Function EndTangCiInfoQuery(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TangCiInfoQueryResponse
    
    ''' <summary>
    ''' Blocking TransOrdersEnd call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TransOrdersEnd", ReplyAction:="*")>  _
    Function TransOrdersEnd(ByVal request As VoiceBoxService.MainService.TransOrdersEndRequest) As VoiceBoxService.MainService.TransOrdersEndResponse
    
    ''' <summary>
    ''' Begin half of TransOrdersEnd; the callback receives the returned IAsyncResult.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TransOrdersEnd", ReplyAction:="*")>  _
    Function BeginTransOrdersEnd(ByVal request As VoiceBoxService.MainService.TransOrdersEndRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends TransOrdersEnd for the IAsyncResult from BeginTransOrdersEnd.
    ''' </summary>
    Function EndTransOrdersEnd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TransOrdersEndResponse
    
    ''' <summary>
    ''' Synchronous TransOrdersCancel; a server fault becomes a FaultException here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TransOrdersCancel", ReplyAction:="*")>  _
    Function TransOrdersCancel(ByVal request As VoiceBoxService.MainService.TransOrdersCancelRequest) As VoiceBoxService.MainService.TransOrdersCancelResponse
    
    ''' <summary>
    ''' Starts TransOrdersCancel without waiting.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TransOrdersCancel", ReplyAction:="*")>  _
    Function BeginTransOrdersCancel(ByVal request As VoiceBoxService.MainService.TransOrdersCancelRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Finishes TransOrdersCancel and rethrows any error from the exchange.
    ''' </summary>
    Function EndTransOrdersCancel(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TransOrdersCancelResponse
    
    ''' <summary>
    ''' Blocking TransOrdersToOther call with its own Request and Response wrappers.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TransOrdersToOther", ReplyAction:="*")>  _
    Function TransOrdersToOther(ByVal request As VoiceBoxService.MainService.TransOrdersToOtherRequest) As VoiceBoxService.MainService.TransOrdersToOtherResponse
    
    ''' <summary>
    ''' Async start for TransOrdersToOther.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TransOrdersToOther", ReplyAction:="*")>  _
    Function BeginTransOrdersToOther(ByVal request As VoiceBoxService.MainService.TransOrdersToOtherRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes TransOrdersToOther; call once per Begin.
    ''' </summary>
    Function EndTransOrdersToOther(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TransOrdersToOtherResponse
    
    ''' <summary>
    ''' Synchronous TangCiInfoDelete.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TangCiInfoDelete", ReplyAction:="*")>  _
    Function TangCiInfoDelete(ByVal request As VoiceBoxService.MainService.TangCiInfoDeleteRequest) As VoiceBoxService.MainService.TangCiInfoDeleteResponse
    
    ''' <summary>
    ''' Non-blocking start for TangCiInfoDelete under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TangCiInfoDelete", ReplyAction:="*")>  _
    Function BeginTangCiInfoDelete(ByVal request As VoiceBoxService.MainService.TangCiInfoDeleteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends TangCiInfoDelete and returns its response wrapper.
    ''' </summary>
    Function EndTangCiInfoDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TangCiInfoDeleteResponse
    
    ''' <summary>
    ''' Blocking TangCiInfoAdd call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TangCiInfoAdd", ReplyAction:="*")>  _
    Function TangCiInfoAdd(ByVal request As VoiceBoxService.MainService.TangCiInfoAddRequest) As VoiceBoxService.MainService.TangCiInfoAddResponse
    
    ''' <summary>
    ''' Async start of TangCiInfoAdd; asyncState comes back through IAsyncResult.AsyncState.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TangCiInfoAdd", ReplyAction:="*")>  _
    Function BeginTangCiInfoAdd(ByVal request As VoiceBoxService.MainService.TangCiInfoAddRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes TangCiInfoAdd for the matching IAsyncResult.
    ''' </summary>
    Function EndTangCiInfoAdd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TangCiInfoAddResponse
    
    ''' <summary>
    ''' Synchronous RoadOrdersModify.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/RoadOrdersModify", ReplyAction:="*")>  _
    Function RoadOrdersModify(ByVal request As VoiceBoxService.MainService.RoadOrdersModifyRequest) As VoiceBoxService.MainService.RoadOrdersModifyResponse
    
    ''' <summary>
    ''' Begins RoadOrdersModify and returns immediately.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/RoadOrdersModify", ReplyAction:="*")>  _
    Function BeginRoadOrdersModify(ByVal request As VoiceBoxService.MainService.RoadOrdersModifyRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends RoadOrdersModify; blocks if the reply is still outstanding.
    ''' </summary>
    Function EndRoadOrdersModify(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.RoadOrdersModifyResponse
    
    ''' <summary>
    ''' Blocking RoadOrdersDelete; waits for the reply or the send timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/RoadOrdersDelete", ReplyAction:="*")>  _
    Function RoadOrdersDelete(ByVal request As VoiceBoxService.MainService.RoadOrdersDeleteRequest) As VoiceBoxService.MainService.RoadOrdersDeleteResponse
    
    ''' <summary>
    ''' Async start for RoadOrdersDelete.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/RoadOrdersDelete", ReplyAction:="*")>  _
    Function BeginRoadOrdersDelete(ByVal request As VoiceBoxService.MainService.RoadOrdersDeleteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Finishes RoadOrdersDelete and rethrows faults or timeouts.
    ''' </summary>
    Function EndRoadOrdersDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.RoadOrdersDeleteResponse
    
    ''' <summary>
    ''' Synchronous GetDriversWorkLogByTidList; any list input is serialized inside the request
    ''' wrapper.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetDriversWorkLogByTidList", ReplyAction:="*")>  _
    Function GetDriversWorkLogByTidList(ByVal request As VoiceBoxService.MainService.GetDriversWorkLogByTidListRequest) As VoiceBoxService.MainService.GetDriversWorkLogByTidListResponse
    
    ''' <summary>
    ''' Begin half of GetDriversWorkLogByTidList.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetDriversWorkLogByTidList", ReplyAction:="*")>  _
    Function BeginGetDriversWorkLogByTidList(ByVal request As VoiceBoxService.MainService.GetDriversWorkLogByTidListRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetDriversWorkLogByTidList and yields its response wrapper.
    ''' </summary>
    Function EndGetDriversWorkLogByTidList(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetDriversWorkLogByTidListResponse
    
    ''' <summary>
    ''' Blocking GetDriversWorkLogByDriver, a separate Action from the TidList variant.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetDriversWorkLogByDriver", ReplyAction:="*")>  _
    Function GetDriversWorkLogByDriver(ByVal request As VoiceBoxService.MainService.GetDriversWorkLogByDriverRequest) As VoiceBoxService.MainService.GetDriversWorkLogByDriverResponse
    
    ''' <summary>
    ''' Non-blocking start for GetDriversWorkLogByDriver.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetDriversWorkLogByDriver", ReplyAction:="*")>  _
    Function BeginGetDriversWorkLogByDriver(ByVal request As VoiceBoxService.MainService.GetDriversWorkLogByDriverRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetDriversWorkLogByDriver; name-paired with its Begin.
    ''' </summary>
    Function EndGetDriversWorkLogByDriver(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetDriversWorkLogByDriverResponse
    
    ''' <summary>
    ''' Synchronous TransOrdersQueryByRoadOrdersn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TransOrdersQueryByRoadOrdersn", ReplyAction:="*")>  _
    Function TransOrdersQueryByRoadOrdersn(ByVal request As VoiceBoxService.MainService.TransOrdersQueryByRoadOrdersnRequest) As VoiceBoxService.MainService.TransOrdersQueryByRoadOrdersnResponse
    
    ''' <summary>
    ''' Async start for TransOrdersQueryByRoadOrdersn under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TransOrdersQueryByRoadOrdersn", ReplyAction:="*")>  _
    Function BeginTransOrdersQueryByRoadOrdersn(ByVal request As VoiceBoxService.MainService.TransOrdersQueryByRoadOrdersnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Collects the TransOrdersQueryByRoadOrdersn reply for the given IAsyncResult.
    ''' </summary>
    Function EndTransOrdersQueryByRoadOrdersn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TransOrdersQueryByRoadOrdersnResponse
    
    ''' <summary>
    ''' Blocking TransOrdersQueryByDate call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TransOrdersQueryByDate", ReplyAction:="*")>  _
    Function TransOrdersQueryByDate(ByVal request As VoiceBoxService.MainService.TransOrdersQueryByDateRequest) As VoiceBoxService.MainService.TransOrdersQueryByDateResponse
    
    ''' <summary>
    ''' Begins TransOrdersQueryByDate asynchronously.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TransOrdersQueryByDate", ReplyAction:="*")>  _
    Function BeginTransOrdersQueryByDate(ByVal request As VoiceBoxService.MainService.TransOrdersQueryByDateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes TransOrdersQueryByDate and rethrows any failure.
    ''' </summary>
    Function EndTransOrdersQueryByDate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TransOrdersQueryByDateResponse
    
    ''' <summary>
    ''' Synchronous TransOrdersQueryByDateRoad; its Action extends the ByDate literal, but matching
    ''' is exact, so the two never collide.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TransOrdersQueryByDateRoad", ReplyAction:="*")>  _
    Function TransOrdersQueryByDateRoad(ByVal request As VoiceBoxService.MainService.TransOrdersQueryByDateRoadRequest) As VoiceBoxService.MainService.TransOrdersQueryByDateRoadResponse
    
    ''' <summary>
    ''' Async start of TransOrdersQueryByDateRoad.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TransOrdersQueryByDateRoad", ReplyAction:="*")>  _
    Function BeginTransOrdersQueryByDateRoad(ByVal request As VoiceBoxService.MainService.TransOrdersQueryByDateRoadRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends TransOrdersQueryByDateRoad and yields its response wrapper.
    ''' </summary>
    Function EndTransOrdersQueryByDateRoad(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TransOrdersQueryByDateRoadResponse
    
    ''' <summary>
    ''' Blocking TransOrdersVehicleState call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TransOrdersVehicleState", ReplyAction:="*")>  _
    Function TransOrdersVehicleState(ByVal request As VoiceBoxService.MainService.TransOrdersVehicleStateRequest) As VoiceBoxService.MainService.TransOrdersVehicleStateResponse
    
    ''' <summary>
    ''' Non-blocking start for TransOrdersVehicleState.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TransOrdersVehicleState", ReplyAction:="*")>  _
    Function BeginTransOrdersVehicleState(ByVal request As VoiceBoxService.MainService.TransOrdersVehicleStateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Finishes TransOrdersVehicleState; call exactly once per Begin.
    ''' </summary>
    Function EndTransOrdersVehicleState(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TransOrdersVehicleStateResponse
    
    ''' <summary>
    ''' Synchronous HistoryRoadinfoByRoadName; inputs in the request wrapper.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/HistoryRoadinfoByRoadName", ReplyAction:="*")>  _
    Function HistoryRoadinfoByRoadName(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoByRoadNameRequest) As VoiceBoxService.MainService.HistoryRoadinfoByRoadNameResponse
    
    ''' <summary>
    ''' Begin half of HistoryRoadinfoByRoadName.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/HistoryRoadinfoByRoadName", ReplyAction:="*")>  _
    Function BeginHistoryRoadinfoByRoadName(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoByRoadNameRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes HistoryRoadinfoByRoadName; blocks while pending.
    ''' </summary>
    Function EndHistoryRoadinfoByRoadName(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.HistoryRoadinfoByRoadNameResponse
    
    ''' <summary>
    ''' Blocking HistoryRoadinfoByDepDest call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/HistoryRoadinfoByDepDest", ReplyAction:="*")>  _
    Function HistoryRoadinfoByDepDest(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoByDepDestRequest) As VoiceBoxService.MainService.HistoryRoadinfoByDepDestResponse
    
    ''' <summary>
    ''' Async start of HistoryRoadinfoByDepDest under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/HistoryRoadinfoByDepDest", ReplyAction:="*")>  _
    Function BeginHistoryRoadinfoByDepDest(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoByDepDestRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends HistoryRoadinfoByDepDest for the matching IAsyncResult.
    ''' </summary>
    Function EndHistoryRoadinfoByDepDest(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.HistoryRoadinfoByDepDestResponse
    
    ''' <summary>
    ''' Synchronous HistoryRoadinfoListNoData.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/HistoryRoadinfoListNoData", ReplyAction:="*")>  _
    Function HistoryRoadinfoListNoData(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoListNoDataRequest) As VoiceBoxService.MainService.HistoryRoadinfoListNoDataResponse
    
    ''' <summary>
    ''' Starts HistoryRoadinfoListNoData without blocking.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/HistoryRoadinfoListNoData", ReplyAction:="*")>  _
    Function BeginHistoryRoadinfoListNoData(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoListNoDataRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes HistoryRoadinfoListNoData and returns its response wrapper.
    ''' </summary>
    Function EndHistoryRoadinfoListNoData(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.HistoryRoadinfoListNoDataResponse
    
    ''' <summary>
    ''' Blocking HistoryRoadinfoBySn call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/HistoryRoadinfoBySn", ReplyAction:="*")>  _
    Function HistoryRoadinfoBySn(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoBySnRequest) As VoiceBoxService.MainService.HistoryRoadinfoBySnResponse
    
    ''' <summary>
    ''' Async start for HistoryRoadinfoBySn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/HistoryRoadinfoBySn", ReplyAction:="*")>  _
    Function BeginHistoryRoadinfoBySn(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoBySnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Finishes HistoryRoadinfoBySn; faults and timeouts are rethrown here.
    ''' </summary>
    Function EndHistoryRoadinfoBySn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.HistoryRoadinfoBySnResponse
    
    ''' <summary>
    ''' Synchronous HistoryRoadinfoDeleteBySn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/HistoryRoadinfoDeleteBySn", ReplyAction:="*")>  _
    Function HistoryRoadinfoDeleteBySn(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoDeleteBySnRequest) As VoiceBoxService.MainService.HistoryRoadinfoDeleteBySnResponse
    
    ''' <summary>
    ''' Begin half of HistoryRoadinfoDeleteBySn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/HistoryRoadinfoDeleteBySn", ReplyAction:="*")>  _
    Function BeginHistoryRoadinfoDeleteBySn(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoDeleteBySnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends HistoryRoadinfoDeleteBySn; name-paired with its Begin method.
    ''' </summary>
    Function EndHistoryRoadinfoDeleteBySn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.HistoryRoadinfoDeleteBySnResponse
    
    ''' <summary>
    ''' Blocking HistoryRoadinfoQueryAdviseByDepDes; the Action literal is spelled DepDes, not
    ''' DepDest, and must stay that way to match the server.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/HistoryRoadinfoQueryAdviseByDepDes", ReplyAction:="*")>  _
    Function HistoryRoadinfoQueryAdviseByDepDes(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseByDepDesRequest) As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseByDepDesResponse
    
    ''' <summary>
    ''' Async start of HistoryRoadinfoQueryAdviseByDepDes under the identical literal.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/HistoryRoadinfoQueryAdviseByDepDes", ReplyAction:="*")>  _
    Function BeginHistoryRoadinfoQueryAdviseByDepDes(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseByDepDesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes HistoryRoadinfoQueryAdviseByDepDes for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndHistoryRoadinfoQueryAdviseByDepDes(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseByDepDesResponse
    
    ''' <summary>
    ''' Synchronous HistoryRoadinfoQueryAdviseForZenriRen.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/HistoryRoadinfoQueryAdviseForZenriRen", ReplyAction:="*")>  _
    Function HistoryRoadinfoQueryAdviseForZenriRen(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseForZenriRenRequest) As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseForZenriRenResponse
    
    ''' <summary>
    ''' Non-blocking start for HistoryRoadinfoQueryAdviseForZenriRen.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/HistoryRoadinfoQueryAdviseForZenriRen", ReplyAction:="*")>  _
    Function BeginHistoryRoadinfoQueryAdviseForZenriRen(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseForZenriRenRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends HistoryRoadinfoQueryAdviseForZenriRen and yields its response wrapper.
    ''' </summary>
    Function EndHistoryRoadinfoQueryAdviseForZenriRen(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseForZenriRenResponse
    
    ''' <summary>
    ''' Blocking HistoryRoadinfoUpdateIsBest call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/HistoryRoadinfoUpdateIsBest", ReplyAction:="*")>  _
    Function HistoryRoadinfoUpdateIsBest(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoUpdateIsBestRequest) As VoiceBoxService.MainService.HistoryRoadinfoUpdateIsBestResponse
    
    ''' <summary>
    ''' Async start for HistoryRoadinfoUpdateIsBest.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/HistoryRoadinfoUpdateIsBest", ReplyAction:="*")>  _
    Function BeginHistoryRoadinfoUpdateIsBest(ByVal request As VoiceBoxService.MainService.HistoryRoadinfoUpdateIsBestRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Finishes HistoryRoadinfoUpdateIsBest; blocks if the reply has not arrived.
    ''' </summary>
    Function EndHistoryRoadinfoUpdateIsBest(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.HistoryRoadinfoUpdateIsBestResponse
    
    ''' <summary>
    ''' Synchronous ZipCodeQuery.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ZipCodeQuery", ReplyAction:="*")>  _
    Function ZipCodeQuery(ByVal request As VoiceBoxService.MainService.ZipCodeQueryRequest) As VoiceBoxService.MainService.ZipCodeQueryResponse
    
    ''' <summary>
    ''' Begins ZipCodeQuery and returns at once.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ZipCodeQuery", ReplyAction:="*")>  _
    Function BeginZipCodeQuery(ByVal request As VoiceBoxService.MainService.ZipCodeQueryRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes ZipCodeQuery and rethrows any exchange failure.
    ''' </summary>
    Function EndZipCodeQuery(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.ZipCodeQueryResponse
    
    ''' <summary>
    ''' Blocking UserAdviseAdd call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/UserAdviseAdd", ReplyAction:="*")>  _
    Function UserAdviseAdd(ByVal request As VoiceBoxService.MainService.UserAdviseAddRequest) As VoiceBoxService.MainService.UserAdviseAddResponse
    
    ''' <summary>
    ''' Async start for UserAdviseAdd under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/UserAdviseAdd", ReplyAction:="*")>  _
    Function BeginUserAdviseAdd(ByVal request As VoiceBoxService.MainService.UserAdviseAddRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends UserAdviseAdd; call once per Begin.
    ''' </summary>
    Function EndUserAdviseAdd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UserAdviseAddResponse
    
    ''' <summary>
    ''' Synchronous UserAdviseQueryByUsername.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/UserAdviseQueryByUsername", ReplyAction:="*")>  _
    Function UserAdviseQueryByUsername(ByVal request As VoiceBoxService.MainService.UserAdviseQueryByUsernameRequest) As VoiceBoxService.MainService.UserAdviseQueryByUsernameResponse
    
    ''' <summary>
    ''' Non-blocking start for UserAdviseQueryByUsername.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/UserAdviseQueryByUsername", ReplyAction:="*")>  _
    Function BeginUserAdviseQueryByUsername(ByVal request As VoiceBoxService.MainService.UserAdviseQueryByUsernameRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Collects the UserAdviseQueryByUsername reply for the matching IAsyncResult.
    ''' </summary>
    Function EndUserAdviseQueryByUsername(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UserAdviseQueryByUsernameResponse
    
    ''' <summary>
    ''' Blocking UserAdviseQueryByDate call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/UserAdviseQueryByDate", ReplyAction:="*")>  _
    Function UserAdviseQueryByDate(ByVal request As VoiceBoxService.MainService.UserAdviseQueryByDateRequest) As VoiceBoxService.MainService.UserAdviseQueryByDateResponse
    
    ''' <summary>
    ''' Async start of UserAdviseQueryByDate.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/UserAdviseQueryByDate", ReplyAction:="*")>  _
    Function BeginUserAdviseQueryByDate(ByVal request As VoiceBoxService.MainService.UserAdviseQueryByDateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes UserAdviseQueryByDate and returns its response wrapper.
    ''' </summary>
    Function EndUserAdviseQueryByDate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UserAdviseQueryByDateResponse
    
    ''' <summary>
    ''' Synchronous GetPlanetDataExport2Excel; any file content returned still has to fit within the
    ''' binding's maximum received message size.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetPlanetDataExport2Excel", ReplyAction:="*")>  _
    Function GetPlanetDataExport2Excel(ByVal request As VoiceBoxService.MainService.GetPlanetDataExport2ExcelRequest) As VoiceBoxService.MainService.GetPlanetDataExport2ExcelResponse
    
    ''' <summary>
    ''' Begin half of GetPlanetDataExport2Excel.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetPlanetDataExport2Excel", ReplyAction:="*")>  _
    Function BeginGetPlanetDataExport2Excel(ByVal request As VoiceBoxService.MainService.GetPlanetDataExport2ExcelRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetPlanetDataExport2Excel; a quota exceeded on the reply surfaces here as a
    ''' communication error.
    ''' </summary>
    Function EndGetPlanetDataExport2Excel(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetPlanetDataExport2ExcelResponse
    
    ''' <summary>
    ''' Blocking ExportOnlineFiveDataReportForZenriRen call, also bounded by the binding's received
    ''' message size.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ExportOnlineFiveDataReportForZenriRen", ReplyAction:="*")>  _
    Function ExportOnlineFiveDataReportForZenriRen(ByVal request As VoiceBoxService.MainService.ExportOnlineFiveDataReportForZenriRenRequest) As VoiceBoxService.MainService.ExportOnlineFiveDataReportForZenriRenResponse
    
    ''' <summary>
    ''' Async start of ExportOnlineFiveDataReportForZenriRen.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ExportOnlineFiveDataReportForZenriRen", ReplyAction:="*")>  _
    Function BeginExportOnlineFiveDataReportForZenriRen(ByVal request As VoiceBoxService.MainService.ExportOnlineFiveDataReportForZenriRenRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes ExportOnlineFiveDataReportForZenriRen for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndExportOnlineFiveDataReportForZenriRen(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.ExportOnlineFiveDataReportForZenriRenResponse
    
    ''' <summary>
    ''' Synchronous GetDriverListFromVehicle.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetDriverListFromVehicle", ReplyAction:="*")>  _
    Function GetDriverListFromVehicle(ByVal request As VoiceBoxService.MainService.GetDriverListFromVehicleRequest) As VoiceBoxService.MainService.GetDriverListFromVehicleResponse
    
    ''' <summary>
    ''' Non-blocking start for GetDriverListFromVehicle.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetDriverListFromVehicle", ReplyAction:="*")>  _
    Function BeginGetDriverListFromVehicle(ByVal request As VoiceBoxService.MainService.GetDriverListFromVehicleRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetDriverListFromVehicle and yields its response wrapper.
    ''' </summary>
    Function EndGetDriverListFromVehicle(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetDriverListFromVehicleResponse
    
    ''' <summary>
    ''' Blocking GetDriverList call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetDriverList", ReplyAction:="*")>  _
    Function GetDriverList(ByVal request As VoiceBoxService.MainService.GetDriverListRequest) As VoiceBoxService.MainService.GetDriverListResponse
    
    ''' <summary>
    ''' Async start for GetDriverList under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetDriverList", ReplyAction:="*")>  _
    Function BeginGetDriverList(ByVal request As VoiceBoxService.MainService.GetDriverListRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Finishes GetDriverList; name-paired with BeginGetDriverList.
    ''' </summary>
    Function EndGetDriverList(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetDriverListResponse
    
    ''' <summary>
    ''' Synchronous UpdateDriver.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/UpdateDriver", ReplyAction:="*")>  _
    Function UpdateDriver(ByVal request As VoiceBoxService.MainService.UpdateDriverRequest) As VoiceBoxService.MainService.UpdateDriverResponse
    
    ''' <summary>
    ''' Begins UpdateDriver asynchronously.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/UpdateDriver", ReplyAction:="*")>  _
    Function BeginUpdateDriver(ByVal request As VoiceBoxService.MainService.UpdateDriverRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes UpdateDriver and rethrows faults or timeouts.
    ''' </summary>
    Function EndUpdateDriver(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateDriverResponse
    
    ''' <summary>
    ''' Blocking DeleteDriverVehicle; a distinct Action from DeleteDriver even though one name
    ''' contains the other.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DeleteDriverVehicle", ReplyAction:="*")>  _
    Function DeleteDriverVehicle(ByVal request As VoiceBoxService.MainService.DeleteDriverVehicleRequest) As VoiceBoxService.MainService.DeleteDriverVehicleResponse
    
    ''' <summary>
    ''' Async start of DeleteDriverVehicle.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/DeleteDriverVehicle", ReplyAction:="*")>  _
    Function BeginDeleteDriverVehicle(ByVal request As VoiceBoxService.MainService.DeleteDriverVehicleRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends DeleteDriverVehicle for the matching IAsyncResult.
    ''' </summary>
    Function EndDeleteDriverVehicle(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DeleteDriverVehicleResponse
    
    ''' <summary>
    ''' Synchronous DeleteDriver.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DeleteDriver", ReplyAction:="*")>  _
    Function DeleteDriver(ByVal request As VoiceBoxService.MainService.DeleteDriverRequest) As VoiceBoxService.MainService.DeleteDriverResponse
    
    ''' <summary>
    ''' Non-blocking start for DeleteDriver.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/DeleteDriver", ReplyAction:="*")>  _
    Function BeginDeleteDriver(ByVal request As VoiceBoxService.MainService.DeleteDriverRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes DeleteDriver; blocks while the reply is pending.
    ''' </summary>
    Function EndDeleteDriver(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DeleteDriverResponse
    
    ''' <summary>
    ''' Blocking AddDriver call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/AddDriver", ReplyAction:="*")>  _
    Function AddDriver(ByVal request As VoiceBoxService.MainService.AddDriverRequest) As VoiceBoxService.MainService.AddDriverResponse
    
    ''' <summary>
    ''' Async start for AddDriver.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/AddDriver", ReplyAction:="*")>  _
    Function BeginAddDriver(ByVal request As VoiceBoxService.MainService.AddDriverRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends AddDriver and returns its response wrapper.
    ''' </summary>
    Function EndAddDriver(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.AddDriverResponse
    
    ''' <summary>
    ''' Synchronous AddDriverWithVehicleForZenriRen.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/AddDriverWithVehicleForZenriRen", ReplyAction:="*")>  _
    Function AddDriverWithVehicleForZenriRen(ByVal request As VoiceBoxService.MainService.AddDriverWithVehicleForZenriRenRequest) As VoiceBoxService.MainService.AddDriverWithVehicleForZenriRenResponse
    
    ''' <summary>
    ''' Begin half of AddDriverWithVehicleForZenriRen.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/AddDriverWithVehicleForZenriRen", ReplyAction:="*")>  _
    Function BeginAddDriverWithVehicleForZenriRen(ByVal request As VoiceBoxService.MainService.AddDriverWithVehicleForZenriRenRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes AddDriverWithVehicleForZenriRen; call once per Begin.
    ''' </summary>
    Function EndAddDriverWithVehicleForZenriRen(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.AddDriverWithVehicleForZenriRenResponse
    
    ''' <summary>
    ''' Blocking UpdateDriverVehicleLinkFromVehicle call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/UpdateDriverVehicleLinkFromVehicle", ReplyAction:="*")>  _
    Function UpdateDriverVehicleLinkFromVehicle(ByVal request As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleRequest) As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleResponse
    
    ''' <summary>
    ''' Async start of UpdateDriverVehicleLinkFromVehicle under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/UpdateDriverVehicleLinkFromVehicle", ReplyAction:="*")>  _
    Function BeginUpdateDriverVehicleLinkFromVehicle(ByVal request As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Finishes UpdateDriverVehicleLinkFromVehicle and rethrows any failure.
    ''' </summary>
    Function EndUpdateDriverVehicleLinkFromVehicle(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleResponse
    
    ''' <summary>
    ''' Synchronous UpdateDriverVehicleLinkFromVehicleReginfo; its Action extends the previous
    ''' literal but is matched as a separate operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/UpdateDriverVehicleLinkFromVehicleReginfo", ReplyAction:="*")>  _
    Function UpdateDriverVehicleLinkFromVehicleReginfo(ByVal request As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleReginfoRequest) As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleReginfoResponse
    
    ''' <summary>
    ''' Non-blocking start for UpdateDriverVehicleLinkFromVehicleReginfo.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/UpdateDriverVehicleLinkFromVehicleReginfo", ReplyAction:="*")>  _
    Function BeginUpdateDriverVehicleLinkFromVehicleReginfo(ByVal request As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleReginfoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends UpdateDriverVehicleLinkFromVehicleReginfo for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndUpdateDriverVehicleLinkFromVehicleReginfo(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleReginfoResponse
    
    ''' <summary>
    ''' Blocking GetVehicleInfoByCsnVnoLike call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetVehicleInfoByCsnVnoLike", ReplyAction:="*")>  _
    Function GetVehicleInfoByCsnVnoLike(ByVal request As VoiceBoxService.MainService.GetVehicleInfoByCsnVnoLikeRequest) As VoiceBoxService.MainService.GetVehicleInfoByCsnVnoLikeResponse
    
    ''' <summary>
    ''' Async start for GetVehicleInfoByCsnVnoLike.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetVehicleInfoByCsnVnoLike", ReplyAction:="*")>  _
    Function BeginGetVehicleInfoByCsnVnoLike(ByVal request As VoiceBoxService.MainService.GetVehicleInfoByCsnVnoLikeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetVehicleInfoByCsnVnoLike and yields its response wrapper.
    ''' </summary>
    Function EndGetVehicleInfoByCsnVnoLike(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetVehicleInfoByCsnVnoLikeResponse
    
    ''' <summary>
    ''' Synchronous GetVehicleInfoByVnoLike.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetVehicleInfoByVnoLike", ReplyAction:="*")>  _
    Function GetVehicleInfoByVnoLike(ByVal request As VoiceBoxService.MainService.GetVehicleInfoByVnoLikeRequest) As VoiceBoxService.MainService.GetVehicleInfoByVnoLikeResponse
    
    ''' <summary>
    ''' Begins GetVehicleInfoByVnoLike and returns immediately.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetVehicleInfoByVnoLike", ReplyAction:="*")>  _
    Function BeginGetVehicleInfoByVnoLike(ByVal request As VoiceBoxService.MainService.GetVehicleInfoByVnoLikeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetVehicleInfoByVnoLike; blocks if still pending.
    ''' </summary>
    Function EndGetVehicleInfoByVnoLike(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetVehicleInfoByVnoLikeResponse
    
    ''' <summary>
    ''' Blocking InfopointAdd call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/InfopointAdd", ReplyAction:="*")>  _
    Function InfopointAdd(ByVal request As VoiceBoxService.MainService.InfopointAddRequest) As VoiceBoxService.MainService.InfopointAddResponse
    
    ''' <summary>
    ''' Async start of InfopointAdd.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/InfopointAdd", ReplyAction:="*")>  _
    Function BeginInfopointAdd(ByVal request As VoiceBoxService.MainService.InfopointAddRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes InfopointAdd; name-paired with its Begin method.
    ''' </summary>
    Function EndInfopointAdd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.InfopointAddResponse
    
    ''' <summary>
    ''' Synchronous InfopointModify.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/InfopointModify", ReplyAction:="*")>  _
    Function InfopointModify(ByVal request As VoiceBoxService.MainService.InfopointModifyRequest) As VoiceBoxService.MainService.InfopointModifyResponse
    
    ''' <summary>
    ''' Non-blocking start for InfopointModify under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/InfopointModify", ReplyAction:="*")>  _
    Function BeginInfopointModify(ByVal request As VoiceBoxService.MainService.InfopointModifyRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends InfopointModify and rethrows faults or timeouts.
    ''' </summary>
    Function EndInfopointModify(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.InfopointModifyResponse
    
    ''' <summary>
    ''' Blocking InfopointDelete call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/InfopointDelete", ReplyAction:="*")>  _
    Function InfopointDelete(ByVal request As VoiceBoxService.MainService.InfopointDeleteRequest) As VoiceBoxService.MainService.InfopointDeleteResponse
    
    ''' <summary>
    ''' Async start for InfopointDelete.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/InfopointDelete", ReplyAction:="*")>  _
    Function BeginInfopointDelete(ByVal request As VoiceBoxService.MainService.InfopointDeleteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes InfopointDelete for the matching IAsyncResult.
    ''' </summary>
    Function EndInfopointDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.InfopointDeleteResponse
    
    ''' <summary>
    ''' Synchronous InfopointQueryByBianHao.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/InfopointQueryByBianHao", ReplyAction:="*")>  _
    Function InfopointQueryByBianHao(ByVal request As VoiceBoxService.MainService.InfopointQueryByBianHaoRequest) As VoiceBoxService.MainService.InfopointQueryByBianHaoResponse
    
    ''' <summary>
    ''' Begin half of InfopointQueryByBianHao.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/InfopointQueryByBianHao", ReplyAction:="*")>  _
    Function BeginInfopointQueryByBianHao(ByVal request As VoiceBoxService.MainService.InfopointQueryByBianHaoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends InfopointQueryByBianHao and yields its response wrapper.
    ''' </summary>
    Function EndInfopointQueryByBianHao(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.InfopointQueryByBianHaoResponse
    
    ''' <summary>
    ''' Blocking TEnumsQuery call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TEnumsQuery", ReplyAction:="*")>  _
    Function TEnumsQuery(ByVal request As VoiceBoxService.MainService.TEnumsQueryRequest) As VoiceBoxService.MainService.TEnumsQueryResponse
    
    ''' <summary>
    ''' Async start of TEnumsQuery.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TEnumsQuery", ReplyAction:="*")>  _
    Function BeginTEnumsQuery(ByVal request As VoiceBoxService.MainService.TEnumsQueryRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes TEnumsQuery; call exactly once per Begin.
    ''' </summary>
    Function EndTEnumsQuery(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TEnumsQueryResponse
    
    ''' <summary>
    ''' Synchronous TEnumsAdd.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TEnumsAdd", ReplyAction:="*")>  _
    Function TEnumsAdd(ByVal request As VoiceBoxService.MainService.TEnumsAddRequest) As VoiceBoxService.MainService.TEnumsAddResponse
    
    ''' <summary>
    ''' Non-blocking start for TEnumsAdd.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TEnumsAdd", ReplyAction:="*")>  _
    Function BeginTEnumsAdd(ByVal request As VoiceBoxService.MainService.TEnumsAddRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends TEnumsAdd and rethrows any failure from the exchange.
    ''' </summary>
    Function EndTEnumsAdd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TEnumsAddResponse
    
    ''' <summary>
    ''' Blocking TEnumsModify call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TEnumsModify", ReplyAction:="*")>  _
    Function TEnumsModify(ByVal request As VoiceBoxService.MainService.TEnumsModifyRequest) As VoiceBoxService.MainService.TEnumsModifyResponse
    
    ''' <summary>
    ''' Async start for TEnumsModify under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TEnumsModify", ReplyAction:="*")>  _
    Function BeginTEnumsModify(ByVal request As VoiceBoxService.MainService.TEnumsModifyRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Finishes TEnumsModify for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndTEnumsModify(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TEnumsModifyResponse
    
    ''' <summary>
    ''' Synchronous TEnumsDelete.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TEnumsDelete", ReplyAction:="*")>  _
    Function TEnumsDelete(ByVal request As VoiceBoxService.MainService.TEnumsDeleteRequest) As VoiceBoxService.MainService.TEnumsDeleteResponse
    
    ''' <summary>
    ''' Begins TEnumsDelete asynchronously.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TEnumsDelete", ReplyAction:="*")>  _
    Function BeginTEnumsDelete(ByVal request As VoiceBoxService.MainService.TEnumsDeleteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes TEnumsDelete and yields its response wrapper.
    ''' </summary>
    Function EndTEnumsDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.TEnumsDeleteResponse
    
    ''' <summary>
    ''' Blocking GetVehicleRegInfoByVnoLike call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetVehicleRegInfoByVnoLike", ReplyAction:="*")>  _
    Function GetVehicleRegInfoByVnoLike(ByVal request As VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeRequest) As VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeResponse
    
    ''' <summary>
    ''' Async start of GetVehicleRegInfoByVnoLike.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetVehicleRegInfoByVnoLike", ReplyAction:="*")>  _
    Function BeginGetVehicleRegInfoByVnoLike(ByVal request As VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetVehicleRegInfoByVnoLike; blocks while pending.
    ''' </summary>
    Function EndGetVehicleRegInfoByVnoLike(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeResponse
    
    ''' <summary>
    ''' Synchronous GetVehicleRegInfoByVnoLikeForZenriRen, a separate Action from the plain VnoLike
    ''' operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetVehicleRegInfoByVnoLikeForZenriRen", ReplyAction:="*")>  _
    Function GetVehicleRegInfoByVnoLikeForZenriRen(ByVal request As VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeForZenriRenRequest) As VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeForZenriRenResponse
    
    ''' <summary>
    ''' Non-blocking start for GetVehicleRegInfoByVnoLikeForZenriRen.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetVehicleRegInfoByVnoLikeForZenriRen", ReplyAction:="*")>  _
    Function BeginGetVehicleRegInfoByVnoLikeForZenriRen(ByVal request As VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeForZenriRenRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetVehicleRegInfoByVnoLikeForZenriRen; name-paired with its Begin.
    ''' </summary>
    Function EndGetVehicleRegInfoByVnoLikeForZenriRen(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetVehicleRegInfoByVnoLikeForZenriRenResponse
    
    ''' <summary>
    ''' Blocking GetVehicleRegInfoByVno call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetVehicleRegInfoByVno", ReplyAction:="*")>  _
    Function GetVehicleRegInfoByVno(ByVal request As VoiceBoxService.MainService.GetVehicleRegInfoByVnoRequest) As VoiceBoxService.MainService.GetVehicleRegInfoByVnoResponse
    
    ''' <summary>
    ''' Async start for GetVehicleRegInfoByVno.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetVehicleRegInfoByVno", ReplyAction:="*")>  _
    Function BeginGetVehicleRegInfoByVno(ByVal request As VoiceBoxService.MainService.GetVehicleRegInfoByVnoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetVehicleRegInfoByVno and returns its response wrapper.
    ''' </summary>
    Function EndGetVehicleRegInfoByVno(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetVehicleRegInfoByVnoResponse
    
    ''' <summary>
    ''' Synchronous GetVehicleRegInfoListByCentersn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetVehicleRegInfoListByCentersn", ReplyAction:="*")>  _
    Function GetVehicleRegInfoListByCentersn(ByVal request As VoiceBoxService.MainService.GetVehicleRegInfoListByCentersnRequest) As VoiceBoxService.MainService.GetVehicleRegInfoListByCentersnResponse
    
    ''' <summary>
    ''' Begin half of GetVehicleRegInfoListByCentersn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetVehicleRegInfoListByCentersn", ReplyAction:="*")>  _
    Function BeginGetVehicleRegInfoListByCentersn(ByVal request As VoiceBoxService.MainService.GetVehicleRegInfoListByCentersnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetVehicleRegInfoListByCentersn and rethrows any failure.
    ''' </summary>
    Function EndGetVehicleRegInfoListByCentersn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetVehicleRegInfoListByCentersnResponse
    
    ''' <summary>
    ''' Blocking GetAllVehicleRegInfoNoZipPublic; a large reply is bounded by the binding's received
    ''' message size.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetAllVehicleRegInfoNoZipPublic", ReplyAction:="*")>  _
    Function GetAllVehicleRegInfoNoZipPublic(ByVal request As VoiceBoxService.MainService.GetAllVehicleRegInfoNoZipPublicRequest) As VoiceBoxService.MainService.GetAllVehicleRegInfoNoZipPublicResponse
    
    ''' <summary>
    ''' Async start of GetAllVehicleRegInfoNoZipPublic.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetAllVehicleRegInfoNoZipPublic", ReplyAction:="*")>  _
    Function BeginGetAllVehicleRegInfoNoZipPublic(ByVal request As VoiceBoxService.MainService.GetAllVehicleRegInfoNoZipPublicRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetAllVehicleRegInfoNoZipPublic for the matching IAsyncResult.
    ''' </summary>
    Function EndGetAllVehicleRegInfoNoZipPublic(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetAllVehicleRegInfoNoZipPublicResponse
    
    ''' <summary>
    ''' Synchronous VehicleRegInfoInsert.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/VehicleRegInfoInsert", ReplyAction:="*")>  _
    Function VehicleRegInfoInsert(ByVal request As VoiceBoxService.MainService.VehicleRegInfoInsertRequest) As VoiceBoxService.MainService.VehicleRegInfoInsertResponse
    
    ''' <summary>
    ''' Non-blocking start for VehicleRegInfoInsert under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/VehicleRegInfoInsert", ReplyAction:="*")>  _
    Function BeginVehicleRegInfoInsert(ByVal request As VoiceBoxService.MainService.VehicleRegInfoInsertRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes VehicleRegInfoInsert; call once per Begin.
    ''' </summary>
    Function EndVehicleRegInfoInsert(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.VehicleRegInfoInsertResponse
    
    ''' <summary>
    ''' Blocking VehicleRegInfoUpdate call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/VehicleRegInfoUpdate", ReplyAction:="*")>  _
    Function VehicleRegInfoUpdate(ByVal request As VoiceBoxService.MainService.VehicleRegInfoUpdateRequest) As VoiceBoxService.MainService.VehicleRegInfoUpdateResponse
    
    ''' <summary>
    ''' Async start for VehicleRegInfoUpdate.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/VehicleRegInfoUpdate", ReplyAction:="*")>  _
    Function BeginVehicleRegInfoUpdate(ByVal request As VoiceBoxService.MainService.VehicleRegInfoUpdateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends VehicleRegInfoUpdate and yields its response wrapper.
    ''' </summary>
    Function EndVehicleRegInfoUpdate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.VehicleRegInfoUpdateResponse
    
    ''' <summary>
    ''' Synchronous VehicleRegInfoDelete.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/VehicleRegInfoDelete", ReplyAction:="*")>  _
    Function VehicleRegInfoDelete(ByVal request As VoiceBoxService.MainService.VehicleRegInfoDeleteRequest) As VoiceBoxService.MainService.VehicleRegInfoDeleteResponse
    
    ''' <summary>
    ''' Begins VehicleRegInfoDelete and returns at once.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/VehicleRegInfoDelete", ReplyAction:="*")>  _
    Function BeginVehicleRegInfoDelete(ByVal request As VoiceBoxService.MainService.VehicleRegInfoDeleteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes VehicleRegInfoDelete; blocks if called before completion.
    ''' </summary>
    Function EndVehicleRegInfoDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.VehicleRegInfoDeleteResponse
    
    ''' <summary>
    ''' Blocking GetAccAlertSetByTerminalid call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetAccAlertSetByTerminalid", ReplyAction:="*")>  _
    Function GetAccAlertSetByTerminalid(ByVal request As VoiceBoxService.MainService.GetAccAlertSetByTerminalidRequest) As VoiceBoxService.MainService.GetAccAlertSetByTerminalidResponse
    
    ''' <summary>
    ''' Async start of GetAccAlertSetByTerminalid.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetAccAlertSetByTerminalid", ReplyAction:="*")>  _
    Function BeginGetAccAlertSetByTerminalid(ByVal request As VoiceBoxService.MainService.GetAccAlertSetByTerminalidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetAccAlertSetByTerminalid and rethrows faults or timeouts.
    ''' </summary>
    Function EndGetAccAlertSetByTerminalid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetAccAlertSetByTerminalidResponse
    
    ''' <summary>
    ''' Synchronous AddFiveDataWithDetail.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/AddFiveDataWithDetail", ReplyAction:="*")>  _
    Function AddFiveDataWithDetail(ByVal request As VoiceBoxService.MainService.AddFiveDataWithDetailRequest) As VoiceBoxService.MainService.AddFiveDataWithDetailResponse
    
    ''' <summary>
    ''' Non-blocking start for AddFiveDataWithDetail.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/AddFiveDataWithDetail", ReplyAction:="*")>  _
    Function BeginAddFiveDataWithDetail(ByVal request As VoiceBoxService.MainService.AddFiveDataWithDetailRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes AddFiveDataWithDetail for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndAddFiveDataWithDetail(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.AddFiveDataWithDetailResponse
    
    ''' <summary>
    ''' Blocking UpdateFiveDataWithDetailByID call; the Action literal spells ByID in capitals,
    ''' exactly as the server expects.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/UpdateFiveDataWithDetailByID", ReplyAction:="*")>  _
    Function UpdateFiveDataWithDetailByID(ByVal request As VoiceBoxService.MainService.UpdateFiveDataWithDetailByIDRequest) As VoiceBoxService.MainService.UpdateFiveDataWithDetailByIDResponse
    
    ''' <summary>
    ''' Async start for UpdateFiveDataWithDetailByID under the same literal.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/UpdateFiveDataWithDetailByID", ReplyAction:="*")>  _
    Function BeginUpdateFiveDataWithDetailByID(ByVal request As VoiceBoxService.MainService.UpdateFiveDataWithDetailByIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends UpdateFiveDataWithDetailByID and returns its response wrapper.
    ''' </summary>
    Function EndUpdateFiveDataWithDetailByID(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateFiveDataWithDetailByIDResponse
    
    ''' <summary>
    ''' Synchronous DeleteFiveDataByID.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DeleteFiveDataByID", ReplyAction:="*")>  _
    Function DeleteFiveDataByID(ByVal request As VoiceBoxService.MainService.DeleteFiveDataByIDRequest) As VoiceBoxService.MainService.DeleteFiveDataByIDResponse
    
    ''' <summary>
    ''' Begin half of DeleteFiveDataByID.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/DeleteFiveDataByID", ReplyAction:="*")>  _
    Function BeginDeleteFiveDataByID(ByVal request As VoiceBoxService.MainService.DeleteFiveDataByIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes DeleteFiveDataByID; name-paired with its Begin method.
    ''' </summary>
    Function EndDeleteFiveDataByID(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DeleteFiveDataByIDResponse
    
    ''' <summary>
    ''' Blocking GetFiveDataByID call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetFiveDataByID", ReplyAction:="*")>  _
    Function GetFiveDataByID(ByVal request As VoiceBoxService.MainService.GetFiveDataByIDRequest) As VoiceBoxService.MainService.GetFiveDataByIDResponse
    
    ''' <summary>
    ''' Async start of GetFiveDataByID.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetFiveDataByID", ReplyAction:="*")>  _
    Function BeginGetFiveDataByID(ByVal request As VoiceBoxService.MainService.GetFiveDataByIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetFiveDataByID; blocks while the reply is pending.
    ''' </summary>
    Function EndGetFiveDataByID(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetFiveDataByIDResponse
    
    ''' <summary>
    ''' Synchronous GetFiveDataBySearchType.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetFiveDataBySearchType", ReplyAction:="*")>  _
    Function GetFiveDataBySearchType(ByVal request As VoiceBoxService.MainService.GetFiveDataBySearchTypeRequest) As VoiceBoxService.MainService.GetFiveDataBySearchTypeResponse
    
    ''' <summary>
    ''' Non-blocking start for GetFiveDataBySearchType.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetFiveDataBySearchType", ReplyAction:="*")>  _
    Function BeginGetFiveDataBySearchType(ByVal request As VoiceBoxService.MainService.GetFiveDataBySearchTypeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetFiveDataBySearchType and yields its response wrapper.
    ''' </summary>
    Function EndGetFiveDataBySearchType(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetFiveDataBySearchTypeResponse
    
    ''' <summary>
    ''' Blocking GetFiveDataByDocNumDuiChang call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetFiveDataByDocNumDuiChang", ReplyAction:="*")>  _
    Function GetFiveDataByDocNumDuiChang(ByVal request As VoiceBoxService.MainService.GetFiveDataByDocNumDuiChangRequest) As VoiceBoxService.MainService.GetFiveDataByDocNumDuiChangResponse
    
    ''' <summary>
    ''' Async start for GetFiveDataByDocNumDuiChang under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetFiveDataByDocNumDuiChang", ReplyAction:="*")>  _
    Function BeginGetFiveDataByDocNumDuiChang(ByVal request As VoiceBoxService.MainService.GetFiveDataByDocNumDuiChangRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetFiveDataByDocNumDuiChang and rethrows any failure.
    ''' </summary>
    Function EndGetFiveDataByDocNumDuiChang(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetFiveDataByDocNumDuiChangResponse
    
    ''' <summary>
    ''' Synchronous GetFiveDataByDocNumProject.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetFiveDataByDocNumProject", ReplyAction:="*")>  _
    Function GetFiveDataByDocNumProject(ByVal request As VoiceBoxService.MainService.GetFiveDataByDocNumProjectRequest) As VoiceBoxService.MainService.GetFiveDataByDocNumProjectResponse
    
    ''' <summary>
    ''' Begins GetFiveDataByDocNumProject asynchronously.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetFiveDataByDocNumProject", ReplyAction:="*")>  _
    Function BeginGetFiveDataByDocNumProject(ByVal request As VoiceBoxService.MainService.GetFiveDataByDocNumProjectRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetFiveDataByDocNumProject for the matching IAsyncResult.
    ''' </summary>
    Function EndGetFiveDataByDocNumProject(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetFiveDataByDocNumProjectResponse
    
    ''' <summary>
    ''' Blocking GetSignedFailedFiveDataListByOa call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetSignedFailedFiveDataListByOa", ReplyAction:="*")>  _
    Function GetSignedFailedFiveDataListByOa(ByVal request As VoiceBoxService.MainService.GetSignedFailedFiveDataListByOaRequest) As VoiceBoxService.MainService.GetSignedFailedFiveDataListByOaResponse
    
    ''' <summary>
    ''' Async start of GetSignedFailedFiveDataListByOa.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetSignedFailedFiveDataListByOa", ReplyAction:="*")>  _
    Function BeginGetSignedFailedFiveDataListByOa(ByVal request As VoiceBoxService.MainService.GetSignedFailedFiveDataListByOaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetSignedFailedFiveDataListByOa; call once per Begin.
    ''' </summary>
    Function EndGetSignedFailedFiveDataListByOa(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetSignedFailedFiveDataListByOaResponse
    
    ''' <summary>
    ''' Synchronous GetFiveDataByDocNumForTrack.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetFiveDataByDocNumForTrack", ReplyAction:="*")>  _
    Function GetFiveDataByDocNumForTrack(ByVal request As VoiceBoxService.MainService.GetFiveDataByDocNumForTrackRequest) As VoiceBoxService.MainService.GetFiveDataByDocNumForTrackResponse
    
    ''' <summary>
    ''' Non-blocking start for GetFiveDataByDocNumForTrack.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetFiveDataByDocNumForTrack", ReplyAction:="*")>  _
    Function BeginGetFiveDataByDocNumForTrack(ByVal request As VoiceBoxService.MainService.GetFiveDataByDocNumForTrackRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetFiveDataByDocNumForTrack and returns its response wrapper.
    ''' </summary>
    Function EndGetFiveDataByDocNumForTrack(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetFiveDataByDocNumForTrackResponse
    
    ''' <summary>
    ''' Blocking GetLastPlanetDataByTid call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetLastPlanetDataByTid", ReplyAction:="*")>  _
    Function GetLastPlanetDataByTid(ByVal request As VoiceBoxService.MainService.GetLastPlanetDataByTidRequest) As VoiceBoxService.MainService.GetLastPlanetDataByTidResponse
    
    ''' <summary>
    ''' Async start for GetLastPlanetDataByTid.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetLastPlanetDataByTid", ReplyAction:="*")>  _
    Function BeginGetLastPlanetDataByTid(ByVal request As VoiceBoxService.MainService.GetLastPlanetDataByTidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetLastPlanetDataByTid; name-paired with its Begin.
    ''' </summary>
    Function EndGetLastPlanetDataByTid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetLastPlanetDataByTidResponse
    
    ''' <summary>
    ''' Synchronous GetFiveDataByDocNum; its Action is a prefix of the DuiChang, Project and
    ''' ForTrack variants but is matched exactly, as its own operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetFiveDataByDocNum", ReplyAction:="*")>  _
    Function GetFiveDataByDocNum(ByVal request As VoiceBoxService.MainService.GetFiveDataByDocNumRequest) As VoiceBoxService.MainService.GetFiveDataByDocNumResponse
    
    ''' <summary>
    ''' Begin half of GetFiveDataByDocNum.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetFiveDataByDocNum", ReplyAction:="*")>  _
    Function BeginGetFiveDataByDocNum(ByVal request As VoiceBoxService.MainService.GetFiveDataByDocNumRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetFiveDataByDocNum and rethrows faults or timeouts.
    ''' </summary>
    Function EndGetFiveDataByDocNum(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetFiveDataByDocNumResponse
    
    ''' <summary>
    ''' Blocking GetFiveDataByProjName call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetFiveDataByProjName", ReplyAction:="*")>  _
    Function GetFiveDataByProjName(ByVal request As VoiceBoxService.MainService.GetFiveDataByProjNameRequest) As VoiceBoxService.MainService.GetFiveDataByProjNameResponse
    
    ''' <summary>
    ''' Async start of GetFiveDataByProjName.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetFiveDataByProjName", ReplyAction:="*")>  _
    Function BeginGetFiveDataByProjName(ByVal request As VoiceBoxService.MainService.GetFiveDataByProjNameRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetFiveDataByProjName for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndGetFiveDataByProjName(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetFiveDataByProjNameResponse
    
    ''' <summary>
    ''' Synchronous GetFiveDataByTID; the Action uses capital TID, unlike several other operations
    ''' that write Tid.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetFiveDataByTID", ReplyAction:="*")>  _
    Function GetFiveDataByTID(ByVal request As VoiceBoxService.MainService.GetFiveDataByTIDRequest) As VoiceBoxService.MainService.GetFiveDataByTIDResponse
    
    ''' <summary>
    ''' Non-blocking start for GetFiveDataByTID under the same literal.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetFiveDataByTID", ReplyAction:="*")>  _
    Function BeginGetFiveDataByTID(ByVal request As VoiceBoxService.MainService.GetFiveDataByTIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetFiveDataByTID and yields its response wrapper.
    ''' </summary>
    Function EndGetFiveDataByTID(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetFiveDataByTIDResponse
    
    ''' <summary>
    ''' Blocking GetFiveDataByDate call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetFiveDataByDate", ReplyAction:="*")>  _
    Function GetFiveDataByDate(ByVal request As VoiceBoxService.MainService.GetFiveDataByDateRequest) As VoiceBoxService.MainService.GetFiveDataByDateResponse
    
    ''' <summary>
    ''' Async start for GetFiveDataByDate.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetFiveDataByDate", ReplyAction:="*")>  _
    Function BeginGetFiveDataByDate(ByVal request As VoiceBoxService.MainService.GetFiveDataByDateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetFiveDataByDate; blocks if still pending.
    ''' </summary>
    Function EndGetFiveDataByDate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetFiveDataByDateResponse
    
    ''' <summary>
    ''' Synchronous GetDistanceTipsLogByDate.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetDistanceTipsLogByDate", ReplyAction:="*")>  _
    Function GetDistanceTipsLogByDate(ByVal request As VoiceBoxService.MainService.GetDistanceTipsLogByDateRequest) As VoiceBoxService.MainService.GetDistanceTipsLogByDateResponse
    
    ''' <summary>
    ''' Begins GetDistanceTipsLogByDate and returns immediately.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetDistanceTipsLogByDate", ReplyAction:="*")>  _
    Function BeginGetDistanceTipsLogByDate(ByVal request As VoiceBoxService.MainService.GetDistanceTipsLogByDateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetDistanceTipsLogByDate and rethrows any failure.
    ''' </summary>
    Function EndGetDistanceTipsLogByDate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetDistanceTipsLogByDateResponse
    
    ''' <summary>
    ''' Blocking GetDistanceTipsLogNoBatchByCsn call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetDistanceTipsLogNoBatchByCsn", ReplyAction:="*")>  _
    Function GetDistanceTipsLogNoBatchByCsn(ByVal request As VoiceBoxService.MainService.GetDistanceTipsLogNoBatchByCsnRequest) As VoiceBoxService.MainService.GetDistanceTipsLogNoBatchByCsnResponse
    
    ''' <summary>
    ''' Async start of GetDistanceTipsLogNoBatchByCsn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetDistanceTipsLogNoBatchByCsn", ReplyAction:="*")>  _
    Function BeginGetDistanceTipsLogNoBatchByCsn(ByVal request As VoiceBoxService.MainService.GetDistanceTipsLogNoBatchByCsnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetDistanceTipsLogNoBatchByCsn for the matching IAsyncResult.
    ''' </summary>
    Function EndGetDistanceTipsLogNoBatchByCsn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetDistanceTipsLogNoBatchByCsnResponse
    
    ''' <summary>
    ''' Synchronous DistanceTipsRefreshByCsn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DistanceTipsRefreshByCsn", ReplyAction:="*")>  _
    Function DistanceTipsRefreshByCsn(ByVal request As VoiceBoxService.MainService.DistanceTipsRefreshByCsnRequest) As VoiceBoxService.MainService.DistanceTipsRefreshByCsnResponse
    
    ''' <summary>
    ''' Non-blocking start for DistanceTipsRefreshByCsn under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/DistanceTipsRefreshByCsn", ReplyAction:="*")>  _
    Function BeginDistanceTipsRefreshByCsn(ByVal request As VoiceBoxService.MainService.DistanceTipsRefreshByCsnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes DistanceTipsRefreshByCsn; call exactly once per Begin.
    ''' </summary>
    Function EndDistanceTipsRefreshByCsn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DistanceTipsRefreshByCsnResponse
    
    ''' <summary>
    ''' Blocking DistanceTipsUpdate call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DistanceTipsUpdate", ReplyAction:="*")>  _
    Function DistanceTipsUpdate(ByVal request As VoiceBoxService.MainService.DistanceTipsUpdateRequest) As VoiceBoxService.MainService.DistanceTipsUpdateResponse
    
    ''' <summary>
    ''' Async start for DistanceTipsUpdate.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/DistanceTipsUpdate", ReplyAction:="*")>  _
    Function BeginDistanceTipsUpdate(ByVal request As VoiceBoxService.MainService.DistanceTipsUpdateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends DistanceTipsUpdate and returns its response wrapper.
    ''' </summary>
    Function EndDistanceTipsUpdate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DistanceTipsUpdateResponse
    
    ''' <summary>
    ''' Synchronous DistanceTipsAdd.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DistanceTipsAdd", ReplyAction:="*")>  _
    Function DistanceTipsAdd(ByVal request As VoiceBoxService.MainService.DistanceTipsAddRequest) As VoiceBoxService.MainService.DistanceTipsAddResponse
    
    ''' <summary>
    ''' Begin half of DistanceTipsAdd.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/DistanceTipsAdd", ReplyAction:="*")>  _
    Function BeginDistanceTipsAdd(ByVal request As VoiceBoxService.MainService.DistanceTipsAddRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes DistanceTipsAdd; name-paired with its Begin method.
    ''' </summary>
    Function EndDistanceTipsAdd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DistanceTipsAddResponse
    
    ''' <summary>
    ''' Blocking DistanceTipsDelete call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DistanceTipsDelete", ReplyAction:="*")>  _
    Function DistanceTipsDelete(ByVal request As VoiceBoxService.MainService.DistanceTipsDeleteRequest) As VoiceBoxService.MainService.DistanceTipsDeleteResponse
    
    ''' <summary>
    ''' Async start of DistanceTipsDelete.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/DistanceTipsDelete", ReplyAction:="*")>  _
    Function BeginDistanceTipsDelete(ByVal request As VoiceBoxService.MainService.DistanceTipsDeleteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends DistanceTipsDelete; faults and timeouts are rethrown here.
    ''' </summary>
    Function EndDistanceTipsDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DistanceTipsDeleteResponse
    
    ''' <summary>
    ''' Synchronous GetMessagesByTid.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetMessagesByTid", ReplyAction:="*")>  _
    Function GetMessagesByTid(ByVal request As VoiceBoxService.MainService.GetMessagesByTidRequest) As VoiceBoxService.MainService.GetMessagesByTidResponse
    
    ''' <summary>
    ''' Non-blocking start for GetMessagesByTid.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetMessagesByTid", ReplyAction:="*")>  _
    Function BeginGetMessagesByTid(ByVal request As VoiceBoxService.MainService.GetMessagesByTidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetMessagesByTid for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndGetMessagesByTid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetMessagesByTidResponse
    
    ''' <summary>
    ''' Blocking UpdateGrouping call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/UpdateGrouping", ReplyAction:="*")>  _
    Function UpdateGrouping(ByVal request As VoiceBoxService.MainService.UpdateGroupingRequest) As VoiceBoxService.MainService.UpdateGroupingResponse
    
    ''' <summary>
    ''' Async start for UpdateGrouping under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/UpdateGrouping", ReplyAction:="*")>  _
    Function BeginUpdateGrouping(ByVal request As VoiceBoxService.MainService.UpdateGroupingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends UpdateGrouping and yields its response wrapper.
    ''' </summary>
    Function EndUpdateGrouping(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateGroupingResponse
    
    ''' <summary>
    ''' Synchronous BatchVehicleRegInfoImport; the whole batch travels in one request message, so
    ''' message size quotas apply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/BatchVehicleRegInfoImport", ReplyAction:="*")>  _
    Function BatchVehicleRegInfoImport(ByVal request As VoiceBoxService.MainService.BatchVehicleRegInfoImportRequest) As VoiceBoxService.MainService.BatchVehicleRegInfoImportResponse
    
    ''' <summary>
    ''' Begins BatchVehicleRegInfoImport asynchronously.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/BatchVehicleRegInfoImport", ReplyAction:="*")>  _
    Function BeginBatchVehicleRegInfoImport(ByVal request As VoiceBoxService.MainService.BatchVehicleRegInfoImportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes BatchVehicleRegInfoImport; a quota or timeout failure surfaces here.
    ''' </summary>
    Function EndBatchVehicleRegInfoImport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.BatchVehicleRegInfoImportResponse
    
    ''' <summary>
    ''' Blocking BatchVehicleInfoImport call, also sent as a single request message.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/BatchVehicleInfoImport", ReplyAction:="*")>  _
    Function BatchVehicleInfoImport(ByVal request As VoiceBoxService.MainService.BatchVehicleInfoImportRequest) As VoiceBoxService.MainService.BatchVehicleInfoImportResponse
    
    ''' <summary>
    ''' Async start of BatchVehicleInfoImport.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/BatchVehicleInfoImport", ReplyAction:="*")>  _
    Function BeginBatchVehicleInfoImport(ByVal request As VoiceBoxService.MainService.BatchVehicleInfoImportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends BatchVehicleInfoImport for the matching IAsyncResult.
    ''' </summary>
    Function EndBatchVehicleInfoImport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.BatchVehicleInfoImportResponse
    
    ''' <summary>
    ''' Synchronous GetDriverWorkLogList.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetDriverWorkLogList", ReplyAction:="*")>  _
    Function GetDriverWorkLogList(ByVal request As VoiceBoxService.MainService.GetDriverWorkLogListRequest) As VoiceBoxService.MainService.GetDriverWorkLogListResponse
    
    ''' <summary>
    ''' Non-blocking start for GetDriverWorkLogList.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetDriverWorkLogList", ReplyAction:="*")>  _
    Function BeginGetDriverWorkLogList(ByVal request As VoiceBoxService.MainService.GetDriverWorkLogListRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetDriverWorkLogList and returns its response wrapper.
    ''' </summary>
    Function EndGetDriverWorkLogList(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetDriverWorkLogListResponse
    
    ''' <summary>
    ''' Blocking GetLineSettings call; Line, Point and Zone each have separate Get, MoveIn and
    ''' MoveOut Actions below.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetLineSettings", ReplyAction:="*")>  _
    Function GetLineSettings(ByVal request As VoiceBoxService.MainService.GetLineSettingsRequest) As VoiceBoxService.MainService.GetLineSettingsResponse
    
    ''' <summary>
    ''' Async start for GetLineSettings.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetLineSettings", ReplyAction:="*")>  _
    Function BeginGetLineSettings(ByVal request As VoiceBoxService.MainService.GetLineSettingsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetLineSettings; blocks while pending.
    ''' </summary>
    Function EndGetLineSettings(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetLineSettingsResponse
    
    ''' <summary>
    ''' Synchronous GetPointSettings.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetPointSettings", ReplyAction:="*")>  _
    Function GetPointSettings(ByVal request As VoiceBoxService.MainService.GetPointSettingsRequest) As VoiceBoxService.MainService.GetPointSettingsResponse
    
    ''' <summary>
    ''' Begin half of GetPointSettings.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetPointSettings", ReplyAction:="*")>  _
    Function BeginGetPointSettings(ByVal request As VoiceBoxService.MainService.GetPointSettingsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetPointSettings and rethrows any failure.
    ''' </summary>
    Function EndGetPointSettings(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetPointSettingsResponse
    
    ''' <summary>
    ''' Blocking GetZoneSettings call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetZoneSettings", ReplyAction:="*")>  _
    Function GetZoneSettings(ByVal request As VoiceBoxService.MainService.GetZoneSettingsRequest) As VoiceBoxService.MainService.GetZoneSettingsResponse
    
    ''' <summary>
    ''' Async start of GetZoneSettings under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetZoneSettings", ReplyAction:="*")>  _
    Function BeginGetZoneSettings(ByVal request As VoiceBoxService.MainService.GetZoneSettingsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetZoneSettings for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndGetZoneSettings(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetZoneSettingsResponse
    
    ''' <summary>
    ''' Synchronous MoveInLineSettings.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MoveInLineSettings", ReplyAction:="*")>  _
    Function MoveInLineSettings(ByVal request As VoiceBoxService.MainService.MoveInLineSettingsRequest) As VoiceBoxService.MainService.MoveInLineSettingsResponse
    
    ''' <summary>
    ''' Non-blocking start for MoveInLineSettings.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/MoveInLineSettings", ReplyAction:="*")>  _
    Function BeginMoveInLineSettings(ByVal request As VoiceBoxService.MainService.MoveInLineSettingsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes MoveInLineSettings; call once per Begin.
    ''' </summary>
    Function EndMoveInLineSettings(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.MoveInLineSettingsResponse
    
    ''' <summary>
    ''' Blocking MoveInPointSettings call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MoveInPointSettings", ReplyAction:="*")>  _
    Function MoveInPointSettings(ByVal request As VoiceBoxService.MainService.MoveInPointSettingsRequest) As VoiceBoxService.MainService.MoveInPointSettingsResponse
    
    ''' <summary>
    ''' Async start for MoveInPointSettings.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/MoveInPointSettings", ReplyAction:="*")>  _
    Function BeginMoveInPointSettings(ByVal request As VoiceBoxService.MainService.MoveInPointSettingsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends MoveInPointSettings and yields its response wrapper.
    ''' </summary>
    Function EndMoveInPointSettings(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.MoveInPointSettingsResponse
    
    ''' <summary>
    ''' Synchronous MoveInZoneSettings.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MoveInZoneSettings", ReplyAction:="*")>  _
    Function MoveInZoneSettings(ByVal request As VoiceBoxService.MainService.MoveInZoneSettingsRequest) As VoiceBoxService.MainService.MoveInZoneSettingsResponse
    
    ''' <summary>
    ''' Begins MoveInZoneSettings and returns at once.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/MoveInZoneSettings", ReplyAction:="*")>  _
    Function BeginMoveInZoneSettings(ByVal request As VoiceBoxService.MainService.MoveInZoneSettingsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes MoveInZoneSettings; name-paired with its Begin.
    ''' </summary>
    Function EndMoveInZoneSettings(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.MoveInZoneSettingsResponse
    
    ''' <summary>
    ''' Blocking MoveOutLineSettings call; a distinct Action from MoveOutLineAllSettings.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MoveOutLineSettings", ReplyAction:="*")>  _
    Function MoveOutLineSettings(ByVal request As VoiceBoxService.MainService.MoveOutLineSettingsRequest) As VoiceBoxService.MainService.MoveOutLineSettingsResponse
    
    ''' <summary>
    ''' Async start of MoveOutLineSettings.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/MoveOutLineSettings", ReplyAction:="*")>  _
    Function BeginMoveOutLineSettings(ByVal request As VoiceBoxService.MainService.MoveOutLineSettingsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends MoveOutLineSettings and rethrows faults or timeouts.
    ''' </summary>
    Function EndMoveOutLineSettings(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.MoveOutLineSettingsResponse
    
    ''' <summary>
    ''' Synchronous MoveOutPointSettings.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MoveOutPointSettings", ReplyAction:="*")>  _
    Function MoveOutPointSettings(ByVal request As VoiceBoxService.MainService.MoveOutPointSettingsRequest) As VoiceBoxService.MainService.MoveOutPointSettingsResponse
    
    ''' <summary>
    ''' Non-blocking start for MoveOutPointSettings.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/MoveOutPointSettings", ReplyAction:="*")>  _
    Function BeginMoveOutPointSettings(ByVal request As VoiceBoxService.MainService.MoveOutPointSettingsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes MoveOutPointSettings for the matching IAsyncResult.
    ''' </summary>
    Function EndMoveOutPointSettings(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.MoveOutPointSettingsResponse
    
    ''' <summary>
    ''' Blocking MoveOutZoneSettings call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MoveOutZoneSettings", ReplyAction:="*")>  _
    Function MoveOutZoneSettings(ByVal request As VoiceBoxService.MainService.MoveOutZoneSettingsRequest) As VoiceBoxService.MainService.MoveOutZoneSettingsResponse
    
    ''' <summary>
    ''' Async start for MoveOutZoneSettings under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/MoveOutZoneSettings", ReplyAction:="*")>  _
    Function BeginMoveOutZoneSettings(ByVal request As VoiceBoxService.MainService.MoveOutZoneSettingsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends MoveOutZoneSettings and returns its response wrapper.
    ''' </summary>
    Function EndMoveOutZoneSettings(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.MoveOutZoneSettingsResponse
    
    ''' <summary>
    ''' Synchronous MoveOutLineAllSettings.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MoveOutLineAllSettings", ReplyAction:="*")>  _
    Function MoveOutLineAllSettings(ByVal request As VoiceBoxService.MainService.MoveOutLineAllSettingsRequest) As VoiceBoxService.MainService.MoveOutLineAllSettingsResponse
    
    ''' <summary>
    ''' Begin half of MoveOutLineAllSettings.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/MoveOutLineAllSettings", ReplyAction:="*")>  _
    Function BeginMoveOutLineAllSettings(ByVal request As VoiceBoxService.MainService.MoveOutLineAllSettingsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes MoveOutLineAllSettings; blocks if still pending.
    ''' </summary>
    Function EndMoveOutLineAllSettings(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.MoveOutLineAllSettingsResponse
    
    ''' <summary>
    ''' Blocking MoveOutPointAllSettings call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MoveOutPointAllSettings", ReplyAction:="*")>  _
    Function MoveOutPointAllSettings(ByVal request As VoiceBoxService.MainService.MoveOutPointAllSettingsRequest) As VoiceBoxService.MainService.MoveOutPointAllSettingsResponse
    
    ''' <summary>
    ''' Async start of MoveOutPointAllSettings.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/MoveOutPointAllSettings", ReplyAction:="*")>  _
    Function BeginMoveOutPointAllSettings(ByVal request As VoiceBoxService.MainService.MoveOutPointAllSettingsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends MoveOutPointAllSettings and rethrows any failure.
    ''' </summary>
    Function EndMoveOutPointAllSettings(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.MoveOutPointAllSettingsResponse
    
    ''' <summary>
    ''' Synchronous MoveOutZoneAllSettings.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MoveOutZoneAllSettings", ReplyAction:="*")>  _
    Function MoveOutZoneAllSettings(ByVal request As VoiceBoxService.MainService.MoveOutZoneAllSettingsRequest) As VoiceBoxService.MainService.MoveOutZoneAllSettingsResponse
    
    ''' <summary>
    ''' Non-blocking start for MoveOutZoneAllSettings.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/MoveOutZoneAllSettings", ReplyAction:="*")>  _
    Function BeginMoveOutZoneAllSettings(ByVal request As VoiceBoxService.MainService.MoveOutZoneAllSettingsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes MoveOutZoneAllSettings for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndMoveOutZoneAllSettings(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.MoveOutZoneAllSettingsResponse
    
    ''' <summary>
    ''' Blocking MoveUsersToOther call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MoveUsersToOther", ReplyAction:="*")>  _
    Function MoveUsersToOther(ByVal request As VoiceBoxService.MainService.MoveUsersToOtherRequest) As VoiceBoxService.MainService.MoveUsersToOtherResponse
    
    ''' <summary>
    ''' Async start for MoveUsersToOther.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/MoveUsersToOther", ReplyAction:="*")>  _
    Function BeginMoveUsersToOther(ByVal request As VoiceBoxService.MainService.MoveUsersToOtherRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends MoveUsersToOther; call exactly once per Begin.
    ''' </summary>
    Function EndMoveUsersToOther(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.MoveUsersToOtherResponse
    
    ''' <summary>
    ''' Synchronous ExportAllUserinfoInCurrentUser; its reply is bounded by the binding's received
    ''' message size.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ExportAllUserinfoInCurrentUser", ReplyAction:="*")>  _
    Function ExportAllUserinfoInCurrentUser(ByVal request As VoiceBoxService.MainService.ExportAllUserinfoInCurrentUserRequest) As VoiceBoxService.MainService.ExportAllUserinfoInCurrentUserResponse
    
    ''' <summary>
    ''' Begins ExportAllUserinfoInCurrentUser asynchronously.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ExportAllUserinfoInCurrentUser", ReplyAction:="*")>  _
    Function BeginExportAllUserinfoInCurrentUser(ByVal request As VoiceBoxService.MainService.ExportAllUserinfoInCurrentUserRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes ExportAllUserinfoInCurrentUser and yields its response wrapper.
    ''' </summary>
    Function EndExportAllUserinfoInCurrentUser(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.ExportAllUserinfoInCurrentUserResponse
    
    ''' <summary>
    ''' Blocking GetAllUnRegisterVehicles call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetAllUnRegisterVehicles", ReplyAction:="*")>  _
    Function GetAllUnRegisterVehicles(ByVal request As VoiceBoxService.MainService.GetAllUnRegisterVehiclesRequest) As VoiceBoxService.MainService.GetAllUnRegisterVehiclesResponse
    
    ''' <summary>
    ''' Async start of GetAllUnRegisterVehicles under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetAllUnRegisterVehicles", ReplyAction:="*")>  _
    Function BeginGetAllUnRegisterVehicles(ByVal request As VoiceBoxService.MainService.GetAllUnRegisterVehiclesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetAllUnRegisterVehicles; name-paired with its Begin method.
    ''' </summary>
    Function EndGetAllUnRegisterVehicles(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetAllUnRegisterVehiclesResponse
    
    ''' <summary>
    ''' Synchronous SyncUsersObjects.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SyncUsersObjects", ReplyAction:="*")>  _
    Function SyncUsersObjects(ByVal request As VoiceBoxService.MainService.SyncUsersObjectsRequest) As VoiceBoxService.MainService.SyncUsersObjectsResponse
    
    ''' <summary>
    ''' Non-blocking start for SyncUsersObjects.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/SyncUsersObjects", ReplyAction:="*")>  _
    Function BeginSyncUsersObjects(ByVal request As VoiceBoxService.MainService.SyncUsersObjectsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes SyncUsersObjects and rethrows faults or timeouts.
    ''' </summary>
    Function EndSyncUsersObjects(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.SyncUsersObjectsResponse
    
    ''' <summary>
    ''' Blocking FiveDataSearchSender call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/FiveDataSearchSender", ReplyAction:="*")>  _
    Function FiveDataSearchSender(ByVal request As VoiceBoxService.MainService.FiveDataSearchSenderRequest) As VoiceBoxService.MainService.FiveDataSearchSenderResponse
    
    ''' <summary>
    ''' Async start for FiveDataSearchSender.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/FiveDataSearchSender", ReplyAction:="*")>  _
    Function BeginFiveDataSearchSender(ByVal request As VoiceBoxService.MainService.FiveDataSearchSenderRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends FiveDataSearchSender for the matching IAsyncResult.
    ''' </summary>
    Function EndFiveDataSearchSender(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataSearchSenderResponse
    
    ''' <summary>
    ''' Synchronous FiveDataSearchSendAddr.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/FiveDataSearchSendAddr", ReplyAction:="*")>  _
    Function FiveDataSearchSendAddr(ByVal request As VoiceBoxService.MainService.FiveDataSearchSendAddrRequest) As VoiceBoxService.MainService.FiveDataSearchSendAddrResponse
    
    ''' <summary>
    ''' Begin half of FiveDataSearchSendAddr.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/FiveDataSearchSendAddr", ReplyAction:="*")>  _
    Function BeginFiveDataSearchSendAddr(ByVal request As VoiceBoxService.MainService.FiveDataSearchSendAddrRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes FiveDataSearchSendAddr and returns its response wrapper.
    ''' </summary>
    Function EndFiveDataSearchSendAddr(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataSearchSendAddrResponse
    
    ''' <summary>
    ''' Blocking FiveDataSearchCarrier call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/FiveDataSearchCarrier", ReplyAction:="*")>  _
    Function FiveDataSearchCarrier(ByVal request As VoiceBoxService.MainService.FiveDataSearchCarrierRequest) As VoiceBoxService.MainService.FiveDataSearchCarrierResponse
    
    ''' <summary>
    ''' Async start of FiveDataSearchCarrier.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/FiveDataSearchCarrier", ReplyAction:="*")>  _
    Function BeginFiveDataSearchCarrier(ByVal request As VoiceBoxService.MainService.FiveDataSearchCarrierRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends FiveDataSearchCarrier; blocks while pending.
    ''' </summary>
    Function EndFiveDataSearchCarrier(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataSearchCarrierResponse
    
    ''' <summary>
    ''' Synchronous FiveDataSearchRcvNameProject.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/FiveDataSearchRcvNameProject", ReplyAction:="*")>  _
    Function FiveDataSearchRcvNameProject(ByVal request As VoiceBoxService.MainService.FiveDataSearchRcvNameProjectRequest) As VoiceBoxService.MainService.FiveDataSearchRcvNameProjectResponse
    
    ''' <summary>
    ''' Non-blocking start for FiveDataSearchRcvNameProject under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/FiveDataSearchRcvNameProject", ReplyAction:="*")>  _
    Function BeginFiveDataSearchRcvNameProject(ByVal request As VoiceBoxService.MainService.FiveDataSearchRcvNameProjectRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes FiveDataSearchRcvNameProject and rethrows any failure.
    ''' </summary>
    Function EndFiveDataSearchRcvNameProject(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataSearchRcvNameProjectResponse
    
    ''' <summary>
    ''' Blocking FiveDataSearchCategoryCode call; Search, Delete, Update and Add for CategoryCode
    ''' each use their own Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/FiveDataSearchCategoryCode", ReplyAction:="*")>  _
    Function FiveDataSearchCategoryCode(ByVal request As VoiceBoxService.MainService.FiveDataSearchCategoryCodeRequest) As VoiceBoxService.MainService.FiveDataSearchCategoryCodeResponse
    
    ''' <summary>
    ''' Async start for FiveDataSearchCategoryCode.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/FiveDataSearchCategoryCode", ReplyAction:="*")>  _
    Function BeginFiveDataSearchCategoryCode(ByVal request As VoiceBoxService.MainService.FiveDataSearchCategoryCodeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends FiveDataSearchCategoryCode for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndFiveDataSearchCategoryCode(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataSearchCategoryCodeResponse
    
    ''' <summary>
    ''' Synchronous FiveDataDeleteCategoryCode.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/FiveDataDeleteCategoryCode", ReplyAction:="*")>  _
    Function FiveDataDeleteCategoryCode(ByVal request As VoiceBoxService.MainService.FiveDataDeleteCategoryCodeRequest) As VoiceBoxService.MainService.FiveDataDeleteCategoryCodeResponse
    
    ''' <summary>
    ''' Begins FiveDataDeleteCategoryCode and returns immediately.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/FiveDataDeleteCategoryCode", ReplyAction:="*")>  _
    Function BeginFiveDataDeleteCategoryCode(ByVal request As VoiceBoxService.MainService.FiveDataDeleteCategoryCodeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes FiveDataDeleteCategoryCode; call once per Begin.
    ''' </summary>
    Function EndFiveDataDeleteCategoryCode(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataDeleteCategoryCodeResponse
    
    ''' <summary>
    ''' Blocking FiveDataUpdateCategoryCode call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/FiveDataUpdateCategoryCode", ReplyAction:="*")>  _
    Function FiveDataUpdateCategoryCode(ByVal request As VoiceBoxService.MainService.FiveDataUpdateCategoryCodeRequest) As VoiceBoxService.MainService.FiveDataUpdateCategoryCodeResponse
    
    ''' <summary>
    ''' Async start of FiveDataUpdateCategoryCode.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/FiveDataUpdateCategoryCode", ReplyAction:="*")>  _
    Function BeginFiveDataUpdateCategoryCode(ByVal request As VoiceBoxService.MainService.FiveDataUpdateCategoryCodeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends FiveDataUpdateCategoryCode and yields its response wrapper.
    ''' </summary>
    Function EndFiveDataUpdateCategoryCode(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataUpdateCategoryCodeResponse
    
    ''' <summary>
    ''' Synchronous FiveDataAddCategoryCode.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/FiveDataAddCategoryCode", ReplyAction:="*")>  _
    Function FiveDataAddCategoryCode(ByVal request As VoiceBoxService.MainService.FiveDataAddCategoryCodeRequest) As VoiceBoxService.MainService.FiveDataAddCategoryCodeResponse
    
    ''' <summary>
    ''' Non-blocking start for FiveDataAddCategoryCode.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/FiveDataAddCategoryCode", ReplyAction:="*")>  _
    Function BeginFiveDataAddCategoryCode(ByVal request As VoiceBoxService.MainService.FiveDataAddCategoryCodeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes FiveDataAddCategoryCode; name-paired with its Begin.
    ''' </summary>
    Function EndFiveDataAddCategoryCode(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataAddCategoryCodeResponse
    
    ''' <summary>
    ''' Blocking FiveDataContractSearch call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/FiveDataContractSearch", ReplyAction:="*")>  _
    Function FiveDataContractSearch(ByVal request As VoiceBoxService.MainService.FiveDataContractSearchRequest) As VoiceBoxService.MainService.FiveDataContractSearchResponse
    
    ''' <summary>
    ''' Async start for FiveDataContractSearch under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/FiveDataContractSearch", ReplyAction:="*")>  _
    Function BeginFiveDataContractSearch(ByVal request As VoiceBoxService.MainService.FiveDataContractSearchRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends FiveDataContractSearch and rethrows faults or timeouts.
    ''' </summary>
    Function EndFiveDataContractSearch(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataContractSearchResponse
    
    ''' <summary>
    ''' Synchronous FiveDataContractDelete.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/FiveDataContractDelete", ReplyAction:="*")>  _
    Function FiveDataContractDelete(ByVal request As VoiceBoxService.MainService.FiveDataContractDeleteRequest) As VoiceBoxService.MainService.FiveDataContractDeleteResponse
    
    ''' <summary>
    ''' Begin half of FiveDataContractDelete.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/FiveDataContractDelete", ReplyAction:="*")>  _
    Function BeginFiveDataContractDelete(ByVal request As VoiceBoxService.MainService.FiveDataContractDeleteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes FiveDataContractDelete for the matching IAsyncResult.
    ''' </summary>
    Function EndFiveDataContractDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataContractDeleteResponse
    
    ''' <summary>
    ''' Blocking FiveDataContractUpdate call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/FiveDataContractUpdate", ReplyAction:="*")>  _
    Function FiveDataContractUpdate(ByVal request As VoiceBoxService.MainService.FiveDataContractUpdateRequest) As VoiceBoxService.MainService.FiveDataContractUpdateResponse
    
    ''' <summary>
    ''' Async start of FiveDataContractUpdate.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/FiveDataContractUpdate", ReplyAction:="*")>  _
    Function BeginFiveDataContractUpdate(ByVal request As VoiceBoxService.MainService.FiveDataContractUpdateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends FiveDataContractUpdate and returns its response wrapper.
    ''' </summary>
    Function EndFiveDataContractUpdate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataContractUpdateResponse
    
    ''' <summary>
    ''' Synchronous FiveDataContractAdd.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/FiveDataContractAdd", ReplyAction:="*")>  _
    Function FiveDataContractAdd(ByVal request As VoiceBoxService.MainService.FiveDataContractAddRequest) As VoiceBoxService.MainService.FiveDataContractAddResponse
    
    ''' <summary>
    ''' Non-blocking start for FiveDataContractAdd.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/FiveDataContractAdd", ReplyAction:="*")>  _
    Function BeginFiveDataContractAdd(ByVal request As VoiceBoxService.MainService.FiveDataContractAddRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes FiveDataContractAdd; blocks if still pending.
    ''' </summary>
    Function EndFiveDataContractAdd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataContractAddResponse
    
    ''' <summary>
    ''' Blocking FiveDataYearReportSearch call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/FiveDataYearReportSearch", ReplyAction:="*")>  _
    Function FiveDataYearReportSearch(ByVal request As VoiceBoxService.MainService.FiveDataYearReportSearchRequest) As VoiceBoxService.MainService.FiveDataYearReportSearchResponse
    
    ''' <summary>
    ''' Async start for FiveDataYearReportSearch.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/FiveDataYearReportSearch", ReplyAction:="*")>  _
    Function BeginFiveDataYearReportSearch(ByVal request As VoiceBoxService.MainService.FiveDataYearReportSearchRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends FiveDataYearReportSearch and rethrows any failure.
    ''' </summary>
    Function EndFiveDataYearReportSearch(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataYearReportSearchResponse
    
    ''' <summary>
    ''' Synchronous FiveDataYearReportDelete.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/FiveDataYearReportDelete", ReplyAction:="*")>  _
    Function FiveDataYearReportDelete(ByVal request As VoiceBoxService.MainService.FiveDataYearReportDeleteRequest) As VoiceBoxService.MainService.FiveDataYearReportDeleteResponse
    
    ''' <summary>
    ''' Begins FiveDataYearReportDelete asynchronously.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/FiveDataYearReportDelete", ReplyAction:="*")>  _
    Function BeginFiveDataYearReportDelete(ByVal request As VoiceBoxService.MainService.FiveDataYearReportDeleteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes FiveDataYearReportDelete for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndFiveDataYearReportDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataYearReportDeleteResponse
    
    ''' <summary>
    ''' Blocking FiveDataYearReportModify; the year family uses Modify where the month family below
    ''' uses Update, and each literal must match the server as written.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/FiveDataYearReportModify", ReplyAction:="*")>  _
    Function FiveDataYearReportModify(ByVal request As VoiceBoxService.MainService.FiveDataYearReportModifyRequest) As VoiceBoxService.MainService.FiveDataYearReportModifyResponse
    
    ''' <summary>
    ''' Async start of FiveDataYearReportModify under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/FiveDataYearReportModify", ReplyAction:="*")>  _
    Function BeginFiveDataYearReportModify(ByVal request As VoiceBoxService.MainService.FiveDataYearReportModifyRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends FiveDataYearReportModify; call exactly once per Begin.
    ''' </summary>
    Function EndFiveDataYearReportModify(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataYearReportModifyResponse
    
    ''' <summary>
    ''' Synchronous FiveDataYearReportAdd.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/FiveDataYearReportAdd", ReplyAction:="*")>  _
    Function FiveDataYearReportAdd(ByVal request As VoiceBoxService.MainService.FiveDataYearReportAddRequest) As VoiceBoxService.MainService.FiveDataYearReportAddResponse
    
    ''' <summary>
    ''' Non-blocking start for FiveDataYearReportAdd.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/FiveDataYearReportAdd", ReplyAction:="*")>  _
    Function BeginFiveDataYearReportAdd(ByVal request As VoiceBoxService.MainService.FiveDataYearReportAddRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes FiveDataYearReportAdd and yields its response wrapper.
    ''' </summary>
    Function EndFiveDataYearReportAdd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataYearReportAddResponse
    
    ''' <summary>
    ''' Blocking FiveDataMonthReportSearch call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/FiveDataMonthReportSearch", ReplyAction:="*")>  _
    Function FiveDataMonthReportSearch(ByVal request As VoiceBoxService.MainService.FiveDataMonthReportSearchRequest) As VoiceBoxService.MainService.FiveDataMonthReportSearchResponse
    
    ''' <summary>
    ''' Async start for FiveDataMonthReportSearch.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/FiveDataMonthReportSearch", ReplyAction:="*")>  _
    Function BeginFiveDataMonthReportSearch(ByVal request As VoiceBoxService.MainService.FiveDataMonthReportSearchRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends FiveDataMonthReportSearch; name-paired with its Begin method.
    ''' </summary>
    Function EndFiveDataMonthReportSearch(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataMonthReportSearchResponse
    
    ''' <summary>
    ''' Synchronous FiveDataMonthReportDelete.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/FiveDataMonthReportDelete", ReplyAction:="*")>  _
    Function FiveDataMonthReportDelete(ByVal request As VoiceBoxService.MainService.FiveDataMonthReportDeleteRequest) As VoiceBoxService.MainService.FiveDataMonthReportDeleteResponse
    
    ''' <summary>
    ''' Begin half of FiveDataMonthReportDelete.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/FiveDataMonthReportDelete", ReplyAction:="*")>  _
    Function BeginFiveDataMonthReportDelete(ByVal request As VoiceBoxService.MainService.FiveDataMonthReportDeleteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes FiveDataMonthReportDelete and rethrows faults or timeouts.
    ''' </summary>
    Function EndFiveDataMonthReportDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataMonthReportDeleteResponse
    
    ''' <summary>
    ''' Blocking FiveDataMonthReportUpdate call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/FiveDataMonthReportUpdate", ReplyAction:="*")>  _
    Function FiveDataMonthReportUpdate(ByVal request As VoiceBoxService.MainService.FiveDataMonthReportUpdateRequest) As VoiceBoxService.MainService.FiveDataMonthReportUpdateResponse
    
    ''' <summary>
    ''' Async start of FiveDataMonthReportUpdate.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/FiveDataMonthReportUpdate", ReplyAction:="*")>  _
    Function BeginFiveDataMonthReportUpdate(ByVal request As VoiceBoxService.MainService.FiveDataMonthReportUpdateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends FiveDataMonthReportUpdate for the matching IAsyncResult.
    ''' </summary>
    Function EndFiveDataMonthReportUpdate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataMonthReportUpdateResponse
    
    ''' <summary>
    ''' Synchronous FiveDataMonthReportAdd.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/FiveDataMonthReportAdd", ReplyAction:="*")>  _
    Function FiveDataMonthReportAdd(ByVal request As VoiceBoxService.MainService.FiveDataMonthReportAddRequest) As VoiceBoxService.MainService.FiveDataMonthReportAddResponse
    
    ''' <summary>
    ''' Non-blocking start for FiveDataMonthReportAdd under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/FiveDataMonthReportAdd", ReplyAction:="*")>  _
    Function BeginFiveDataMonthReportAdd(ByVal request As VoiceBoxService.MainService.FiveDataMonthReportAddRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes FiveDataMonthReportAdd and returns its response wrapper.
    ''' </summary>
    Function EndFiveDataMonthReportAdd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataMonthReportAddResponse
    
    ''' <summary>
    ''' Blocking FiveDataDailyReportModify call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/FiveDataDailyReportModify", ReplyAction:="*")>  _
    Function FiveDataDailyReportModify(ByVal request As VoiceBoxService.MainService.FiveDataDailyReportModifyRequest) As VoiceBoxService.MainService.FiveDataDailyReportModifyResponse
    
    ''' <summary>
    ''' Async start for FiveDataDailyReportModify.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/FiveDataDailyReportModify", ReplyAction:="*")>  _
    Function BeginFiveDataDailyReportModify(ByVal request As VoiceBoxService.MainService.FiveDataDailyReportModifyRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends FiveDataDailyReportModify; blocks while pending.
    ''' </summary>
    Function EndFiveDataDailyReportModify(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataDailyReportModifyResponse
    
    ''' <summary>
    ''' Synchronous FiveDataCountReport.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/FiveDataCountReport", ReplyAction:="*")>  _
    Function FiveDataCountReport(ByVal request As VoiceBoxService.MainService.FiveDataCountReportRequest) As VoiceBoxService.MainService.FiveDataCountReportResponse
    
    ''' <summary>
    ''' Begins FiveDataCountReport and returns at once.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/FiveDataCountReport", ReplyAction:="*")>  _
    Function BeginFiveDataCountReport(ByVal request As VoiceBoxService.MainService.FiveDataCountReportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes FiveDataCountReport and rethrows any failure.
    ''' </summary>
    Function EndFiveDataCountReport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.FiveDataCountReportResponse
    
    ''' <summary>
    ''' Blocking GetPlanetDataByFivedatanum call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetPlanetDataByFivedatanum", ReplyAction:="*")>  _
    Function GetPlanetDataByFivedatanum(ByVal request As VoiceBoxService.MainService.GetPlanetDataByFivedatanumRequest) As VoiceBoxService.MainService.GetPlanetDataByFivedatanumResponse
    
    ''' <summary>
    ''' Async start of GetPlanetDataByFivedatanum.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetPlanetDataByFivedatanum", ReplyAction:="*")>  _
    Function BeginGetPlanetDataByFivedatanum(ByVal request As VoiceBoxService.MainService.GetPlanetDataByFivedatanumRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetPlanetDataByFivedatanum for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndGetPlanetDataByFivedatanum(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetPlanetDataByFivedatanumResponse
    
    ''' <summary>
    ''' Synchronous WuLiuStoreQueryByStoreId; exact-match lookup Action, distinct from the Like
    ''' variant that follows.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/WuLiuStoreQueryByStoreId", ReplyAction:="*")>  _
    Function WuLiuStoreQueryByStoreId(ByVal request As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdRequest) As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdResponse
    
    ''' <summary>
    ''' Non-blocking start for WuLiuStoreQueryByStoreId.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/WuLiuStoreQueryByStoreId", ReplyAction:="*")>  _
    Function BeginWuLiuStoreQueryByStoreId(ByVal request As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes WuLiuStoreQueryByStoreId; call once per Begin.
    ''' </summary>
    Function EndWuLiuStoreQueryByStoreId(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdResponse
    
    ''' <summary>
    ''' Blocking WuLiuStoreQueryByStoreIdLike call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/WuLiuStoreQueryByStoreIdLike", ReplyAction:="*")>  _
    Function WuLiuStoreQueryByStoreIdLike(ByVal request As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdLikeRequest) As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdLikeResponse
    
    ''' <summary>
    ''' Async start for WuLiuStoreQueryByStoreIdLike under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/WuLiuStoreQueryByStoreIdLike", ReplyAction:="*")>  _
    Function BeginWuLiuStoreQueryByStoreIdLike(ByVal request As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdLikeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends WuLiuStoreQueryByStoreIdLike and yields its response wrapper.
    ''' </summary>
    Function EndWuLiuStoreQueryByStoreIdLike(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdLikeResponse
    
    ''' <summary>
    ''' Synchronous WuLiuStoreAdd.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/WuLiuStoreAdd", ReplyAction:="*")>  _
    Function WuLiuStoreAdd(ByVal request As VoiceBoxService.MainService.WuLiuStoreAddRequest) As VoiceBoxService.MainService.WuLiuStoreAddResponse
    
    ''' <summary>
    ''' Begin half of WuLiuStoreAdd.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/WuLiuStoreAdd", ReplyAction:="*")>  _
    Function BeginWuLiuStoreAdd(ByVal request As VoiceBoxService.MainService.WuLiuStoreAddRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes WuLiuStoreAdd; name-paired with its Begin.
    ''' </summary>
    Function EndWuLiuStoreAdd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.WuLiuStoreAddResponse
    
    ''' <summary>
    ''' Blocking WuLiuStoreUpdate call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/WuLiuStoreUpdate", ReplyAction:="*")>  _
    Function WuLiuStoreUpdate(ByVal request As VoiceBoxService.MainService.WuLiuStoreUpdateRequest) As VoiceBoxService.MainService.WuLiuStoreUpdateResponse
    
    ''' <summary>
    ''' Async start of WuLiuStoreUpdate.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/WuLiuStoreUpdate", ReplyAction:="*")>  _
    Function BeginWuLiuStoreUpdate(ByVal request As VoiceBoxService.MainService.WuLiuStoreUpdateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends WuLiuStoreUpdate and rethrows faults or timeouts.
    ''' </summary>
    Function EndWuLiuStoreUpdate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.WuLiuStoreUpdateResponse
    
    ''' <summary>
    ''' Synchronous WuLiuStoreDelete.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/WuLiuStoreDelete", ReplyAction:="*")>  _
    Function WuLiuStoreDelete(ByVal request As VoiceBoxService.MainService.WuLiuStoreDeleteRequest) As VoiceBoxService.MainService.WuLiuStoreDeleteResponse
    
    ''' <summary>
    ''' Non-blocking start for WuLiuStoreDelete.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/WuLiuStoreDelete", ReplyAction:="*")>  _
    Function BeginWuLiuStoreDelete(ByVal request As VoiceBoxService.MainService.WuLiuStoreDeleteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes WuLiuStoreDelete for the matching IAsyncResult.
    ''' </summary>
    Function EndWuLiuStoreDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.WuLiuStoreDeleteResponse
    
    ''' <summary>
    ''' Blocking WuLiuVendorsQueryByVendorId call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/WuLiuVendorsQueryByVendorId", ReplyAction:="*")>  _
    Function WuLiuVendorsQueryByVendorId(ByVal request As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdRequest) As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdResponse
    
    ''' <summary>
    ''' Async start for WuLiuVendorsQueryByVendorId.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/WuLiuVendorsQueryByVendorId", ReplyAction:="*")>  _
    Function BeginWuLiuVendorsQueryByVendorId(ByVal request As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends WuLiuVendorsQueryByVendorId and returns its response wrapper.
    ''' </summary>
    Function EndWuLiuVendorsQueryByVendorId(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdResponse
    
    ''' <summary>
    ''' Synchronous WuLiuVendorsQueryByVendorIdLike.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/WuLiuVendorsQueryByVendorIdLike", ReplyAction:="*")>  _
    Function WuLiuVendorsQueryByVendorIdLike(ByVal request As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdLikeRequest) As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdLikeResponse
    
    ''' <summary>
    ''' Begins WuLiuVendorsQueryByVendorIdLike asynchronously.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/WuLiuVendorsQueryByVendorIdLike", ReplyAction:="*")>  _
    Function BeginWuLiuVendorsQueryByVendorIdLike(ByVal request As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdLikeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes WuLiuVendorsQueryByVendorIdLike; blocks if still pending.
    ''' </summary>
    Function EndWuLiuVendorsQueryByVendorIdLike(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdLikeResponse
    
    ''' <summary>
    ''' Blocking WuLiuVendorsAdd call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/WuLiuVendorsAdd", ReplyAction:="*")>  _
    Function WuLiuVendorsAdd(ByVal request As VoiceBoxService.MainService.WuLiuVendorsAddRequest) As VoiceBoxService.MainService.WuLiuVendorsAddResponse
    
    ''' <summary>
    ''' Async start of WuLiuVendorsAdd under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/WuLiuVendorsAdd", ReplyAction:="*")>  _
    Function BeginWuLiuVendorsAdd(ByVal request As VoiceBoxService.MainService.WuLiuVendorsAddRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends WuLiuVendorsAdd and rethrows any failure.
    ''' </summary>
    Function EndWuLiuVendorsAdd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.WuLiuVendorsAddResponse
    
    ''' <summary>
    ''' Synchronous WuLiuVendorsUpdate.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/WuLiuVendorsUpdate", ReplyAction:="*")>  _
    Function WuLiuVendorsUpdate(ByVal request As VoiceBoxService.MainService.WuLiuVendorsUpdateRequest) As VoiceBoxService.MainService.WuLiuVendorsUpdateResponse
    
    ''' <summary>
    ''' Non-blocking start for WuLiuVendorsUpdate.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/WuLiuVendorsUpdate", ReplyAction:="*")>  _
    Function BeginWuLiuVendorsUpdate(ByVal request As VoiceBoxService.MainService.WuLiuVendorsUpdateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes WuLiuVendorsUpdate for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndWuLiuVendorsUpdate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.WuLiuVendorsUpdateResponse
    
    ''' <summary>
    ''' Blocking WuLiuVendorsDelete call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/WuLiuVendorsDelete", ReplyAction:="*")>  _
    Function WuLiuVendorsDelete(ByVal request As VoiceBoxService.MainService.WuLiuVendorsDeleteRequest) As VoiceBoxService.MainService.WuLiuVendorsDeleteResponse
    
    ''' <summary>
    ''' Async start for WuLiuVendorsDelete.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/WuLiuVendorsDelete", ReplyAction:="*")>  _
    Function BeginWuLiuVendorsDelete(ByVal request As VoiceBoxService.MainService.WuLiuVendorsDeleteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends WuLiuVendorsDelete; call exactly once per Begin.
    ''' </summary>
    Function EndWuLiuVendorsDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.WuLiuVendorsDeleteResponse
    
    ''' <summary>
    ''' Synchronous AddUsersBatch; the whole batch goes out in one request message.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/AddUsersBatch", ReplyAction:="*")>  _
    Function AddUsersBatch(ByVal request As VoiceBoxService.MainService.AddUsersBatchRequest) As VoiceBoxService.MainService.AddUsersBatchResponse
    
    ''' <summary>
    ''' Begin half of AddUsersBatch.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/AddUsersBatch", ReplyAction:="*")>  _
    Function BeginAddUsersBatch(ByVal request As VoiceBoxService.MainService.AddUsersBatchRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes AddUsersBatch and yields its response wrapper.
    ''' </summary>
    Function EndAddUsersBatch(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.AddUsersBatchResponse
    
    ''' <summary>
    ''' Blocking GetHighWayInfo call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetHighWayInfo", ReplyAction:="*")>  _
    Function GetHighWayInfo(ByVal request As VoiceBoxService.MainService.GetHighWayInfoRequest) As VoiceBoxService.MainService.GetHighWayInfoResponse
    
    ''' <summary>
    ''' Async start of GetHighWayInfo.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetHighWayInfo", ReplyAction:="*")>  _
    Function BeginGetHighWayInfo(ByVal request As VoiceBoxService.MainService.GetHighWayInfoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetHighWayInfo; name-paired with its Begin method.
    ''' </summary>
    Function EndGetHighWayInfo(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetHighWayInfoResponse
    
    ''' <summary>
    ''' Synchronous AddSharePointByCenter.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/AddSharePointByCenter", ReplyAction:="*")>  _
    Function AddSharePointByCenter(ByVal request As VoiceBoxService.MainService.AddSharePointByCenterRequest) As VoiceBoxService.MainService.AddSharePointByCenterResponse
    
    ''' <summary>
    ''' Non-blocking start for AddSharePointByCenter under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/AddSharePointByCenter", ReplyAction:="*")>  _
    Function BeginAddSharePointByCenter(ByVal request As VoiceBoxService.MainService.AddSharePointByCenterRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes AddSharePointByCenter and rethrows faults or timeouts.
    ''' </summary>
    Function EndAddSharePointByCenter(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.AddSharePointByCenterResponse
    
    ''' <summary>
    ''' Blocking GetSharePointListByCenter call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetSharePointListByCenter", ReplyAction:="*")>  _
    Function GetSharePointListByCenter(ByVal request As VoiceBoxService.MainService.GetSharePointListByCenterRequest) As VoiceBoxService.MainService.GetSharePointListByCenterResponse
    
    ''' <summary>
    ''' Async start for GetSharePointListByCenter.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetSharePointListByCenter", ReplyAction:="*")>  _
    Function BeginGetSharePointListByCenter(ByVal request As VoiceBoxService.MainService.GetSharePointListByCenterRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetSharePointListByCenter for the matching IAsyncResult.
    ''' </summary>
    Function EndGetSharePointListByCenter(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetSharePointListByCenterResponse
    
    ''' <summary>
    ''' Synchronous DeleteSharePointListByCenter.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DeleteSharePointListByCenter", ReplyAction:="*")>  _
    Function DeleteSharePointListByCenter(ByVal request As VoiceBoxService.MainService.DeleteSharePointListByCenterRequest) As VoiceBoxService.MainService.DeleteSharePointListByCenterResponse
    
    ''' <summary>
    ''' Begins DeleteSharePointListByCenter and returns immediately.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/DeleteSharePointListByCenter", ReplyAction:="*")>  _
    Function BeginDeleteSharePointListByCenter(ByVal request As VoiceBoxService.MainService.DeleteSharePointListByCenterRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes DeleteSharePointListByCenter and returns its response wrapper.
    ''' </summary>
    Function EndDeleteSharePointListByCenter(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DeleteSharePointListByCenterResponse
    
    ''' <summary>
    ''' Blocking GetSharePointListByTerminalid call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetSharePointListByTerminalid", ReplyAction:="*")>  _
    Function GetSharePointListByTerminalid(ByVal request As VoiceBoxService.MainService.GetSharePointListByTerminalidRequest) As VoiceBoxService.MainService.GetSharePointListByTerminalidResponse
    
    ''' <summary>
    ''' Async start of GetSharePointListByTerminalid.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetSharePointListByTerminalid", ReplyAction:="*")>  _
    Function BeginGetSharePointListByTerminalid(ByVal request As VoiceBoxService.MainService.GetSharePointListByTerminalidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetSharePointListByTerminalid; blocks while pending.
    ''' </summary>
    Function EndGetSharePointListByTerminalid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetSharePointListByTerminalidResponse
    
    ''' <summary>
    ''' Synchronous GetSharePointListByImei.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetSharePointListByImei", ReplyAction:="*")>  _
    Function GetSharePointListByImei(ByVal request As VoiceBoxService.MainService.GetSharePointListByImeiRequest) As VoiceBoxService.MainService.GetSharePointListByImeiResponse
    
    ''' <summary>
    ''' Non-blocking start for GetSharePointListByImei.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetSharePointListByImei", ReplyAction:="*")>  _
    Function BeginGetSharePointListByImei(ByVal request As VoiceBoxService.MainService.GetSharePointListByImeiRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetSharePointListByImei and rethrows any failure.
    ''' </summary>
    Function EndGetSharePointListByImei(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetSharePointListByImeiResponse
    
    ''' <summary>
    ''' Blocking GetZenriRenOnlineReportListByFiveDataID call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetZenriRenOnlineReportListByFiveDataID", ReplyAction:="*")>  _
    Function GetZenriRenOnlineReportListByFiveDataID(ByVal request As VoiceBoxService.MainService.GetZenriRenOnlineReportListByFiveDataIDRequest) As VoiceBoxService.MainService.GetZenriRenOnlineReportListByFiveDataIDResponse
    
    ''' <summary>
    ''' Async start for GetZenriRenOnlineReportListByFiveDataID under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetZenriRenOnlineReportListByFiveDataID", ReplyAction:="*")>  _
    Function BeginGetZenriRenOnlineReportListByFiveDataID(ByVal request As VoiceBoxService.MainService.GetZenriRenOnlineReportListByFiveDataIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetZenriRenOnlineReportListByFiveDataID for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndGetZenriRenOnlineReportListByFiveDataID(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetZenriRenOnlineReportListByFiveDataIDResponse
    
    ''' <summary>
    ''' Synchronous GetZenriRenUnXieHuoFDListByOA; the Action ends in capital OA, unlike the ByOa
    ''' spelling used elsewhere in the contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetZenriRenUnXieHuoFDListByOA", ReplyAction:="*")>  _
    Function GetZenriRenUnXieHuoFDListByOA(ByVal request As VoiceBoxService.MainService.GetZenriRenUnXieHuoFDListByOARequest) As VoiceBoxService.MainService.GetZenriRenUnXieHuoFDListByOAResponse
    
    ''' <summary>
    ''' Begin half of GetZenriRenUnXieHuoFDListByOA.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetZenriRenUnXieHuoFDListByOA", ReplyAction:="*")>  _
    Function BeginGetZenriRenUnXieHuoFDListByOA(ByVal request As VoiceBoxService.MainService.GetZenriRenUnXieHuoFDListByOARequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetZenriRenUnXieHuoFDListByOA; call once per Begin.
    ''' </summary>
    Function EndGetZenriRenUnXieHuoFDListByOA(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetZenriRenUnXieHuoFDListByOAResponse
    
    ''' <summary>
    ''' Blocking GetZenriRenUnSignedFDListByOA call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetZenriRenUnSignedFDListByOA", ReplyAction:="*")>  _
    Function GetZenriRenUnSignedFDListByOA(ByVal request As VoiceBoxService.MainService.GetZenriRenUnSignedFDListByOARequest) As VoiceBoxService.MainService.GetZenriRenUnSignedFDListByOAResponse
    
    ''' <summary>
    ''' Async start of GetZenriRenUnSignedFDListByOA.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetZenriRenUnSignedFDListByOA", ReplyAction:="*")>  _
    Function BeginGetZenriRenUnSignedFDListByOA(ByVal request As VoiceBoxService.MainService.GetZenriRenUnSignedFDListByOARequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetZenriRenUnSignedFDListByOA and yields its response wrapper.
    ''' </summary>
    Function EndGetZenriRenUnSignedFDListByOA(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetZenriRenUnSignedFDListByOAResponse
    
    ''' <summary>
    ''' Synchronous GetZenriRenSignedResult.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetZenriRenSignedResult", ReplyAction:="*")>  _
    Function GetZenriRenSignedResult(ByVal request As VoiceBoxService.MainService.GetZenriRenSignedResultRequest) As VoiceBoxService.MainService.GetZenriRenSignedResultResponse
    
    ''' <summary>
    ''' Non-blocking start for GetZenriRenSignedResult.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetZenriRenSignedResult", ReplyAction:="*")>  _
    Function BeginGetZenriRenSignedResult(ByVal request As VoiceBoxService.MainService.GetZenriRenSignedResultRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetZenriRenSignedResult; name-paired with its Begin.
    ''' </summary>
    Function EndGetZenriRenSignedResult(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetZenriRenSignedResultResponse
    
    ''' <summary>
    ''' Blocking CmdTaxiRunningInfoReport call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdTaxiRunningInfoReport", ReplyAction:="*")>  _
    Function CmdTaxiRunningInfoReport(ByVal request As VoiceBoxService.MainService.CmdTaxiRunningInfoReportRequest) As VoiceBoxService.MainService.CmdTaxiRunningInfoReportResponse
    
    ''' <summary>
    ''' Async start for CmdTaxiRunningInfoReport under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdTaxiRunningInfoReport", ReplyAction:="*")>  _
    Function BeginCmdTaxiRunningInfoReport(ByVal request As VoiceBoxService.MainService.CmdTaxiRunningInfoReportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends CmdTaxiRunningInfoReport and rethrows faults or timeouts.
    ''' </summary>
    Function EndCmdTaxiRunningInfoReport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdTaxiRunningInfoReportResponse
    
    ''' <summary>
    ''' Synchronous RemoveGroupsFromUser.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/RemoveGroupsFromUser", ReplyAction:="*")>  _
    Function RemoveGroupsFromUser(ByVal request As VoiceBoxService.MainService.RemoveGroupsFromUserRequest) As VoiceBoxService.MainService.RemoveGroupsFromUserResponse
    
    ''' <summary>
    ''' Begins RemoveGroupsFromUser asynchronously.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/RemoveGroupsFromUser", ReplyAction:="*")>  _
    Function BeginRemoveGroupsFromUser(ByVal request As VoiceBoxService.MainService.RemoveGroupsFromUserRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes RemoveGroupsFromUser for the matching IAsyncResult.
    ''' </summary>
    Function EndRemoveGroupsFromUser(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.RemoveGroupsFromUserResponse
    
    ''' <summary>
    ''' Blocking HelloWorld call; like every operation it still uses a request and response wrapper
    ''' pair.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/HelloWorld", ReplyAction:="*")>  _
    Function HelloWorld(ByVal request As VoiceBoxService.MainService.HelloWorldRequest) As VoiceBoxService.MainService.HelloWorldResponse
    
    ''' <summary>
    ''' Async start of HelloWorld.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/HelloWorld", ReplyAction:="*")>  _
    Function BeginHelloWorld(ByVal request As VoiceBoxService.MainService.HelloWorldRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends HelloWorld and returns its response wrapper.
    ''' </summary>
    Function EndHelloWorld(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.HelloWorldResponse
    
    ''' <summary>
    ''' Synchronous LogOut.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LogOut", ReplyAction:="*")>  _
    Function LogOut(ByVal request As VoiceBoxService.MainService.LogOutRequest) As VoiceBoxService.MainService.LogOutResponse
    
    ''' <summary>
    ''' Non-blocking start for LogOut.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/LogOut", ReplyAction:="*")>  _
    Function BeginLogOut(ByVal request As VoiceBoxService.MainService.LogOutRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes LogOut; blocks if still pending.
    ''' </summary>
    Function EndLogOut(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.LogOutResponse
    
    ''' <summary>
    ''' Blocking SaveWeixinLogout call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SaveWeixinLogout", ReplyAction:="*")>  _
    Function SaveWeixinLogout(ByVal request As VoiceBoxService.MainService.SaveWeixinLogoutRequest) As VoiceBoxService.MainService.SaveWeixinLogoutResponse
    
    ''' <summary>
    ''' Async start for SaveWeixinLogout under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/SaveWeixinLogout", ReplyAction:="*")>  _
    Function BeginSaveWeixinLogout(ByVal request As VoiceBoxService.MainService.SaveWeixinLogoutRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends SaveWeixinLogout and rethrows any failure.
    ''' </summary>
    Function EndSaveWeixinLogout(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.SaveWeixinLogoutResponse
    
    ''' <summary>
    ''' Synchronous SaveWeixinLogin.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SaveWeixinLogin", ReplyAction:="*")>  _
    Function SaveWeixinLogin(ByVal request As VoiceBoxService.MainService.SaveWeixinLoginRequest) As VoiceBoxService.MainService.SaveWeixinLoginResponse
    
    ''' <summary>
    ''' Begin half of SaveWeixinLogin.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/SaveWeixinLogin", ReplyAction:="*")>  _
    Function BeginSaveWeixinLogin(ByVal request As VoiceBoxService.MainService.SaveWeixinLoginRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes SaveWeixinLogin for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndSaveWeixinLogin(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.SaveWeixinLoginResponse
    
    ''' <summary>
    ''' Blocking Login call; its Action literal is the bare operation name under the tempuri
    ''' namespace.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Login", ReplyAction:="*")>  _
    Function Login(ByVal request As VoiceBoxService.MainService.LoginRequest) As VoiceBoxService.MainService.LoginResponse
    
    ''' <summary>
    ''' Async start of Login.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/Login", ReplyAction:="*")>  _
    Function BeginLogin(ByVal request As VoiceBoxService.MainService.LoginRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends Login; call exactly once per Begin.
    ''' </summary>
    Function EndLogin(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.LoginResponse
    
    ''' <summary>
    ''' Synchronous GetUserinfoByWeixin.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetUserinfoByWeixin", ReplyAction:="*")>  _
    Function GetUserinfoByWeixin(ByVal request As VoiceBoxService.MainService.GetUserinfoByWeixinRequest) As VoiceBoxService.MainService.GetUserinfoByWeixinResponse
    
    ''' <summary>
    ''' Non-blocking start for GetUserinfoByWeixin.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetUserinfoByWeixin", ReplyAction:="*")>  _
    Function BeginGetUserinfoByWeixin(ByVal request As VoiceBoxService.MainService.GetUserinfoByWeixinRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetUserinfoByWeixin and yields its response wrapper.
    ''' </summary>
    Function EndGetUserinfoByWeixin(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetUserinfoByWeixinResponse
    
    ''' <summary>
    ''' Blocking DengLu call, an Action separate from Login.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DengLu", ReplyAction:="*")>  _
    Function DengLu(ByVal request As VoiceBoxService.MainService.DengLuRequest) As VoiceBoxService.MainService.DengLuResponse
    
    ''' <summary>
    ''' Async start for DengLu.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/DengLu", ReplyAction:="*")>  _
    Function BeginDengLu(ByVal request As VoiceBoxService.MainService.DengLuRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends DengLu; name-paired with its Begin method.
    ''' </summary>
    Function EndDengLu(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DengLuResponse
    
    ''' <summary>
    ''' Synchronous GetGroupInfoListByCentersn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetGroupInfoListByCentersn", ReplyAction:="*")>  _
    Function GetGroupInfoListByCentersn(ByVal request As VoiceBoxService.MainService.GetGroupInfoListByCentersnRequest) As VoiceBoxService.MainService.GetGroupInfoListByCentersnResponse
    
    ''' <summary>
    ''' Begins GetGroupInfoListByCentersn and returns at once.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetGroupInfoListByCentersn", ReplyAction:="*")>  _
    Function BeginGetGroupInfoListByCentersn(ByVal request As VoiceBoxService.MainService.GetGroupInfoListByCentersnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetGroupInfoListByCentersn and rethrows faults or timeouts.
    ''' </summary>
    Function EndGetGroupInfoListByCentersn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetGroupInfoListByCentersnResponse
    
    ''' <summary>
    ''' Blocking GetGroupInfoListTreeByCentersn call, distinct from the flat list Action above.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetGroupInfoListTreeByCentersn", ReplyAction:="*")>  _
    Function GetGroupInfoListTreeByCentersn(ByVal request As VoiceBoxService.MainService.GetGroupInfoListTreeByCentersnRequest) As VoiceBoxService.MainService.GetGroupInfoListTreeByCentersnResponse
    
    ''' <summary>
    ''' Async start of GetGroupInfoListTreeByCentersn under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetGroupInfoListTreeByCentersn", ReplyAction:="*")>  _
    Function BeginGetGroupInfoListTreeByCentersn(ByVal request As VoiceBoxService.MainService.GetGroupInfoListTreeByCentersnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetGroupInfoListTreeByCentersn for the matching IAsyncResult.
    ''' </summary>
    Function EndGetGroupInfoListTreeByCentersn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetGroupInfoListTreeByCentersnResponse
    
    ''' <summary>
    ''' Synchronous GetVehicleListByGroupIDCentersn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetVehicleListByGroupIDCentersn", ReplyAction:="*")>  _
    Function GetVehicleListByGroupIDCentersn(ByVal request As VoiceBoxService.MainService.GetVehicleListByGroupIDCentersnRequest) As VoiceBoxService.MainService.GetVehicleListByGroupIDCentersnResponse
    
    ''' <summary>
    ''' Non-blocking start for GetVehicleListByGroupIDCentersn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetVehicleListByGroupIDCentersn", ReplyAction:="*")>  _
    Function BeginGetVehicleListByGroupIDCentersn(ByVal request As VoiceBoxService.MainService.GetVehicleListByGroupIDCentersnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetVehicleListByGroupIDCentersn and returns its response wrapper.
    ''' </summary>
    Function EndGetVehicleListByGroupIDCentersn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetVehicleListByGroupIDCentersnResponse
    
    ''' <summary>
    ''' Blocking GetVehicleListByCentersn call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetVehicleListByCentersn", ReplyAction:="*")>  _
    Function GetVehicleListByCentersn(ByVal request As VoiceBoxService.MainService.GetVehicleListByCentersnRequest) As VoiceBoxService.MainService.GetVehicleListByCentersnResponse
    
    ''' <summary>
    ''' Async start for GetVehicleListByCentersn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetVehicleListByCentersn", ReplyAction:="*")>  _
    Function BeginGetVehicleListByCentersn(ByVal request As VoiceBoxService.MainService.GetVehicleListByCentersnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetVehicleListByCentersn; blocks while pending.
    ''' </summary>
    Function EndGetVehicleListByCentersn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetVehicleListByCentersnResponse
    
    ''' <summary>
    ''' Synchronous GetVehicleInfoByTid.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetVehicleInfoByTid", ReplyAction:="*")>  _
    Function GetVehicleInfoByTid(ByVal request As VoiceBoxService.MainService.GetVehicleInfoByTidRequest) As VoiceBoxService.MainService.GetVehicleInfoByTidResponse
    
    ''' <summary>
    ''' Begin half of GetVehicleInfoByTid.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetVehicleInfoByTid", ReplyAction:="*")>  _
    Function BeginGetVehicleInfoByTid(ByVal request As VoiceBoxService.MainService.GetVehicleInfoByTidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetVehicleInfoByTid and rethrows any failure.
    ''' </summary>
    Function EndGetVehicleInfoByTid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetVehicleInfoByTidResponse
    
    ''' <summary>
    ''' Blocking GetVehicleInfoListByUsernameNoZip call; the reply is bounded by the binding's
    ''' received message size.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetVehicleInfoListByUsernameNoZip", ReplyAction:="*")>  _
    Function GetVehicleInfoListByUsernameNoZip(ByVal request As VoiceBoxService.MainService.GetVehicleInfoListByUsernameNoZipRequest) As VoiceBoxService.MainService.GetVehicleInfoListByUsernameNoZipResponse
    
    ''' <summary>
    ''' Async start of GetVehicleInfoListByUsernameNoZip.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetVehicleInfoListByUsernameNoZip", ReplyAction:="*")>  _
    Function BeginGetVehicleInfoListByUsernameNoZip(ByVal request As VoiceBoxService.MainService.GetVehicleInfoListByUsernameNoZipRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetVehicleInfoListByUsernameNoZip for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndGetVehicleInfoListByUsernameNoZip(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetVehicleInfoListByUsernameNoZipResponse
    
    ''' <summary>
    ''' Synchronous GetTerminalListNotBindForZenriRen.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetTerminalListNotBindForZenriRen", ReplyAction:="*")>  _
    Function GetTerminalListNotBindForZenriRen(ByVal request As VoiceBoxService.MainService.GetTerminalListNotBindForZenriRenRequest) As VoiceBoxService.MainService.GetTerminalListNotBindForZenriRenResponse
    
    ''' <summary>
    ''' Non-blocking start for GetTerminalListNotBindForZenriRen under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetTerminalListNotBindForZenriRen", ReplyAction:="*")>  _
    Function BeginGetTerminalListNotBindForZenriRen(ByVal request As VoiceBoxService.MainService.GetTerminalListNotBindForZenriRenRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetTerminalListNotBindForZenriRen; call once per Begin.
    ''' </summary>
    Function EndGetTerminalListNotBindForZenriRen(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetTerminalListNotBindForZenriRenResponse
    
    ''' <summary>
    ''' Blocking GetVehicleListNotBindForZenriRen call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetVehicleListNotBindForZenriRen", ReplyAction:="*")>  _
    Function GetVehicleListNotBindForZenriRen(ByVal request As VoiceBoxService.MainService.GetVehicleListNotBindForZenriRenRequest) As VoiceBoxService.MainService.GetVehicleListNotBindForZenriRenResponse
    
    ''' <summary>
    ''' Async start for GetVehicleListNotBindForZenriRen.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetVehicleListNotBindForZenriRen", ReplyAction:="*")>  _
    Function BeginGetVehicleListNotBindForZenriRen(ByVal request As VoiceBoxService.MainService.GetVehicleListNotBindForZenriRenRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetVehicleListNotBindForZenriRen and yields its response wrapper.
    ''' </summary>
    Function EndGetVehicleListNotBindForZenriRen(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetVehicleListNotBindForZenriRenResponse
    
    ''' <summary>
    ''' Synchronous GetVehicleListByUsername.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetVehicleListByUsername", ReplyAction:="*")>  _
    Function GetVehicleListByUsername(ByVal request As VoiceBoxService.MainService.GetVehicleListByUsernameRequest) As VoiceBoxService.MainService.GetVehicleListByUsernameResponse
    
    ''' <summary>
    ''' Begins GetVehicleListByUsername asynchronously.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetVehicleListByUsername", ReplyAction:="*")>  _
    Function BeginGetVehicleListByUsername(ByVal request As VoiceBoxService.MainService.GetVehicleListByUsernameRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetVehicleListByUsername; name-paired with its Begin.
    ''' </summary>
    Function EndGetVehicleListByUsername(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetVehicleListByUsernameResponse
    
    ''' <summary>
    ''' Blocking GetPlanetDataByTerminalidNoZip; a separate Action from GetPlanetDataByTerminalid,
    ''' even though the two names share a prefix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetPlanetDataByTerminalidNoZip", ReplyAction:="*")>  _
    Function GetPlanetDataByTerminalidNoZip(ByVal request As VoiceBoxService.MainService.GetPlanetDataByTerminalidNoZipRequest) As VoiceBoxService.MainService.GetPlanetDataByTerminalidNoZipResponse
    
    ''' <summary>
    ''' Async start of GetPlanetDataByTerminalidNoZip.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetPlanetDataByTerminalidNoZip", ReplyAction:="*")>  _
    Function BeginGetPlanetDataByTerminalidNoZip(ByVal request As VoiceBoxService.MainService.GetPlanetDataByTerminalidNoZipRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetPlanetDataByTerminalidNoZip and rethrows faults or timeouts.
    ''' </summary>
    Function EndGetPlanetDataByTerminalidNoZip(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetPlanetDataByTerminalidNoZipResponse
    
    ''' <summary>
    ''' Synchronous GetPlanetDataByTerminalid.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetPlanetDataByTerminalid", ReplyAction:="*")>  _
    Function GetPlanetDataByTerminalid(ByVal request As VoiceBoxService.MainService.GetPlanetDataByTerminalidRequest) As VoiceBoxService.MainService.GetPlanetDataByTerminalidResponse
    
    ''' <summary>
    ''' Non-blocking start for GetPlanetDataByTerminalid.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetPlanetDataByTerminalid", ReplyAction:="*")>  _
    Function BeginGetPlanetDataByTerminalid(ByVal request As VoiceBoxService.MainService.GetPlanetDataByTerminalidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetPlanetDataByTerminalid for the matching IAsyncResult.
    ''' </summary>
    Function EndGetPlanetDataByTerminalid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetPlanetDataByTerminalidResponse
    
    ''' <summary>
    ''' Blocking GetPlanetDataByCenterSNVehicleSN call; the literal uses capital SN throughout and
    ''' must stay so.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetPlanetDataByCenterSNVehicleSN", ReplyAction:="*")>  _
    Function GetPlanetDataByCenterSNVehicleSN(ByVal request As VoiceBoxService.MainService.GetPlanetDataByCenterSNVehicleSNRequest) As VoiceBoxService.MainService.GetPlanetDataByCenterSNVehicleSNResponse
    
    ''' <summary>
    ''' Async start for GetPlanetDataByCenterSNVehicleSN under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetPlanetDataByCenterSNVehicleSN", ReplyAction:="*")>  _
    Function BeginGetPlanetDataByCenterSNVehicleSN(ByVal request As VoiceBoxService.MainService.GetPlanetDataByCenterSNVehicleSNRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetPlanetDataByCenterSNVehicleSN and returns its response wrapper.
    ''' </summary>
    Function EndGetPlanetDataByCenterSNVehicleSN(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetPlanetDataByCenterSNVehicleSNResponse
    
    ''' <summary>
    ''' Synchronous GetPlanetDataWithReport.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetPlanetDataWithReport", ReplyAction:="*")>  _
    Function GetPlanetDataWithReport(ByVal request As VoiceBoxService.MainService.GetPlanetDataWithReportRequest) As VoiceBoxService.MainService.GetPlanetDataWithReportResponse
    
    ''' <summary>
    ''' Begin half of GetPlanetDataWithReport.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetPlanetDataWithReport", ReplyAction:="*")>  _
    Function BeginGetPlanetDataWithReport(ByVal request As VoiceBoxService.MainService.GetPlanetDataWithReportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetPlanetDataWithReport; blocks if still pending.
    ''' </summary>
    Function EndGetPlanetDataWithReport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetPlanetDataWithReportResponse
    
    ''' <summary>
    ''' Blocking GetStopPointsReport call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetStopPointsReport", ReplyAction:="*")>  _
    Function GetStopPointsReport(ByVal request As VoiceBoxService.MainService.GetStopPointsReportRequest) As VoiceBoxService.MainService.GetStopPointsReportResponse
    
    ''' <summary>
    ''' Async start of GetStopPointsReport.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetStopPointsReport", ReplyAction:="*")>  _
    Function BeginGetStopPointsReport(ByVal request As VoiceBoxService.MainService.GetStopPointsReportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetStopPointsReport and rethrows any failure.
    ''' </summary>
    Function EndGetStopPointsReport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetStopPointsReportResponse
    
    ''' <summary>
    ''' Synchronous UpdateGroupByCenterSnGroupSn; this family writes Sn in mixed case, unlike the SN
    ''' spelling used in other operations.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/UpdateGroupByCenterSnGroupSn", ReplyAction:="*")>  _
    Function UpdateGroupByCenterSnGroupSn(ByVal request As VoiceBoxService.MainService.UpdateGroupByCenterSnGroupSnRequest) As VoiceBoxService.MainService.UpdateGroupByCenterSnGroupSnResponse
    
    ''' <summary>
    ''' Non-blocking start for UpdateGroupByCenterSnGroupSn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/UpdateGroupByCenterSnGroupSn", ReplyAction:="*")>  _
    Function BeginUpdateGroupByCenterSnGroupSn(ByVal request As VoiceBoxService.MainService.UpdateGroupByCenterSnGroupSnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes UpdateGroupByCenterSnGroupSn for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndUpdateGroupByCenterSnGroupSn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateGroupByCenterSnGroupSnResponse
    
    ''' <summary>
    ''' Blocking AddGroupByCenterSnGroupSn call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/AddGroupByCenterSnGroupSn", ReplyAction:="*")>  _
    Function AddGroupByCenterSnGroupSn(ByVal request As VoiceBoxService.MainService.AddGroupByCenterSnGroupSnRequest) As VoiceBoxService.MainService.AddGroupByCenterSnGroupSnResponse
    
    ''' <summary>
    ''' Async start for AddGroupByCenterSnGroupSn under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/AddGroupByCenterSnGroupSn", ReplyAction:="*")>  _
    Function BeginAddGroupByCenterSnGroupSn(ByVal request As VoiceBoxService.MainService.AddGroupByCenterSnGroupSnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends AddGroupByCenterSnGroupSn; call exactly once per Begin.
    ''' </summary>
    Function EndAddGroupByCenterSnGroupSn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.AddGroupByCenterSnGroupSnResponse
    
    ''' <summary>
    ''' Synchronous DeleteGroupByCenterSnGroupSn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DeleteGroupByCenterSnGroupSn", ReplyAction:="*")>  _
    Function DeleteGroupByCenterSnGroupSn(ByVal request As VoiceBoxService.MainService.DeleteGroupByCenterSnGroupSnRequest) As VoiceBoxService.MainService.DeleteGroupByCenterSnGroupSnResponse
    
    ''' <summary>
    ''' Begins DeleteGroupByCenterSnGroupSn and returns immediately.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/DeleteGroupByCenterSnGroupSn", ReplyAction:="*")>  _
    Function BeginDeleteGroupByCenterSnGroupSn(ByVal request As VoiceBoxService.MainService.DeleteGroupByCenterSnGroupSnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes DeleteGroupByCenterSnGroupSn and yields its response wrapper.
    ''' </summary>
    Function EndDeleteGroupByCenterSnGroupSn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DeleteGroupByCenterSnGroupSnResponse
    
    ''' <summary>
    ''' Blocking UpdateVehicleByCenterSnVehicleSn call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/UpdateVehicleByCenterSnVehicleSn", ReplyAction:="*")>  _
    Function UpdateVehicleByCenterSnVehicleSn(ByVal request As VoiceBoxService.MainService.UpdateVehicleByCenterSnVehicleSnRequest) As VoiceBoxService.MainService.UpdateVehicleByCenterSnVehicleSnResponse
    
    ''' <summary>
    ''' Async start of UpdateVehicleByCenterSnVehicleSn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/UpdateVehicleByCenterSnVehicleSn", ReplyAction:="*")>  _
    Function BeginUpdateVehicleByCenterSnVehicleSn(ByVal request As VoiceBoxService.MainService.UpdateVehicleByCenterSnVehicleSnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends UpdateVehicleByCenterSnVehicleSn; name-paired with its Begin method.
    ''' </summary>
    Function EndUpdateVehicleByCenterSnVehicleSn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateVehicleByCenterSnVehicleSnResponse
    
    ''' <summary>
    ''' Synchronous AddIMEIVehicleByCenterSnForZenriRen; IMEI is in capitals in the Action and must
    ''' match as written.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/AddIMEIVehicleByCenterSnForZenriRen", ReplyAction:="*")>  _
    Function AddIMEIVehicleByCenterSnForZenriRen(ByVal request As VoiceBoxService.MainService.AddIMEIVehicleByCenterSnForZenriRenRequest) As VoiceBoxService.MainService.AddIMEIVehicleByCenterSnForZenriRenResponse
    
    ''' <summary>
    ''' Non-blocking start for AddIMEIVehicleByCenterSnForZenriRen.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/AddIMEIVehicleByCenterSnForZenriRen", ReplyAction:="*")>  _
    Function BeginAddIMEIVehicleByCenterSnForZenriRen(ByVal request As VoiceBoxService.MainService.AddIMEIVehicleByCenterSnForZenriRenRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes AddIMEIVehicleByCenterSnForZenriRen and rethrows faults or timeouts.
    ''' </summary>
    Function EndAddIMEIVehicleByCenterSnForZenriRen(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.AddIMEIVehicleByCenterSnForZenriRenResponse
    
    ''' <summary>
    ''' Blocking AddVehicleByCenterSnVehicleSn call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/AddVehicleByCenterSnVehicleSn", ReplyAction:="*")>  _
    Function AddVehicleByCenterSnVehicleSn(ByVal request As VoiceBoxService.MainService.AddVehicleByCenterSnVehicleSnRequest) As VoiceBoxService.MainService.AddVehicleByCenterSnVehicleSnResponse
    
    ''' <summary>
    ''' Async start for AddVehicleByCenterSnVehicleSn under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/AddVehicleByCenterSnVehicleSn", ReplyAction:="*")>  _
    Function BeginAddVehicleByCenterSnVehicleSn(ByVal request As VoiceBoxService.MainService.AddVehicleByCenterSnVehicleSnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends AddVehicleByCenterSnVehicleSn for the matching IAsyncResult.
    ''' </summary>
    Function EndAddVehicleByCenterSnVehicleSn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.AddVehicleByCenterSnVehicleSnResponse
    
    ''' <summary>
    ''' Synchronous AddExistsVehicleByCenterSnVehicleSn, a separate Action from
    ''' AddVehicleByCenterSnVehicleSn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/AddExistsVehicleByCenterSnVehicleSn", ReplyAction:="*")>  _
    Function AddExistsVehicleByCenterSnVehicleSn(ByVal request As VoiceBoxService.MainService.AddExistsVehicleByCenterSnVehicleSnRequest) As VoiceBoxService.MainService.AddExistsVehicleByCenterSnVehicleSnResponse
    
    ''' <summary>
    ''' Begin half of AddExistsVehicleByCenterSnVehicleSn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/AddExistsVehicleByCenterSnVehicleSn", ReplyAction:="*")>  _
    Function BeginAddExistsVehicleByCenterSnVehicleSn(ByVal request As VoiceBoxService.MainService.AddExistsVehicleByCenterSnVehicleSnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes AddExistsVehicleByCenterSnVehicleSn and returns its response wrapper.
    ''' </summary>
    Function EndAddExistsVehicleByCenterSnVehicleSn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.AddExistsVehicleByCenterSnVehicleSnResponse
    
    ''' <summary>
    ''' Blocking DeleteVehicleByCenterSnVehicleSn call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DeleteVehicleByCenterSnVehicleSn", ReplyAction:="*")>  _
    Function DeleteVehicleByCenterSnVehicleSn(ByVal request As VoiceBoxService.MainService.DeleteVehicleByCenterSnVehicleSnRequest) As VoiceBoxService.MainService.DeleteVehicleByCenterSnVehicleSnResponse
    
    ''' <summary>
    ''' Async start of DeleteVehicleByCenterSnVehicleSn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/DeleteVehicleByCenterSnVehicleSn", ReplyAction:="*")>  _
    Function BeginDeleteVehicleByCenterSnVehicleSn(ByVal request As VoiceBoxService.MainService.DeleteVehicleByCenterSnVehicleSnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends DeleteVehicleByCenterSnVehicleSn; blocks while pending.
    ''' </summary>
    Function EndDeleteVehicleByCenterSnVehicleSn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DeleteVehicleByCenterSnVehicleSnResponse
    
    ''' <summary>
    ''' Synchronous QueryVehicleByCenterSnVehicleNo.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryVehicleByCenterSnVehicleNo", ReplyAction:="*")>  _
    Function QueryVehicleByCenterSnVehicleNo(ByVal request As VoiceBoxService.MainService.QueryVehicleByCenterSnVehicleNoRequest) As VoiceBoxService.MainService.QueryVehicleByCenterSnVehicleNoResponse
    
    ''' <summary>
    ''' Non-blocking start for QueryVehicleByCenterSnVehicleNo.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/QueryVehicleByCenterSnVehicleNo", ReplyAction:="*")>  _
    Function BeginQueryVehicleByCenterSnVehicleNo(ByVal request As VoiceBoxService.MainService.QueryVehicleByCenterSnVehicleNoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes QueryVehicleByCenterSnVehicleNo and rethrows any failure.
    ''' </summary>
    Function EndQueryVehicleByCenterSnVehicleNo(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.QueryVehicleByCenterSnVehicleNoResponse
    
    ''' <summary>
    ''' Blocking QueryVehicleByCenterSnTerminalid call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryVehicleByCenterSnTerminalid", ReplyAction:="*")>  _
    Function QueryVehicleByCenterSnTerminalid(ByVal request As VoiceBoxService.MainService.QueryVehicleByCenterSnTerminalidRequest) As VoiceBoxService.MainService.QueryVehicleByCenterSnTerminalidResponse
    
    ''' <summary>
    ''' Async start for QueryVehicleByCenterSnTerminalid under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/QueryVehicleByCenterSnTerminalid", ReplyAction:="*")>  _
    Function BeginQueryVehicleByCenterSnTerminalid(ByVal request As VoiceBoxService.MainService.QueryVehicleByCenterSnTerminalidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends QueryVehicleByCenterSnTerminalid for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndQueryVehicleByCenterSnTerminalid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.QueryVehicleByCenterSnTerminalidResponse
    
    ''' <summary>
    ''' Synchronous QueryVehicleByTerminalidForZenriRen.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryVehicleByTerminalidForZenriRen", ReplyAction:="*")>  _
    Function QueryVehicleByTerminalidForZenriRen(ByVal request As VoiceBoxService.MainService.QueryVehicleByTerminalidForZenriRenRequest) As VoiceBoxService.MainService.QueryVehicleByTerminalidForZenriRenResponse
    
    ''' <summary>
    ''' Begins QueryVehicleByTerminalidForZenriRen asynchronously.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/QueryVehicleByTerminalidForZenriRen", ReplyAction:="*")>  _
    Function BeginQueryVehicleByTerminalidForZenriRen(ByVal request As VoiceBoxService.MainService.QueryVehicleByTerminalidForZenriRenRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes QueryVehicleByTerminalidForZenriRen; call once per Begin.
    ''' </summary>
    Function EndQueryVehicleByTerminalidForZenriRen(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.QueryVehicleByTerminalidForZenriRenResponse
    
    ''' <summary>
    ''' Blocking CmdNormalReport call; the many Cmd operations below each carry their own Action and
    ''' wrapper pair.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdNormalReport", ReplyAction:="*")>  _
    Function CmdNormalReport(ByVal request As VoiceBoxService.MainService.CmdNormalReportRequest) As VoiceBoxService.MainService.CmdNormalReportResponse
    
    ''' <summary>
    ''' Async start of CmdNormalReport.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdNormalReport", ReplyAction:="*")>  _
    Function BeginCmdNormalReport(ByVal request As VoiceBoxService.MainService.CmdNormalReportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends CmdNormalReport and yields its response wrapper.
    ''' </summary>
    Function EndCmdNormalReport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdNormalReportResponse
    
    ''' <summary>
    ''' Synchronous CmdVehicleDistanceReport.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdVehicleDistanceReport", ReplyAction:="*")>  _
    Function CmdVehicleDistanceReport(ByVal request As VoiceBoxService.MainService.CmdVehicleDistanceReportRequest) As VoiceBoxService.MainService.CmdVehicleDistanceReportResponse
    
    ''' <summary>
    ''' Non-blocking start for CmdVehicleDistanceReport.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdVehicleDistanceReport", ReplyAction:="*")>  _
    Function BeginCmdVehicleDistanceReport(ByVal request As VoiceBoxService.MainService.CmdVehicleDistanceReportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes CmdVehicleDistanceReport; name-paired with its Begin.
    ''' </summary>
    Function EndCmdVehicleDistanceReport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdVehicleDistanceReportResponse
    
    ''' <summary>
    ''' Blocking CmdOilReportExtend call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdOilReportExtend", ReplyAction:="*")>  _
    Function CmdOilReportExtend(ByVal request As VoiceBoxService.MainService.CmdOilReportExtendRequest) As VoiceBoxService.MainService.CmdOilReportExtendResponse
    
    ''' <summary>
    ''' Async start for CmdOilReportExtend under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdOilReportExtend", ReplyAction:="*")>  _
    Function BeginCmdOilReportExtend(ByVal request As VoiceBoxService.MainService.CmdOilReportExtendRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends CmdOilReportExtend and rethrows faults or timeouts.
    ''' </summary>
    Function EndCmdOilReportExtend(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdOilReportExtendResponse
    
    ''' <summary>
    ''' Synchronous CmdOilReportExtendOil; the extra suffix makes it a separate Action from
    ''' CmdOilReportExtend.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdOilReportExtendOil", ReplyAction:="*")>  _
    Function CmdOilReportExtendOil(ByVal request As VoiceBoxService.MainService.CmdOilReportExtendOilRequest) As VoiceBoxService.MainService.CmdOilReportExtendOilResponse
    
    ''' <summary>
    ''' Begin half of CmdOilReportExtendOil.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdOilReportExtendOil", ReplyAction:="*")>  _
    Function BeginCmdOilReportExtendOil(ByVal request As VoiceBoxService.MainService.CmdOilReportExtendOilRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes CmdOilReportExtendOil for the matching IAsyncResult.
    ''' </summary>
    Function EndCmdOilReportExtendOil(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdOilReportExtendOilResponse
    
    ''' <summary>
    ''' Blocking CmdDailyReport call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdDailyReport", ReplyAction:="*")>  _
    Function CmdDailyReport(ByVal request As VoiceBoxService.MainService.CmdDailyReportRequest) As VoiceBoxService.MainService.CmdDailyReportResponse
    
    ''' <summary>
    ''' Async start of CmdDailyReport.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdDailyReport", ReplyAction:="*")>  _
    Function BeginCmdDailyReport(ByVal request As VoiceBoxService.MainService.CmdDailyReportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends CmdDailyReport and returns its response wrapper.
    ''' </summary>
    Function EndCmdDailyReport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdDailyReportResponse
    
    ''' <summary>
    ''' Synchronous CmdPhotoReport; image data in the reply is bounded by the binding's received
    ''' message size.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdPhotoReport", ReplyAction:="*")>  _
    Function CmdPhotoReport(ByVal request As VoiceBoxService.MainService.CmdPhotoReportRequest) As VoiceBoxService.MainService.CmdPhotoReportResponse
    
    ''' <summary>
    ''' Non-blocking start for CmdPhotoReport.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdPhotoReport", ReplyAction:="*")>  _
    Function BeginCmdPhotoReport(ByVal request As VoiceBoxService.MainService.CmdPhotoReportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes CmdPhotoReport; a quota exceeded on the reply surfaces here.
    ''' </summary>
    Function EndCmdPhotoReport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdPhotoReportResponse
    
    ''' <summary>
    ''' Blocking CmdPhotoDelete call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdPhotoDelete", ReplyAction:="*")>  _
    Function CmdPhotoDelete(ByVal request As VoiceBoxService.MainService.CmdPhotoDeleteRequest) As VoiceBoxService.MainService.CmdPhotoDeleteResponse
    
    ''' <summary>
    ''' Async start for CmdPhotoDelete under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdPhotoDelete", ReplyAction:="*")>  _
    Function BeginCmdPhotoDelete(ByVal request As VoiceBoxService.MainService.CmdPhotoDeleteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends CmdPhotoDelete; blocks if still pending.
    ''' </summary>
    Function EndCmdPhotoDelete(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdPhotoDeleteResponse
    
    ''' <summary>
    ''' Synchronous GetLastPlanetDataByCenterSNMultiVsn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetLastPlanetDataByCenterSNMultiVsn", ReplyAction:="*")>  _
    Function GetLastPlanetDataByCenterSNMultiVsn(ByVal request As VoiceBoxService.MainService.GetLastPlanetDataByCenterSNMultiVsnRequest) As VoiceBoxService.MainService.GetLastPlanetDataByCenterSNMultiVsnResponse
    
    ''' <summary>
    ''' Begins GetLastPlanetDataByCenterSNMultiVsn and returns at once.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetLastPlanetDataByCenterSNMultiVsn", ReplyAction:="*")>  _
    Function BeginGetLastPlanetDataByCenterSNMultiVsn(ByVal request As VoiceBoxService.MainService.GetLastPlanetDataByCenterSNMultiVsnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetLastPlanetDataByCenterSNMultiVsn and rethrows any failure.
    ''' </summary>
    Function EndGetLastPlanetDataByCenterSNMultiVsn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetLastPlanetDataByCenterSNMultiVsnResponse
    
    ''' <summary>
    ''' Blocking GetAllLastPlanetDataByCenterSN call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetAllLastPlanetDataByCenterSN", ReplyAction:="*")>  _
    Function GetAllLastPlanetDataByCenterSN(ByVal request As VoiceBoxService.MainService.GetAllLastPlanetDataByCenterSNRequest) As VoiceBoxService.MainService.GetAllLastPlanetDataByCenterSNResponse
    
    ''' <summary>
    ''' Async start of GetAllLastPlanetDataByCenterSN.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetAllLastPlanetDataByCenterSN", ReplyAction:="*")>  _
    Function BeginGetAllLastPlanetDataByCenterSN(ByVal request As VoiceBoxService.MainService.GetAllLastPlanetDataByCenterSNRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetAllLastPlanetDataByCenterSN for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndGetAllLastPlanetDataByCenterSN(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetAllLastPlanetDataByCenterSNResponse
    
    ''' <summary>
    ''' Synchronous GetAllNextLevelSubUsersByCenterSN.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetAllNextLevelSubUsersByCenterSN", ReplyAction:="*")>  _
    Function GetAllNextLevelSubUsersByCenterSN(ByVal request As VoiceBoxService.MainService.GetAllNextLevelSubUsersByCenterSNRequest) As VoiceBoxService.MainService.GetAllNextLevelSubUsersByCenterSNResponse
    
    ''' <summary>
    ''' Non-blocking start for GetAllNextLevelSubUsersByCenterSN.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetAllNextLevelSubUsersByCenterSN", ReplyAction:="*")>  _
    Function BeginGetAllNextLevelSubUsersByCenterSN(ByVal request As VoiceBoxService.MainService.GetAllNextLevelSubUsersByCenterSNRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetAllNextLevelSubUsersByCenterSN; call exactly once per Begin.
    ''' </summary>
    Function EndGetAllNextLevelSubUsersByCenterSN(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetAllNextLevelSubUsersByCenterSNResponse
    
    ''' <summary>
    ''' Blocking GetAllSubObjectByCenterSN call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetAllSubObjectByCenterSN", ReplyAction:="*")>  _
    Function GetAllSubObjectByCenterSN(ByVal request As VoiceBoxService.MainService.GetAllSubObjectByCenterSNRequest) As VoiceBoxService.MainService.GetAllSubObjectByCenterSNResponse
    
    ''' <summary>
    ''' Async start for GetAllSubObjectByCenterSN under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetAllSubObjectByCenterSN", ReplyAction:="*")>  _
    Function BeginGetAllSubObjectByCenterSN(ByVal request As VoiceBoxService.MainService.GetAllSubObjectByCenterSNRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetAllSubObjectByCenterSN and yields its response wrapper.
    ''' </summary>
    Function EndGetAllSubObjectByCenterSN(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetAllSubObjectByCenterSNResponse
    
    ''' <summary>
    ''' Synchronous CreateUserByCenterSN.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CreateUserByCenterSN", ReplyAction:="*")>  _
    Function CreateUserByCenterSN(ByVal request As VoiceBoxService.MainService.CreateUserByCenterSNRequest) As VoiceBoxService.MainService.CreateUserByCenterSNResponse
    
    ''' <summary>
    ''' Begin half of CreateUserByCenterSN.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CreateUserByCenterSN", ReplyAction:="*")>  _
    Function BeginCreateUserByCenterSN(ByVal request As VoiceBoxService.MainService.CreateUserByCenterSNRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes CreateUserByCenterSN; name-paired with its Begin method.
    ''' </summary>
    Function EndCreateUserByCenterSN(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CreateUserByCenterSNResponse
    
    ''' <summary>
    ''' Blocking ModifyUserByCenterSN call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ModifyUserByCenterSN", ReplyAction:="*")>  _
    Function ModifyUserByCenterSN(ByVal request As VoiceBoxService.MainService.ModifyUserByCenterSNRequest) As VoiceBoxService.MainService.ModifyUserByCenterSNResponse
    
    ''' <summary>
    ''' Async start of ModifyUserByCenterSN.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ModifyUserByCenterSN", ReplyAction:="*")>  _
    Function BeginModifyUserByCenterSN(ByVal request As VoiceBoxService.MainService.ModifyUserByCenterSNRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends ModifyUserByCenterSN and rethrows faults or timeouts.
    ''' </summary>
    Function EndModifyUserByCenterSN(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.ModifyUserByCenterSNResponse
    
    ''' <summary>
    ''' Synchronous DeleteUserByCenterSN.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DeleteUserByCenterSN", ReplyAction:="*")>  _
    Function DeleteUserByCenterSN(ByVal request As VoiceBoxService.MainService.DeleteUserByCenterSNRequest) As VoiceBoxService.MainService.DeleteUserByCenterSNResponse
    
    ''' <summary>
    ''' Non-blocking start for DeleteUserByCenterSN.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/DeleteUserByCenterSN", ReplyAction:="*")>  _
    Function BeginDeleteUserByCenterSN(ByVal request As VoiceBoxService.MainService.DeleteUserByCenterSNRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes DeleteUserByCenterSN for the matching IAsyncResult.
    ''' </summary>
    Function EndDeleteUserByCenterSN(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DeleteUserByCenterSNResponse
    
    ''' <summary>
    ''' Blocking MoveVehicleFromUser call, an Action separate from MoveVehicleToUser.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MoveVehicleFromUser", ReplyAction:="*")>  _
    Function MoveVehicleFromUser(ByVal request As VoiceBoxService.MainService.MoveVehicleFromUserRequest) As VoiceBoxService.MainService.MoveVehicleFromUserResponse
    
    ''' <summary>
    ''' Async start for MoveVehicleFromUser under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/MoveVehicleFromUser", ReplyAction:="*")>  _
    Function BeginMoveVehicleFromUser(ByVal request As VoiceBoxService.MainService.MoveVehicleFromUserRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends MoveVehicleFromUser and returns its response wrapper.
    ''' </summary>
    Function EndMoveVehicleFromUser(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.MoveVehicleFromUserResponse
    
    ''' <summary>
    ''' Synchronous MoveVehicleToUser.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MoveVehicleToUser", ReplyAction:="*")>  _
    Function MoveVehicleToUser(ByVal request As VoiceBoxService.MainService.MoveVehicleToUserRequest) As VoiceBoxService.MainService.MoveVehicleToUserResponse
    
    ''' <summary>
    ''' Begins MoveVehicleToUser asynchronously.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/MoveVehicleToUser", ReplyAction:="*")>  _
    Function BeginMoveVehicleToUser(ByVal request As VoiceBoxService.MainService.MoveVehicleToUserRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes MoveVehicleToUser; blocks while pending.
    ''' </summary>
    Function EndMoveVehicleToUser(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.MoveVehicleToUserResponse
    
    ''' <summary>
    ''' Blocking MoveGroupsToDstGroup call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MoveGroupsToDstGroup", ReplyAction:="*")>  _
    Function MoveGroupsToDstGroup(ByVal request As VoiceBoxService.MainService.MoveGroupsToDstGroupRequest) As VoiceBoxService.MainService.MoveGroupsToDstGroupResponse
    
    ''' <summary>
    ''' Async start of MoveGroupsToDstGroup.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/MoveGroupsToDstGroup", ReplyAction:="*")>  _
    Function BeginMoveGroupsToDstGroup(ByVal request As VoiceBoxService.MainService.MoveGroupsToDstGroupRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends MoveGroupsToDstGroup and rethrows any failure.
    ''' </summary>
    Function EndMoveGroupsToDstGroup(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.MoveGroupsToDstGroupResponse
    
    ''' <summary>
    ''' Synchronous ChangeUserPwd; the request wrapper's contents go over the wire with whatever
    ''' protection the configured binding provides.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ChangeUserPwd", ReplyAction:="*")>  _
    Function ChangeUserPwd(ByVal request As VoiceBoxService.MainService.ChangeUserPwdRequest) As VoiceBoxService.MainService.ChangeUserPwdResponse
    
    ''' <summary>
    ''' Non-blocking start for ChangeUserPwd.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ChangeUserPwd", ReplyAction:="*")>  _
    Function BeginChangeUserPwd(ByVal request As VoiceBoxService.MainService.ChangeUserPwdRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes ChangeUserPwd for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndChangeUserPwd(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.ChangeUserPwdResponse
    
    ''' <summary>
    ''' Blocking GetAlertLogByTid call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetAlertLogByTid", ReplyAction:="*")>  _
    Function GetAlertLogByTid(ByVal request As VoiceBoxService.MainService.GetAlertLogByTidRequest) As VoiceBoxService.MainService.GetAlertLogByTidResponse
    
    ''' <summary>
    ''' Async start for GetAlertLogByTid under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetAlertLogByTid", ReplyAction:="*")>  _
    Function BeginGetAlertLogByTid(ByVal request As VoiceBoxService.MainService.GetAlertLogByTidRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetAlertLogByTid; call once per Begin.
    ''' </summary>
    Function EndGetAlertLogByTid(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetAlertLogByTidResponse
    
    ''' <summary>
    ''' Synchronous GetAlertLogByVnoForZenriRen.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetAlertLogByVnoForZenriRen", ReplyAction:="*")>  _
    Function GetAlertLogByVnoForZenriRen(ByVal request As VoiceBoxService.MainService.GetAlertLogByVnoForZenriRenRequest) As VoiceBoxService.MainService.GetAlertLogByVnoForZenriRenResponse
    
    ''' <summary>
    ''' Begin half of GetAlertLogByVnoForZenriRen.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetAlertLogByVnoForZenriRen", ReplyAction:="*")>  _
    Function BeginGetAlertLogByVnoForZenriRen(ByVal request As VoiceBoxService.MainService.GetAlertLogByVnoForZenriRenRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetAlertLogByVnoForZenriRen and yields its response wrapper.
    ''' </summary>
    Function EndGetAlertLogByVnoForZenriRen(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetAlertLogByVnoForZenriRenResponse
    
    ''' <summary>
    ''' Blocking GetAlertLog call; its Action is a prefix of the ByTid and ByVno variants but is
    ''' matched exactly as its own operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetAlertLog", ReplyAction:="*")>  _
    Function GetAlertLog(ByVal request As VoiceBoxService.MainService.GetAlertLogRequest) As VoiceBoxService.MainService.GetAlertLogResponse
    
    ''' <summary>
    ''' Async start of GetAlertLog.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetAlertLog", ReplyAction:="*")>  _
    Function BeginGetAlertLog(ByVal request As VoiceBoxService.MainService.GetAlertLogRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetAlertLog; name-paired with its Begin.
    ''' </summary>
    Function EndGetAlertLog(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetAlertLogResponse
    
    ''' <summary>
    ''' Synchronous UpdateAlertLogByTidDate.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/UpdateAlertLogByTidDate", ReplyAction:="*")>  _
    Function UpdateAlertLogByTidDate(ByVal request As VoiceBoxService.MainService.UpdateAlertLogByTidDateRequest) As VoiceBoxService.MainService.UpdateAlertLogByTidDateResponse
    
    ''' <summary>
    ''' Non-blocking start for UpdateAlertLogByTidDate.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/UpdateAlertLogByTidDate", ReplyAction:="*")>  _
    Function BeginUpdateAlertLogByTidDate(ByVal request As VoiceBoxService.MainService.UpdateAlertLogByTidDateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes UpdateAlertLogByTidDate and rethrows faults or timeouts.
    ''' </summary>
    Function EndUpdateAlertLogByTidDate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateAlertLogByTidDateResponse
    
    ''' <summary>
    ''' Blocking GetLastestAlertLog call; the literal is spelled Lastest and must keep that spelling
    ''' to reach the server operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetLastestAlertLog", ReplyAction:="*")>  _
    Function GetLastestAlertLog(ByVal request As VoiceBoxService.MainService.GetLastestAlertLogRequest) As VoiceBoxService.MainService.GetLastestAlertLogResponse
    
    ''' <summary>
    ''' Async start for GetLastestAlertLog under the identical literal.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetLastestAlertLog", ReplyAction:="*")>  _
    Function BeginGetLastestAlertLog(ByVal request As VoiceBoxService.MainService.GetLastestAlertLogRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetLastestAlertLog for the matching IAsyncResult.
    ''' </summary>
    Function EndGetLastestAlertLog(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetLastestAlertLogResponse
    
    ''' <summary>
    ''' Synchronous GetOprLog.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetOprLog", ReplyAction:="*")>  _
    Function GetOprLog(ByVal request As VoiceBoxService.MainService.GetOprLogRequest) As VoiceBoxService.MainService.GetOprLogResponse
    
    ''' <summary>
    ''' Begins GetOprLog and returns immediately.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetOprLog", ReplyAction:="*")>  _
    Function BeginGetOprLog(ByVal request As VoiceBoxService.MainService.GetOprLogRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetOprLog and returns its response wrapper.
    ''' </summary>
    Function EndGetOprLog(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetOprLogResponse
    
    ''' <summary>
    ''' Blocking GetMapAdditionalsSingle call, distinct from the plural GetMapAdditionals Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetMapAdditionalsSingle", ReplyAction:="*")>  _
    Function GetMapAdditionalsSingle(ByVal request As VoiceBoxService.MainService.GetMapAdditionalsSingleRequest) As VoiceBoxService.MainService.GetMapAdditionalsSingleResponse
    
    ''' <summary>
    ''' Async start of GetMapAdditionalsSingle.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetMapAdditionalsSingle", ReplyAction:="*")>  _
    Function BeginGetMapAdditionalsSingle(ByVal request As VoiceBoxService.MainService.GetMapAdditionalsSingleRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetMapAdditionalsSingle; blocks if still pending.
    ''' </summary>
    Function EndGetMapAdditionalsSingle(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetMapAdditionalsSingleResponse
    
    ''' <summary>
    ''' Synchronous GetMapAdditionals; note the Update, Add and Delete operations below spell the
    ''' word Addtionals, so the two spellings are separate Actions.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetMapAdditionals", ReplyAction:="*")>  _
    Function GetMapAdditionals(ByVal request As VoiceBoxService.MainService.GetMapAdditionalsRequest) As VoiceBoxService.MainService.GetMapAdditionalsResponse
    
    ''' <summary>
    ''' Non-blocking start for GetMapAdditionals.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetMapAdditionals", ReplyAction:="*")>  _
    Function BeginGetMapAdditionals(ByVal request As VoiceBoxService.MainService.GetMapAdditionalsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetMapAdditionals and rethrows any failure.
    ''' </summary>
    Function EndGetMapAdditionals(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetMapAdditionalsResponse
    
    ''' <summary>
    ''' Blocking GetComOilSetByVsn call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetComOilSetByVsn", ReplyAction:="*")>  _
    Function GetComOilSetByVsn(ByVal request As VoiceBoxService.MainService.GetComOilSetByVsnRequest) As VoiceBoxService.MainService.GetComOilSetByVsnResponse
    
    ''' <summary>
    ''' Async start for GetComOilSetByVsn under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetComOilSetByVsn", ReplyAction:="*")>  _
    Function BeginGetComOilSetByVsn(ByVal request As VoiceBoxService.MainService.GetComOilSetByVsnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetComOilSetByVsn for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndGetComOilSetByVsn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetComOilSetByVsnResponse
    
    ''' <summary>
    ''' Synchronous UpdateComOilSetByVsn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/UpdateComOilSetByVsn", ReplyAction:="*")>  _
    Function UpdateComOilSetByVsn(ByVal request As VoiceBoxService.MainService.UpdateComOilSetByVsnRequest) As VoiceBoxService.MainService.UpdateComOilSetByVsnResponse
    
    ''' <summary>
    ''' Begin half of UpdateComOilSetByVsn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/UpdateComOilSetByVsn", ReplyAction:="*")>  _
    Function BeginUpdateComOilSetByVsn(ByVal request As VoiceBoxService.MainService.UpdateComOilSetByVsnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes UpdateComOilSetByVsn; call exactly once per Begin.
    ''' </summary>
    Function EndUpdateComOilSetByVsn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateComOilSetByVsnResponse
    
    ''' <summary>
    ''' Blocking GetOilOmSetByVsn call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetOilOmSetByVsn", ReplyAction:="*")>  _
    Function GetOilOmSetByVsn(ByVal request As VoiceBoxService.MainService.GetOilOmSetByVsnRequest) As VoiceBoxService.MainService.GetOilOmSetByVsnResponse
    
    ''' <summary>
    ''' Async start of GetOilOmSetByVsn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetOilOmSetByVsn", ReplyAction:="*")>  _
    Function BeginGetOilOmSetByVsn(ByVal request As VoiceBoxService.MainService.GetOilOmSetByVsnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetOilOmSetByVsn and yields its response wrapper.
    ''' </summary>
    Function EndGetOilOmSetByVsn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetOilOmSetByVsnResponse
    
    ''' <summary>
    ''' Synchronous UpdateOilOmSetByVsn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/UpdateOilOmSetByVsn", ReplyAction:="*")>  _
    Function UpdateOilOmSetByVsn(ByVal request As VoiceBoxService.MainService.UpdateOilOmSetByVsnRequest) As VoiceBoxService.MainService.UpdateOilOmSetByVsnResponse
    
    ''' <summary>
    ''' Non-blocking start for UpdateOilOmSetByVsn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/UpdateOilOmSetByVsn", ReplyAction:="*")>  _
    Function BeginUpdateOilOmSetByVsn(ByVal request As VoiceBoxService.MainService.UpdateOilOmSetByVsnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes UpdateOilOmSetByVsn; name-paired with its Begin method.
    ''' </summary>
    Function EndUpdateOilOmSetByVsn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateOilOmSetByVsnResponse
    
    ''' <summary>
    ''' Blocking ImportOilOmSample call; the imported data travels in one request message, subject
    ''' to size quotas.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ImportOilOmSample", ReplyAction:="*")>  _
    Function ImportOilOmSample(ByVal request As VoiceBoxService.MainService.ImportOilOmSampleRequest) As VoiceBoxService.MainService.ImportOilOmSampleResponse
    
    ''' <summary>
    ''' Async start for ImportOilOmSample under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ImportOilOmSample", ReplyAction:="*")>  _
    Function BeginImportOilOmSample(ByVal request As VoiceBoxService.MainService.ImportOilOmSampleRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends ImportOilOmSample and rethrows faults or timeouts.
    ''' </summary>
    Function EndImportOilOmSample(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.ImportOilOmSampleResponse
    
    ''' <summary>
    ''' Synchronous GetOilOmSampleList.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetOilOmSampleList", ReplyAction:="*")>  _
    Function GetOilOmSampleList(ByVal request As VoiceBoxService.MainService.GetOilOmSampleListRequest) As VoiceBoxService.MainService.GetOilOmSampleListResponse
    
    ''' <summary>
    ''' Begins GetOilOmSampleList asynchronously.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetOilOmSampleList", ReplyAction:="*")>  _
    Function BeginGetOilOmSampleList(ByVal request As VoiceBoxService.MainService.GetOilOmSampleListRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetOilOmSampleList for the matching IAsyncResult.
    ''' </summary>
    Function EndGetOilOmSampleList(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetOilOmSampleListResponse
    
    ''' <summary>
    ''' Blocking ImportDrivers call, also sent as a single request message.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ImportDrivers", ReplyAction:="*")>  _
    Function ImportDrivers(ByVal request As VoiceBoxService.MainService.ImportDriversRequest) As VoiceBoxService.MainService.ImportDriversResponse
    
    ''' <summary>
    ''' Async start of ImportDrivers.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ImportDrivers", ReplyAction:="*")>  _
    Function BeginImportDrivers(ByVal request As VoiceBoxService.MainService.ImportDriversRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends ImportDrivers and returns its response wrapper.
    ''' </summary>
    Function EndImportDrivers(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.ImportDriversResponse
    
    ''' <summary>
    ''' Synchronous UpdateOilOmSample.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/UpdateOilOmSample", ReplyAction:="*")>  _
    Function UpdateOilOmSample(ByVal request As VoiceBoxService.MainService.UpdateOilOmSampleRequest) As VoiceBoxService.MainService.UpdateOilOmSampleResponse
    
    ''' <summary>
    ''' Non-blocking start for UpdateOilOmSample.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/UpdateOilOmSample", ReplyAction:="*")>  _
    Function BeginUpdateOilOmSample(ByVal request As VoiceBoxService.MainService.UpdateOilOmSampleRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes UpdateOilOmSample; blocks while pending.
    ''' </summary>
    Function EndUpdateOilOmSample(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateOilOmSampleResponse
    
    ''' <summary>
    ''' Blocking DeleteOilOmSample call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DeleteOilOmSample", ReplyAction:="*")>  _
    Function DeleteOilOmSample(ByVal request As VoiceBoxService.MainService.DeleteOilOmSampleRequest) As VoiceBoxService.MainService.DeleteOilOmSampleResponse
    
    ''' <summary>
    ''' Async start for DeleteOilOmSample under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/DeleteOilOmSample", ReplyAction:="*")>  _
    Function BeginDeleteOilOmSample(ByVal request As VoiceBoxService.MainService.DeleteOilOmSampleRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends DeleteOilOmSample and rethrows any failure.
    ''' </summary>
    Function EndDeleteOilOmSample(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DeleteOilOmSampleResponse
    
    ''' <summary>
    ''' Synchronous InsertOilOmSample; a separate Action from ImportOilOmSample.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/InsertOilOmSample", ReplyAction:="*")>  _
    Function InsertOilOmSample(ByVal request As VoiceBoxService.MainService.InsertOilOmSampleRequest) As VoiceBoxService.MainService.InsertOilOmSampleResponse
    
    ''' <summary>
    ''' Begin half of InsertOilOmSample.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/InsertOilOmSample", ReplyAction:="*")>  _
    Function BeginInsertOilOmSample(ByVal request As VoiceBoxService.MainService.InsertOilOmSampleRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes InsertOilOmSample for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndInsertOilOmSample(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.InsertOilOmSampleResponse
    
    ''' <summary>
    ''' Blocking GetUpdateLog call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetUpdateLog", ReplyAction:="*")>  _
    Function GetUpdateLog(ByVal request As VoiceBoxService.MainService.GetUpdateLogRequest) As VoiceBoxService.MainService.GetUpdateLogResponse
    
    ''' <summary>
    ''' Async start of GetUpdateLog.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetUpdateLog", ReplyAction:="*")>  _
    Function BeginGetUpdateLog(ByVal request As VoiceBoxService.MainService.GetUpdateLogRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetUpdateLog; call once per Begin.
    ''' </summary>
    Function EndGetUpdateLog(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetUpdateLogResponse
    
    ''' <summary>
    ''' Synchronous UpdateMapAddtionalsPoint; Point, Line and Region each have their own Update, Add
    ''' and Delete Actions.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/UpdateMapAddtionalsPoint", ReplyAction:="*")>  _
    Function UpdateMapAddtionalsPoint(ByVal request As VoiceBoxService.MainService.UpdateMapAddtionalsPointRequest) As VoiceBoxService.MainService.UpdateMapAddtionalsPointResponse
    
    ''' <summary>
    ''' Non-blocking start for UpdateMapAddtionalsPoint.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/UpdateMapAddtionalsPoint", ReplyAction:="*")>  _
    Function BeginUpdateMapAddtionalsPoint(ByVal request As VoiceBoxService.MainService.UpdateMapAddtionalsPointRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes UpdateMapAddtionalsPoint and yields its response wrapper.
    ''' </summary>
    Function EndUpdateMapAddtionalsPoint(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateMapAddtionalsPointResponse
    
    ''' <summary>
    ''' Blocking UpdateMapAddtionalsLine call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/UpdateMapAddtionalsLine", ReplyAction:="*")>  _
    Function UpdateMapAddtionalsLine(ByVal request As VoiceBoxService.MainService.UpdateMapAddtionalsLineRequest) As VoiceBoxService.MainService.UpdateMapAddtionalsLineResponse
    
    ''' <summary>
    ''' Async start for UpdateMapAddtionalsLine under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/UpdateMapAddtionalsLine", ReplyAction:="*")>  _
    Function BeginUpdateMapAddtionalsLine(ByVal request As VoiceBoxService.MainService.UpdateMapAddtionalsLineRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends UpdateMapAddtionalsLine; name-paired with its Begin.
    ''' </summary>
    Function EndUpdateMapAddtionalsLine(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateMapAddtionalsLineResponse
    
    ''' <summary>
    ''' Synchronous UpdateMapAddtionalsRegion.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/UpdateMapAddtionalsRegion", ReplyAction:="*")>  _
    Function UpdateMapAddtionalsRegion(ByVal request As VoiceBoxService.MainService.UpdateMapAddtionalsRegionRequest) As VoiceBoxService.MainService.UpdateMapAddtionalsRegionResponse
    
    ''' <summary>
    ''' Begins UpdateMapAddtionalsRegion and returns at once.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/UpdateMapAddtionalsRegion", ReplyAction:="*")>  _
    Function BeginUpdateMapAddtionalsRegion(ByVal request As VoiceBoxService.MainService.UpdateMapAddtionalsRegionRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes UpdateMapAddtionalsRegion and rethrows faults or timeouts.
    ''' </summary>
    Function EndUpdateMapAddtionalsRegion(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.UpdateMapAddtionalsRegionResponse
    
    ''' <summary>
    ''' Blocking AddMapAddtionalsPoint call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/AddMapAddtionalsPoint", ReplyAction:="*")>  _
    Function AddMapAddtionalsPoint(ByVal request As VoiceBoxService.MainService.AddMapAddtionalsPointRequest) As VoiceBoxService.MainService.AddMapAddtionalsPointResponse
    
    ''' <summary>
    ''' Async start of AddMapAddtionalsPoint.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/AddMapAddtionalsPoint", ReplyAction:="*")>  _
    Function BeginAddMapAddtionalsPoint(ByVal request As VoiceBoxService.MainService.AddMapAddtionalsPointRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends AddMapAddtionalsPoint for the matching IAsyncResult.
    ''' </summary>
    Function EndAddMapAddtionalsPoint(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.AddMapAddtionalsPointResponse
    
    ''' <summary>
    ''' Synchronous AddMapAddtionalsLine.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/AddMapAddtionalsLine", ReplyAction:="*")>  _
    Function AddMapAddtionalsLine(ByVal request As VoiceBoxService.MainService.AddMapAddtionalsLineRequest) As VoiceBoxService.MainService.AddMapAddtionalsLineResponse
    
    ''' <summary>
    ''' Non-blocking start for AddMapAddtionalsLine.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/AddMapAddtionalsLine", ReplyAction:="*")>  _
    Function BeginAddMapAddtionalsLine(ByVal request As VoiceBoxService.MainService.AddMapAddtionalsLineRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes AddMapAddtionalsLine and returns its response wrapper.
    ''' </summary>
    Function EndAddMapAddtionalsLine(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.AddMapAddtionalsLineResponse
    
    ''' <summary>
    ''' Blocking AddMapAddtionalsRegion call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/AddMapAddtionalsRegion", ReplyAction:="*")>  _
    Function AddMapAddtionalsRegion(ByVal request As VoiceBoxService.MainService.AddMapAddtionalsRegionRequest) As VoiceBoxService.MainService.AddMapAddtionalsRegionResponse
    
    ''' <summary>
    ''' Async start for AddMapAddtionalsRegion under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/AddMapAddtionalsRegion", ReplyAction:="*")>  _
    Function BeginAddMapAddtionalsRegion(ByVal request As VoiceBoxService.MainService.AddMapAddtionalsRegionRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends AddMapAddtionalsRegion; blocks if still pending.
    ''' </summary>
    Function EndAddMapAddtionalsRegion(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.AddMapAddtionalsRegionResponse
    
    ''' <summary>
    ''' Synchronous DeleteMapAddtionalsPoint.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DeleteMapAddtionalsPoint", ReplyAction:="*")>  _
    Function DeleteMapAddtionalsPoint(ByVal request As VoiceBoxService.MainService.DeleteMapAddtionalsPointRequest) As VoiceBoxService.MainService.DeleteMapAddtionalsPointResponse
    
    ''' <summary>
    ''' Begin half of DeleteMapAddtionalsPoint.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/DeleteMapAddtionalsPoint", ReplyAction:="*")>  _
    Function BeginDeleteMapAddtionalsPoint(ByVal request As VoiceBoxService.MainService.DeleteMapAddtionalsPointRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes DeleteMapAddtionalsPoint and rethrows any failure.
    ''' </summary>
    Function EndDeleteMapAddtionalsPoint(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DeleteMapAddtionalsPointResponse
    
    ''' <summary>
    ''' Blocking DeleteMapAddtionalsLine call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DeleteMapAddtionalsLine", ReplyAction:="*")>  _
    Function DeleteMapAddtionalsLine(ByVal request As VoiceBoxService.MainService.DeleteMapAddtionalsLineRequest) As VoiceBoxService.MainService.DeleteMapAddtionalsLineResponse
    
    ''' <summary>
    ''' Async start of DeleteMapAddtionalsLine.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/DeleteMapAddtionalsLine", ReplyAction:="*")>  _
    Function BeginDeleteMapAddtionalsLine(ByVal request As VoiceBoxService.MainService.DeleteMapAddtionalsLineRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends DeleteMapAddtionalsLine for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndDeleteMapAddtionalsLine(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DeleteMapAddtionalsLineResponse
    
    ''' <summary>
    ''' Synchronous GetAndroidUpdateFile; any file content in the reply must fit the binding's
    ''' received message size.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetAndroidUpdateFile", ReplyAction:="*")>  _
    Function GetAndroidUpdateFile(ByVal request As VoiceBoxService.MainService.GetAndroidUpdateFileRequest) As VoiceBoxService.MainService.GetAndroidUpdateFileResponse
    
    ''' <summary>
    ''' Non-blocking start for GetAndroidUpdateFile.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetAndroidUpdateFile", ReplyAction:="*")>  _
    Function BeginGetAndroidUpdateFile(ByVal request As VoiceBoxService.MainService.GetAndroidUpdateFileRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetAndroidUpdateFile; a quota exceeded on the reply surfaces here.
    ''' </summary>
    Function EndGetAndroidUpdateFile(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetAndroidUpdateFileResponse
    
    ''' <summary>
    ''' Blocking DeleteMapAddtionalsRegion call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DeleteMapAddtionalsRegion", ReplyAction:="*")>  _
    Function DeleteMapAddtionalsRegion(ByVal request As VoiceBoxService.MainService.DeleteMapAddtionalsRegionRequest) As VoiceBoxService.MainService.DeleteMapAddtionalsRegionResponse
    
    ''' <summary>
    ''' Async start for DeleteMapAddtionalsRegion under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/DeleteMapAddtionalsRegion", ReplyAction:="*")>  _
    Function BeginDeleteMapAddtionalsRegion(ByVal request As VoiceBoxService.MainService.DeleteMapAddtionalsRegionRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends DeleteMapAddtionalsRegion; call exactly once per Begin.
    ''' </summary>
    Function EndDeleteMapAddtionalsRegion(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.DeleteMapAddtionalsRegionResponse
    
    ''' <summary>
    ''' Synchronous GetOnlineVehicleReportByCentersn, a separate Action from the Offline report
    ''' below.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetOnlineVehicleReportByCentersn", ReplyAction:="*")>  _
    Function GetOnlineVehicleReportByCentersn(ByVal request As VoiceBoxService.MainService.GetOnlineVehicleReportByCentersnRequest) As VoiceBoxService.MainService.GetOnlineVehicleReportByCentersnResponse
    
    ''' <summary>
    ''' Begins GetOnlineVehicleReportByCentersn asynchronously.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetOnlineVehicleReportByCentersn", ReplyAction:="*")>  _
    Function BeginGetOnlineVehicleReportByCentersn(ByVal request As VoiceBoxService.MainService.GetOnlineVehicleReportByCentersnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetOnlineVehicleReportByCentersn and yields its response wrapper.
    ''' </summary>
    Function EndGetOnlineVehicleReportByCentersn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetOnlineVehicleReportByCentersnResponse
    
    ''' <summary>
    ''' Blocking GetWorkStateReport call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetWorkStateReport", ReplyAction:="*")>  _
    Function GetWorkStateReport(ByVal request As VoiceBoxService.MainService.GetWorkStateReportRequest) As VoiceBoxService.MainService.GetWorkStateReportResponse
    
    ''' <summary>
    ''' Async start of GetWorkStateReport.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetWorkStateReport", ReplyAction:="*")>  _
    Function BeginGetWorkStateReport(ByVal request As VoiceBoxService.MainService.GetWorkStateReportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetWorkStateReport; name-paired with its Begin method.
    ''' </summary>
    Function EndGetWorkStateReport(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetWorkStateReportResponse
    
    ''' <summary>
    ''' Synchronous GetOfflineVehicleReportByCentersn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetOfflineVehicleReportByCentersn", ReplyAction:="*")>  _
    Function GetOfflineVehicleReportByCentersn(ByVal request As VoiceBoxService.MainService.GetOfflineVehicleReportByCentersnRequest) As VoiceBoxService.MainService.GetOfflineVehicleReportByCentersnResponse
    
    ''' <summary>
    ''' Non-blocking start for GetOfflineVehicleReportByCentersn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetOfflineVehicleReportByCentersn", ReplyAction:="*")>  _
    Function BeginGetOfflineVehicleReportByCentersn(ByVal request As VoiceBoxService.MainService.GetOfflineVehicleReportByCentersnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetOfflineVehicleReportByCentersn and rethrows faults or timeouts.
    ''' </summary>
    Function EndGetOfflineVehicleReportByCentersn(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetOfflineVehicleReportByCentersnResponse
    
    ''' <summary>
    ''' Blocking ConvertIp2Coor call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ConvertIp2Coor", ReplyAction:="*")>  _
    Function ConvertIp2Coor(ByVal request As VoiceBoxService.MainService.ConvertIp2CoorRequest) As VoiceBoxService.MainService.ConvertIp2CoorResponse
    
    ''' <summary>
    ''' Async start for ConvertIp2Coor under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ConvertIp2Coor", ReplyAction:="*")>  _
    Function BeginConvertIp2Coor(ByVal request As VoiceBoxService.MainService.ConvertIp2CoorRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends ConvertIp2Coor for the matching IAsyncResult.
    ''' </summary>
    Function EndConvertIp2Coor(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.ConvertIp2CoorResponse
    
    ''' <summary>
    ''' Synchronous CmdQuery.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdQuery", ReplyAction:="*")>  _
    Function CmdQuery(ByVal request As VoiceBoxService.MainService.CmdQueryRequest) As VoiceBoxService.MainService.CmdQueryResponse
    
    ''' <summary>
    ''' Begin half of CmdQuery.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdQuery", ReplyAction:="*")>  _
    Function BeginCmdQuery(ByVal request As VoiceBoxService.MainService.CmdQueryRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes CmdQuery and returns its response wrapper.
    ''' </summary>
    Function EndCmdQuery(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdQueryResponse
    
    ''' <summary>
    ''' Blocking CmdCut call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdCut", ReplyAction:="*")>  _
    Function CmdCut(ByVal request As VoiceBoxService.MainService.CmdCutRequest) As VoiceBoxService.MainService.CmdCutResponse
    
    ''' <summary>
    ''' Async start of CmdCut.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdCut", ReplyAction:="*")>  _
    Function BeginCmdCut(ByVal request As VoiceBoxService.MainService.CmdCutRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends CmdCut; blocks while pending.
    ''' </summary>
    Function EndCmdCut(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdCutResponse
    
    ''' <summary>
    ''' Synchronous CmdOverSpeed.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdOverSpeed", ReplyAction:="*")>  _
    Function CmdOverSpeed(ByVal request As VoiceBoxService.MainService.CmdOverSpeedRequest) As VoiceBoxService.MainService.CmdOverSpeedResponse
    
    ''' <summary>
    ''' Non-blocking start for CmdOverSpeed.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdOverSpeed", ReplyAction:="*")>  _
    Function BeginCmdOverSpeed(ByVal request As VoiceBoxService.MainService.CmdOverSpeedRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes CmdOverSpeed and rethrows any failure.
    ''' </summary>
    Function EndCmdOverSpeed(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdOverSpeedResponse
    
    ''' <summary>
    ''' Blocking CmdTimeInterval call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdTimeInterval", ReplyAction:="*")>  _
    Function CmdTimeInterval(ByVal request As VoiceBoxService.MainService.CmdTimeIntervalRequest) As VoiceBoxService.MainService.CmdTimeIntervalResponse
    
    ''' <summary>
    ''' Async start for CmdTimeInterval under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdTimeInterval", ReplyAction:="*")>  _
    Function BeginCmdTimeInterval(ByVal request As VoiceBoxService.MainService.CmdTimeIntervalRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends CmdTimeInterval for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndCmdTimeInterval(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdTimeIntervalResponse
    
    ''' <summary>
    ''' Synchronous CmdSendMsg.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdSendMsg", ReplyAction:="*")>  _
    Function CmdSendMsg(ByVal request As VoiceBoxService.MainService.CmdSendMsgRequest) As VoiceBoxService.MainService.CmdSendMsgResponse
    
    ''' <summary>
    ''' Begins CmdSendMsg and returns immediately.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdSendMsg", ReplyAction:="*")>  _
    Function BeginCmdSendMsg(ByVal request As VoiceBoxService.MainService.CmdSendMsgRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes CmdSendMsg; call once per Begin.
    ''' </summary>
    Function EndCmdSendMsg(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdSendMsgResponse
    
    ''' <summary>
    ''' Blocking CmdModifyId call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdModifyId", ReplyAction:="*")>  _
    Function CmdModifyId(ByVal request As VoiceBoxService.MainService.CmdModifyIdRequest) As VoiceBoxService.MainService.CmdModifyIdResponse
    
    ''' <summary>
    ''' Async start of CmdModifyId.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdModifyId", ReplyAction:="*")>  _
    Function BeginCmdModifyId(ByVal request As VoiceBoxService.MainService.CmdModifyIdRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends CmdModifyId and yields its response wrapper.
    ''' </summary>
    Function EndCmdModifyId(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdModifyIdResponse
    
    ''' <summary>
    ''' Synchronous CmdModifyIp; differs from CmdModifyId by one letter, so the Action literal has
    ''' to be checked exactly.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdModifyIp", ReplyAction:="*")>  _
    Function CmdModifyIp(ByVal request As VoiceBoxService.MainService.CmdModifyIpRequest) As VoiceBoxService.MainService.CmdModifyIpResponse
    
    ''' <summary>
    ''' Non-blocking start for CmdModifyIp.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdModifyIp", ReplyAction:="*")>  _
    Function BeginCmdModifyIp(ByVal request As VoiceBoxService.MainService.CmdModifyIpRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes CmdModifyIp; name-paired with its Begin.
    ''' </summary>
    Function EndCmdModifyIp(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdModifyIpResponse
    
    ''' <summary>
    ''' Blocking CmdVoiceQueryPara call; the CmdVoice operations that follow each use their own
    ''' Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdVoiceQueryPara", ReplyAction:="*")>  _
    Function CmdVoiceQueryPara(ByVal request As VoiceBoxService.MainService.CmdVoiceQueryParaRequest) As VoiceBoxService.MainService.CmdVoiceQueryParaResponse
    
    ''' <summary>
    ''' Async start for CmdVoiceQueryPara under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdVoiceQueryPara", ReplyAction:="*")>  _
    Function BeginCmdVoiceQueryPara(ByVal request As VoiceBoxService.MainService.CmdVoiceQueryParaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends CmdVoiceQueryPara and rethrows faults or timeouts.
    ''' </summary>
    Function EndCmdVoiceQueryPara(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdVoiceQueryParaResponse
    
    ''' <summary>
    ''' Synchronous CmdVoiceModifyServer.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdVoiceModifyServer", ReplyAction:="*")>  _
    Function CmdVoiceModifyServer(ByVal request As VoiceBoxService.MainService.CmdVoiceModifyServerRequest) As VoiceBoxService.MainService.CmdVoiceModifyServerResponse
    
    ''' <summary>
    ''' Begin half of CmdVoiceModifyServer.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdVoiceModifyServer", ReplyAction:="*")>  _
    Function BeginCmdVoiceModifyServer(ByVal request As VoiceBoxService.MainService.CmdVoiceModifyServerRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes CmdVoiceModifyServer for the matching IAsyncResult.
    ''' </summary>
    Function EndCmdVoiceModifyServer(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdVoiceModifyServerResponse
    
    ''' <summary>
    ''' Blocking CmdVoiceModifyListenChannel call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdVoiceModifyListenChannel", ReplyAction:="*")>  _
    Function CmdVoiceModifyListenChannel(ByVal request As VoiceBoxService.MainService.CmdVoiceModifyListenChannelRequest) As VoiceBoxService.MainService.CmdVoiceModifyListenChannelResponse
    
    ''' <summary>
    ''' Async start of CmdVoiceModifyListenChannel.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdVoiceModifyListenChannel", ReplyAction:="*")>  _
    Function BeginCmdVoiceModifyListenChannel(ByVal request As VoiceBoxService.MainService.CmdVoiceModifyListenChannelRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends CmdVoiceModifyListenChannel and returns its response wrapper.
    ''' </summary>
    Function EndCmdVoiceModifyListenChannel(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdVoiceModifyListenChannelResponse
    
    ''' <summary>
    ''' Synchronous CmdVoiceModifyLockStatus.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdVoiceModifyLockStatus", ReplyAction:="*")>  _
    Function CmdVoiceModifyLockStatus(ByVal request As VoiceBoxService.MainService.CmdVoiceModifyLockStatusRequest) As VoiceBoxService.MainService.CmdVoiceModifyLockStatusResponse
    
    ''' <summary>
    ''' Non-blocking start for CmdVoiceModifyLockStatus.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdVoiceModifyLockStatus", ReplyAction:="*")>  _
    Function BeginCmdVoiceModifyLockStatus(ByVal request As VoiceBoxService.MainService.CmdVoiceModifyLockStatusRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes CmdVoiceModifyLockStatus; blocks if still pending.
    ''' </summary>
    Function EndCmdVoiceModifyLockStatus(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdVoiceModifyLockStatusResponse
    
    ''' <summary>
    ''' Blocking CmdVoiceMoidfySpkChannel; the literal is spelled Moidfy, and that spelling must be
    ''' kept for the server to dispatch it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdVoiceMoidfySpkChannel", ReplyAction:="*")>  _
    Function CmdVoiceMoidfySpkChannel(ByVal request As VoiceBoxService.MainService.CmdVoiceMoidfySpkChannelRequest) As VoiceBoxService.MainService.CmdVoiceMoidfySpkChannelResponse
    
    ''' <summary>
    ''' Async start for CmdVoiceMoidfySpkChannel under the identical literal.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdVoiceMoidfySpkChannel", ReplyAction:="*")>  _
    Function BeginCmdVoiceMoidfySpkChannel(ByVal request As VoiceBoxService.MainService.CmdVoiceMoidfySpkChannelRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends CmdVoiceMoidfySpkChannel and rethrows any failure.
    ''' </summary>
    Function EndCmdVoiceMoidfySpkChannel(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdVoiceMoidfySpkChannelResponse
    
    ''' <summary>
    ''' Synchronous CmdVoiceAdv.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdVoiceAdv", ReplyAction:="*")>  _
    Function CmdVoiceAdv(ByVal request As VoiceBoxService.MainService.CmdVoiceAdvRequest) As VoiceBoxService.MainService.CmdVoiceAdvResponse
    
    ''' <summary>
    ''' Begins CmdVoiceAdv asynchronously.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdVoiceAdv", ReplyAction:="*")>  _
    Function BeginCmdVoiceAdv(ByVal request As VoiceBoxService.MainService.CmdVoiceAdvRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes CmdVoiceAdv for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndCmdVoiceAdv(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdVoiceAdvResponse
    
    ''' <summary>
    ''' Blocking CmdVoiceOpenClose call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdVoiceOpenClose", ReplyAction:="*")>  _
    Function CmdVoiceOpenClose(ByVal request As VoiceBoxService.MainService.CmdVoiceOpenCloseRequest) As VoiceBoxService.MainService.CmdVoiceOpenCloseResponse
    
    ''' <summary>
    ''' Async start of CmdVoiceOpenClose.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdVoiceOpenClose", ReplyAction:="*")>  _
    Function BeginCmdVoiceOpenClose(ByVal request As VoiceBoxService.MainService.CmdVoiceOpenCloseRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends CmdVoiceOpenClose; call exactly once per Begin.
    ''' </summary>
    Function EndCmdVoiceOpenClose(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdVoiceOpenCloseResponse
    
    ''' <summary>
    ''' Synchronous CmdCancelAlert.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdCancelAlert", ReplyAction:="*")>  _
    Function CmdCancelAlert(ByVal request As VoiceBoxService.MainService.CmdCancelAlertRequest) As VoiceBoxService.MainService.CmdCancelAlertResponse
    
    ''' <summary>
    ''' Non-blocking start for CmdCancelAlert.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdCancelAlert", ReplyAction:="*")>  _
    Function BeginCmdCancelAlert(ByVal request As VoiceBoxService.MainService.CmdCancelAlertRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes CmdCancelAlert and yields its response wrapper.
    ''' </summary>
    Function EndCmdCancelAlert(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdCancelAlertResponse
    
    ''' <summary>
    ''' Blocking CmdSetShakeAlert call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdSetShakeAlert", ReplyAction:="*")>  _
    Function CmdSetShakeAlert(ByVal request As VoiceBoxService.MainService.CmdSetShakeAlertRequest) As VoiceBoxService.MainService.CmdSetShakeAlertResponse
    
    ''' <summary>
    ''' Async start for CmdSetShakeAlert under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdSetShakeAlert", ReplyAction:="*")>  _
    Function BeginCmdSetShakeAlert(ByVal request As VoiceBoxService.MainService.CmdSetShakeAlertRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends CmdSetShakeAlert; name-paired with its Begin method.
    ''' </summary>
    Function EndCmdSetShakeAlert(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdSetShakeAlertResponse
    
    ''' <summary>
    ''' Synchronous CmdCtrlEquipmentForZALNOTOR; the all-capital suffix is part of the literal and
    ''' must match exactly.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdCtrlEquipmentForZALNOTOR", ReplyAction:="*")>  _
    Function CmdCtrlEquipmentForZALNOTOR(ByVal request As VoiceBoxService.MainService.CmdCtrlEquipmentForZALNOTORRequest) As VoiceBoxService.MainService.CmdCtrlEquipmentForZALNOTORResponse
    
    ''' <summary>
    ''' Begin half of CmdCtrlEquipmentForZALNOTOR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdCtrlEquipmentForZALNOTOR", ReplyAction:="*")>  _
    Function BeginCmdCtrlEquipmentForZALNOTOR(ByVal request As VoiceBoxService.MainService.CmdCtrlEquipmentForZALNOTORRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes CmdCtrlEquipmentForZALNOTOR and rethrows faults or timeouts.
    ''' </summary>
    Function EndCmdCtrlEquipmentForZALNOTOR(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdCtrlEquipmentForZALNOTORResponse
    
    ''' <summary>
    ''' Blocking CmdListen call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdListen", ReplyAction:="*")>  _
    Function CmdListen(ByVal request As VoiceBoxService.MainService.CmdListenRequest) As VoiceBoxService.MainService.CmdListenResponse
    
    ''' <summary>
    ''' Async start of CmdListen.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdListen", ReplyAction:="*")>  _
    Function BeginCmdListen(ByVal request As VoiceBoxService.MainService.CmdListenRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends CmdListen for the matching IAsyncResult.
    ''' </summary>
    Function EndCmdListen(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdListenResponse
    
    ''' <summary>
    ''' Synchronous CmdReset.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdReset", ReplyAction:="*")>  _
    Function CmdReset(ByVal request As VoiceBoxService.MainService.CmdResetRequest) As VoiceBoxService.MainService.CmdResetResponse
    
    ''' <summary>
    ''' Non-blocking start for CmdReset.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdReset", ReplyAction:="*")>  _
    Function BeginCmdReset(ByVal request As VoiceBoxService.MainService.CmdResetRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes CmdReset and returns its response wrapper.
    ''' </summary>
    Function EndCmdReset(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdResetResponse
    
    ''' <summary>
    ''' Blocking CmdTakePhoto call, an Action separate from CmdAutoTakePhoto.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdTakePhoto", ReplyAction:="*")>  _
    Function CmdTakePhoto(ByVal request As VoiceBoxService.MainService.CmdTakePhotoRequest) As VoiceBoxService.MainService.CmdTakePhotoResponse
    
    ''' <summary>
    ''' Async start for CmdTakePhoto under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdTakePhoto", ReplyAction:="*")>  _
    Function BeginCmdTakePhoto(ByVal request As VoiceBoxService.MainService.CmdTakePhotoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends CmdTakePhoto; blocks while pending.
    ''' </summary>
    Function EndCmdTakePhoto(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdTakePhotoResponse
    
    ''' <summary>
    ''' Synchronous CmdPosition.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdPosition", ReplyAction:="*")>  _
    Function CmdPosition(ByVal request As VoiceBoxService.MainService.CmdPositionRequest) As VoiceBoxService.MainService.CmdPositionResponse
    
    ''' <summary>
    ''' Begins CmdPosition and returns at once.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdPosition", ReplyAction:="*")>  _
    Function BeginCmdPosition(ByVal request As VoiceBoxService.MainService.CmdPositionRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes CmdPosition and rethrows any failure.
    ''' </summary>
    Function EndCmdPosition(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdPositionResponse
    
    ''' <summary>
    ''' Blocking CmdTransMsg call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdTransMsg", ReplyAction:="*")>  _
    Function CmdTransMsg(ByVal request As VoiceBoxService.MainService.CmdTransMsgRequest) As VoiceBoxService.MainService.CmdTransMsgResponse
    
    ''' <summary>
    ''' Async start of CmdTransMsg.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdTransMsg", ReplyAction:="*")>  _
    Function BeginCmdTransMsg(ByVal request As VoiceBoxService.MainService.CmdTransMsgRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends CmdTransMsg for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndCmdTransMsg(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdTransMsgResponse
    
    ''' <summary>
    ''' Synchronous CmdAutoTakePhoto.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdAutoTakePhoto", ReplyAction:="*")>  _
    Function CmdAutoTakePhoto(ByVal request As VoiceBoxService.MainService.CmdAutoTakePhotoRequest) As VoiceBoxService.MainService.CmdAutoTakePhotoResponse
    
    ''' <summary>
    ''' Non-blocking start for CmdAutoTakePhoto.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdAutoTakePhoto", ReplyAction:="*")>  _
    Function BeginCmdAutoTakePhoto(ByVal request As VoiceBoxService.MainService.CmdAutoTakePhotoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes CmdAutoTakePhoto; call once per Begin.
    ''' </summary>
    Function EndCmdAutoTakePhoto(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdAutoTakePhotoResponse
    
    ''' <summary>
    ''' Blocking CmdAccAlert call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdAccAlert", ReplyAction:="*")>  _
    Function CmdAccAlert(ByVal request As VoiceBoxService.MainService.CmdAccAlertRequest) As VoiceBoxService.MainService.CmdAccAlertResponse
    
    ''' <summary>
    ''' Async start for CmdAccAlert under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdAccAlert", ReplyAction:="*")>  _
    Function BeginCmdAccAlert(ByVal request As VoiceBoxService.MainService.CmdAccAlertRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends CmdAccAlert and yields its response wrapper.
    ''' </summary>
    Function EndCmdAccAlert(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdAccAlertResponse
    
    ''' <summary>
    ''' Synchronous CmdSetLTInterval.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdSetLTInterval", ReplyAction:="*")>  _
    Function CmdSetLTInterval(ByVal request As VoiceBoxService.MainService.CmdSetLTIntervalRequest) As VoiceBoxService.MainService.CmdSetLTIntervalResponse
    
    ''' <summary>
    ''' Begin half of CmdSetLTInterval.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdSetLTInterval", ReplyAction:="*")>  _
    Function BeginCmdSetLTInterval(ByVal request As VoiceBoxService.MainService.CmdSetLTIntervalRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes CmdSetLTInterval; name-paired with its Begin.
    ''' </summary>
    Function EndCmdSetLTInterval(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdSetLTIntervalResponse
    
    ''' <summary>
    ''' Blocking CmdTransModeSelect call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdTransModeSelect", ReplyAction:="*")>  _
    Function CmdTransModeSelect(ByVal request As VoiceBoxService.MainService.CmdTransModeSelectRequest) As VoiceBoxService.MainService.CmdTransModeSelectResponse
    
    ''' <summary>
    ''' Async start of CmdTransModeSelect.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdTransModeSelect", ReplyAction:="*")>  _
    Function BeginCmdTransModeSelect(ByVal request As VoiceBoxService.MainService.CmdTransModeSelectRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends CmdTransModeSelect and rethrows faults or timeouts.
    ''' </summary>
    Function EndCmdTransModeSelect(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdTransModeSelectResponse
    
    ''' <summary>
    ''' Synchronous CmdSetDistance, an Action separate from CmdDistanceInterval.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdSetDistance", ReplyAction:="*")>  _
    Function CmdSetDistance(ByVal request As VoiceBoxService.MainService.CmdSetDistanceRequest) As VoiceBoxService.MainService.CmdSetDistanceResponse
    
    ''' <summary>
    ''' Non-blocking start for CmdSetDistance.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdSetDistance", ReplyAction:="*")>  _
    Function BeginCmdSetDistance(ByVal request As VoiceBoxService.MainService.CmdSetDistanceRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes CmdSetDistance for the matching IAsyncResult.
    ''' </summary>
    Function EndCmdSetDistance(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdSetDistanceResponse
    
    ''' <summary>
    ''' Blocking CmdUpdate call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdUpdate", ReplyAction:="*")>  _
    Function CmdUpdate(ByVal request As VoiceBoxService.MainService.CmdUpdateRequest) As VoiceBoxService.MainService.CmdUpdateResponse
    
    ''' <summary>
    ''' Async start for CmdUpdate under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdUpdate", ReplyAction:="*")>  _
    Function BeginCmdUpdate(ByVal request As VoiceBoxService.MainService.CmdUpdateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends CmdUpdate and returns its response wrapper.
    ''' </summary>
    Function EndCmdUpdate(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdUpdateResponse
    
    ''' <summary>
    ''' Synchronous CmdGuaiDian.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdGuaiDian", ReplyAction:="*")>  _
    Function CmdGuaiDian(ByVal request As VoiceBoxService.MainService.CmdGuaiDianRequest) As VoiceBoxService.MainService.CmdGuaiDianResponse
    
    ''' <summary>
    ''' Begins CmdGuaiDian asynchronously.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdGuaiDian", ReplyAction:="*")>  _
    Function BeginCmdGuaiDian(ByVal request As VoiceBoxService.MainService.CmdGuaiDianRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes CmdGuaiDian; blocks if still pending.
    ''' </summary>
    Function EndCmdGuaiDian(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdGuaiDianResponse
    
    ''' <summary>
    ''' Blocking CmdDistanceInterval call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdDistanceInterval", ReplyAction:="*")>  _
    Function CmdDistanceInterval(ByVal request As VoiceBoxService.MainService.CmdDistanceIntervalRequest) As VoiceBoxService.MainService.CmdDistanceIntervalResponse
    
    ''' <summary>
    ''' Async start of CmdDistanceInterval.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdDistanceInterval", ReplyAction:="*")>  _
    Function BeginCmdDistanceInterval(ByVal request As VoiceBoxService.MainService.CmdDistanceIntervalRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends CmdDistanceInterval and rethrows any failure.
    ''' </summary>
    Function EndCmdDistanceInterval(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdDistanceIntervalResponse
    
    ''' <summary>
    ''' Synchronous CmdLowSpeedAlert.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdLowSpeedAlert", ReplyAction:="*")>  _
    Function CmdLowSpeedAlert(ByVal request As VoiceBoxService.MainService.CmdLowSpeedAlertRequest) As VoiceBoxService.MainService.CmdLowSpeedAlertResponse
    
    ''' <summary>
    ''' Non-blocking start for CmdLowSpeedAlert.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdLowSpeedAlert", ReplyAction:="*")>  _
    Function BeginCmdLowSpeedAlert(ByVal request As VoiceBoxService.MainService.CmdLowSpeedAlertRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes CmdLowSpeedAlert for the IAsyncResult from its Begin.
    ''' </summary>
    Function EndCmdLowSpeedAlert(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdLowSpeedAlertResponse
    
    ''' <summary>
    ''' Blocking CmdStopLongTimeAlert call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdStopLongTimeAlert", ReplyAction:="*")>  _
    Function CmdStopLongTimeAlert(ByVal request As VoiceBoxService.MainService.CmdStopLongTimeAlertRequest) As VoiceBoxService.MainService.CmdStopLongTimeAlertResponse
    
    ''' <summary>
    ''' Async start for CmdStopLongTimeAlert under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdStopLongTimeAlert", ReplyAction:="*")>  _
    Function BeginCmdStopLongTimeAlert(ByVal request As VoiceBoxService.MainService.CmdStopLongTimeAlertRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends CmdStopLongTimeAlert; call exactly once per Begin.
    ''' </summary>
    Function EndCmdStopLongTimeAlert(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdStopLongTimeAlertResponse
    
    ''' <summary>
    ''' Synchronous CmdSleep.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdSleep", ReplyAction:="*")>  _
    Function CmdSleep(ByVal request As VoiceBoxService.MainService.CmdSleepRequest) As VoiceBoxService.MainService.CmdSleepResponse
    
    ''' <summary>
    ''' Begin half of CmdSleep.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdSleep", ReplyAction:="*")>  _
    Function BeginCmdSleep(ByVal request As VoiceBoxService.MainService.CmdSleepRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes CmdSleep and yields its response wrapper.
    ''' </summary>
    Function EndCmdSleep(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdSleepResponse
    
    ''' <summary>
    ''' Blocking CmdDriveLongTimeAlert call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdDriveLongTimeAlert", ReplyAction:="*")>  _
    Function CmdDriveLongTimeAlert(ByVal request As VoiceBoxService.MainService.CmdDriveLongTimeAlertRequest) As VoiceBoxService.MainService.CmdDriveLongTimeAlertResponse
    
    ''' <summary>
    ''' Async start of CmdDriveLongTimeAlert.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdDriveLongTimeAlert", ReplyAction:="*")>  _
    Function BeginCmdDriveLongTimeAlert(ByVal request As VoiceBoxService.MainService.CmdDriveLongTimeAlertRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends CmdDriveLongTimeAlert; name-paired with its Begin method.
    ''' </summary>
    Function EndCmdDriveLongTimeAlert(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdDriveLongTimeAlertResponse
    
    ''' <summary>
    ''' Synchronous CmdWeiYiAlert.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdWeiYiAlert", ReplyAction:="*")>  _
    Function CmdWeiYiAlert(ByVal request As VoiceBoxService.MainService.CmdWeiYiAlertRequest) As VoiceBoxService.MainService.CmdWeiYiAlertResponse
    
    ''' <summary>
    ''' Non-blocking start for CmdWeiYiAlert.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdWeiYiAlert", ReplyAction:="*")>  _
    Function BeginCmdWeiYiAlert(ByVal request As VoiceBoxService.MainService.CmdWeiYiAlertRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes CmdWeiYiAlert and rethrows faults or timeouts.
    ''' </summary>
    Function EndCmdWeiYiAlert(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdWeiYiAlertResponse
    
    ''' <summary>
    ''' Blocking CmdCompressMode call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdCompressMode", ReplyAction:="*")>  _
    Function CmdCompressMode(ByVal request As VoiceBoxService.MainService.CmdCompressModeRequest) As VoiceBoxService.MainService.CmdCompressModeResponse
    
    ''' <summary>
    ''' Async start for CmdCompressMode under the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdCompressMode", ReplyAction:="*")>  _
    Function BeginCmdCompressMode(ByVal request As VoiceBoxService.MainService.CmdCompressModeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends CmdCompressMode for the matching IAsyncResult.
    ''' </summary>
    Function EndCmdCompressMode(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdCompressModeResponse
    
    ''' <summary>
    ''' Synchronous CmdSealAlert.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdSealAlert", ReplyAction:="*")>  _
    Function CmdSealAlert(ByVal request As VoiceBoxService.MainService.CmdSealAlertRequest) As VoiceBoxService.MainService.CmdSealAlertResponse
    
    ''' <summary>
    ''' Begins CmdSealAlert and returns immediately.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/CmdSealAlert", ReplyAction:="*")>  _
    Function BeginCmdSealAlert(ByVal request As VoiceBoxService.MainService.CmdSealAlertRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes CmdSealAlert and returns its response wrapper.
    ''' </summary>
    Function EndCmdSealAlert(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.CmdSealAlertResponse
    
    ''' <summary>
    ''' Blocking GetLastWebCommans call; the literal is spelled Commans and must keep that spelling
    ''' to match the server.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetLastWebCommans", ReplyAction:="*")>  _
    Function GetLastWebCommans(ByVal request As VoiceBoxService.MainService.GetLastWebCommansRequest) As VoiceBoxService.MainService.GetLastWebCommansResponse
    
    ''' <summary>
    ''' Async start of GetLastWebCommans under the identical literal.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetLastWebCommans", ReplyAction:="*")>  _
    Function BeginGetLastWebCommans(ByVal request As VoiceBoxService.MainService.GetLastWebCommansRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Ends GetLastWebCommans; blocks while pending.
    ''' </summary>
    Function EndGetLastWebCommans(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetLastWebCommansResponse
    
    ''' <summary>
    ''' Synchronous GetDriverListFromVehicleReginfo, a separate Action from GetDriverListFromVehicle
    ''' despite the shared prefix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetDriverListFromVehicleReginfo", ReplyAction:="*")>  _
    Function GetDriverListFromVehicleReginfo(ByVal request As VoiceBoxService.MainService.GetDriverListFromVehicleReginfoRequest) As VoiceBoxService.MainService.GetDriverListFromVehicleReginfoResponse
    
    ''' <summary>
    ''' Non-blocking start for GetDriverListFromVehicleReginfo, the last Begin/End pair in the
    ''' contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetDriverListFromVehicleReginfo", ReplyAction:="*")>  _
    Function BeginGetDriverListFromVehicleReginfo(ByVal request As VoiceBoxService.MainService.GetDriverListFromVehicleReginfoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Completes GetDriverListFromVehicleReginfo and rethrows any failure from the exchange; like
    ''' every End method, it is tied to its Begin only by name.
    ''' </summary>
    Function EndGetDriverListFromVehicleReginfo(ByVal result As System.IAsyncResult) As VoiceBoxService.MainService.GetDriverListFromVehicleReginfoResponse
End Interface

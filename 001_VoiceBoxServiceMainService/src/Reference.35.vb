Option Strict On
Option Explicit On


''' <summary>
''' Holds the request for the DownloadVoiceDataByUserChannelid operation. With IsWrapped set to
''' false, the SOAP body gets no element for this class itself, only its single Body member, so the
''' XML sent is set by the Body field's attribute and by the body type's own data contract.
''' DebuggerStepThrough makes the debugger step over these constructors, and EditorBrowsable
''' Advanced can hide the class from IntelliSense.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DownloadVoiceDataByUserChannelidRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DownloadVoiceDataByUserChannelid", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.DownloadVoiceDataByUserChannelidRequestBody
    
    ''' <summary>
    ''' Leaves Body as Nothing, so a caller can build the message first and assign the body
    ''' afterwards.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps a reference to the given body rather than a copy, so changes made to that object
    ''' through another variable are also seen through Body.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.DownloadVoiceDataByUserChannelidRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the one string result of the DownloadVoiceDataByUserTid operation. The DataContract
''' Namespace must match the service's, or the result element is not recognized when read.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DownloadVoiceDataByUserTidResponseBody
    
    ''' <summary>
    ''' The DataMember attribute gives no Name, so the field name itself is the XML element name;
    ''' renaming the field breaks matching with the service. With EmitDefaultValue false, a Nothing
    ''' value is left out when written. If the element is missing on reading, the field stays
    ''' Nothing, so callers should check for Nothing before using it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public DownloadVoiceDataByUserTidResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Gives the result a value at construction, for code that builds a reply object by hand, such
    ''' as in a test.
    ''' </summary>
    Public Sub New(ByVal DownloadVoiceDataByUserTidResult As String)
        MyBase.New
        Me.DownloadVoiceDataByUserTidResult = DownloadVoiceDataByUserTidResult
    End Sub
End Class

''' <summary>
''' Holds the request for TaxiAddYuEByTid. Like the other request classes here, it adds nothing but
''' the element name around its body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiAddYuEByTidRequest
    
    ''' <summary>
    ''' Written as the TaxiAddYuEByTid element; the service matches the request on this name, so it
    ''' must stay the same as the operation's body element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiAddYuEByTid", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiAddYuEByTidRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The body is stored as given and nothing is checked here; validation of centersn, tid or
    ''' money, if any, happens outside this class.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiAddYuEByTidRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Data contract for the TaxiAddYuEByTid request. The serializer writes its members in Order
''' sequence: centersn, then tid, then money. Changing an Order value moves that element in the XML
''' the service receives.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiAddYuEByTidRequestBody
    
    ''' <summary>
    ''' An Integer without EmitDefaultValue false is always written, so centersn goes out even when
    ''' it is 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    ''' <summary>
    ''' Omitted from the XML when Nothing, so the service sees no tid element at all rather than a
    ''' nil one.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tid As String
    
    ''' <summary>
    ''' Always written as a Double. For example, New(5, Nothing, 0) writes centersn 5 and money 0
    ''' and no tid element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public money As Double
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameters follow the Order sequence one by one, so a call reads in the same order as
    ''' the XML.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal tid As String, ByVal money As Double)
        MyBase.New
        Me.centersn = centersn
        Me.tid = tid
        Me.money = money
    End Sub
End Class

''' <summary>
''' Data contract for a TaxiQueryYueByUserId request body with centersn, tid and tag, written in
''' that order. No message class for it appears here; any wrapper has to give the body element its
''' name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiQueryYueByUserIdRequestBody
    
    ''' <summary>
    ''' Always written, 0 included, because the default value is not suppressed.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    ''' <summary>
    ''' Omitted when Nothing, like every String member in these contracts.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tid As String
    
    ''' <summary>
    ''' Omitted when Nothing. The field is a plain string and nothing here limits the values it may
    ''' hold.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public tag As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' tid and tag are both String, so passing them the wrong way round still compiles and sends
    ''' the values under swapped element names.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal tid As String, ByVal tag As String)
        MyBase.New
        Me.centersn = centersn
        Me.tid = tid
        Me.tag = tag
    End Sub
End Class

''' <summary>
''' Holds the reply of TaxiQueryJiFeiRecord. When the reply arrives, the
''' TaxiQueryJiFeiRecordResponse element is read into Body, so an element name that does not match
''' here gives a reply whose body is not filled.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiQueryJiFeiRecordResponse
    
    ''' <summary>
    ''' Its body type, TaxiQueryJiFeiRecordResponseBody, lives in the VoiceBoxService.MainService
    ''' namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiQueryJiFeiRecordResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiQueryJiFeiRecordResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Used when a reply object is built directly rather than read from the wire.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiQueryJiFeiRecordResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the request for TaxiQueryAckTotalReport, which carries a centersn, a start and end value,
''' and a tag.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiQueryAckTotalReportRequest
    
    ''' <summary>
    ''' The element name TaxiQueryAckTotalReport is what sets this request apart on the wire; the
    ''' body type's namespace must agree with it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiQueryAckTotalReport", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiQueryAckTotalReportRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiQueryAckTotalReportRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Data contract for the TaxiQueryAckTotalReport request, written in the order centersn, startTime,
''' endTime, tag.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiQueryAckTotalReportRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    ''' <summary>
    ''' A Double that is always written, 0 included. This class gives it no unit and does not
    ''' convert it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public startTime As Double
    
    ''' <summary>
    ''' Always written. Nothing here checks that endTime is not below startTime; the two values go
    ''' out as they are.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public endTime As Double
    
    ''' <summary>
    ''' Omitted when Nothing, so leaving tag unset sends only the three numeric elements.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public tag As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' startTime and endTime are next to each other and both Double, so swapping them compiles
    ''' without a warning. For example, New(1, 20, 10, Nothing) sends startTime 20 and endTime 10
    ''' unchanged.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal startTime As Double, ByVal endTime As Double, ByVal tag As String)
        MyBase.New
        Me.centersn = centersn
        Me.startTime = startTime
        Me.endTime = endTime
        Me.tag = tag
    End Sub
End Class

''' <summary>
''' Holds the reply of TaxiQueryAckTotalReport, read from the TaxiQueryAckTotalReportResponse
''' element into Body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiQueryAckTotalReportResponse
    
    ''' <summary>
    ''' The Response suffix on the element name is part of the contract; the reply is matched on
    ''' this exact name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiQueryAckTotalReportResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiQueryAckTotalReportResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiQueryAckTotalReportResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the single string result of TaxiQueryAckTotalReport.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiQueryAckTotalReportResponseBody
    
    ''' <summary>
    ''' Element name TaxiQueryAckTotalReportResult comes from the field name. A missing element
    ''' leaves this field Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TaxiQueryAckTotalReportResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaxiQueryAckTotalReportResult As String)
        MyBase.New
        Me.TaxiQueryAckTotalReportResult = TaxiQueryAckTotalReportResult
    End Sub
End Class

''' <summary>
''' Holds the request for TaxiQueryAckSmsCount, whose body has the same six fields as
''' TaxiQueryAckSmsList but is a separate type.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiQueryAckSmsCountRequest
    
    ''' <summary>
    ''' The element name TaxiQueryAckSmsCount is the only thing on the wire that tells this request
    ''' apart from TaxiQueryAckSmsList, since both bodies write the same member elements.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiQueryAckSmsCount", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiQueryAckSmsCountRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiQueryAckSmsCountRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Data contract with six members, written in Order from 0 to 5. Because Order is set on each
''' member, adding a member means choosing an Order that puts it where the service expects it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiQueryAckSmsCountRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    ''' <summary>
    ''' Always written, like the other numeric members, so a start of 0 is sent as 0 rather than
    ''' left out.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public startTime As Double
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public endTime As Double
    
    ''' <summary>
    ''' callSrc is an Integer that is always written. This class does not limit its values.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public callSrc As Integer
    
    ''' <summary>
    ''' The whole value is sent as one element. Nothing here splits, trims or checks the string, so
    ''' any list format has to be agreed with the service. A Nothing value is left out entirely.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
    Public tidListStr As String
    
    ''' <summary>
    ''' Always written, so 0 is sent when the caller does not set it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
    Public ackSmsType As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Six positional parameters: Integers in positions 1, 4 and 6, Doubles in 2 and 3, and a
    ''' String in 5. Mixing up two arguments of the same type, such as callSrc and ackSmsType,
    ''' compiles and sends wrong data.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal startTime As Double, ByVal endTime As Double, ByVal callSrc As Integer, ByVal tidListStr As String, ByVal ackSmsType As Integer)
        MyBase.New
        Me.centersn = centersn
        Me.startTime = startTime
        Me.endTime = endTime
        Me.callSrc = callSrc
        Me.tidListStr = tidListStr
        Me.ackSmsType = ackSmsType
    End Sub
End Class

''' <summary>
''' Holds the reply of TaxiQueryAckSmsCount, read from the TaxiQueryAckSmsCountResponse element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiQueryAckSmsCountResponse
    
    ''' <summary>
    ''' Renaming the Body field leaves the wire unchanged; only Name and Namespace affect it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiQueryAckSmsCountResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiQueryAckSmsCountResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiQueryAckSmsCountResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the single string result of TaxiQueryAckSmsCount. It is a String, not a number, so any
''' numeric reading has to be done by the caller.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiQueryAckSmsCountResponseBody
    
    ''' <summary>
    ''' Left as Nothing when the reply has no TaxiQueryAckSmsCountResult element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TaxiQueryAckSmsCountResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaxiQueryAckSmsCountResult As String)
        MyBase.New
        Me.TaxiQueryAckSmsCountResult = TaxiQueryAckSmsCountResult
    End Sub
End Class

''' <summary>
''' Holds the request for TaxiQueryAckSmsList. It is built the same way as the TaxiQueryAckSmsCount
''' request, differing only in element name and body type.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiQueryAckSmsListRequest
    
    ''' <summary>
    ''' Must stay TaxiQueryAckSmsList, or the request is sent under a different element name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiQueryAckSmsList", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiQueryAckSmsListRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiQueryAckSmsListRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Same members, types and Order as TaxiQueryAckSmsCountRequestBody. The two are separate classes,
''' so a change to one does not change the other, and the two must be kept in step by hand where the
''' service expects the same shape.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiQueryAckSmsListRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public startTime As Double
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public endTime As Double
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public callSrc As Integer
    
    ''' <summary>
    ''' Sent as one string element and left out when Nothing; this class does no parsing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
    Public tidListStr As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
    Public ackSmsType As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameter order is the same as the Count body's constructor, so a call can be moved between
    ''' the two by changing only the type name.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal startTime As Double, ByVal endTime As Double, ByVal callSrc As Integer, ByVal tidListStr As String, ByVal ackSmsType As Integer)
        MyBase.New
        Me.centersn = centersn
        Me.startTime = startTime
        Me.endTime = endTime
        Me.callSrc = callSrc
        Me.tidListStr = tidListStr
        Me.ackSmsType = ackSmsType
    End Sub
End Class

''' <summary>
''' Holds the reply of TaxiQueryAckSmsList, read into Body from the TaxiQueryAckSmsListResponse
''' element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiQueryAckSmsListResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiQueryAckSmsListResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiQueryAckSmsListResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiQueryAckSmsListResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the list result as one string. The class does not break it into items; any parsing happens
''' after the call returns.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiQueryAckSmsListResponseBody
    
    ''' <summary>
    ''' Element name TaxiQueryAckSmsListResult comes from the field name; Nothing when the element
    ''' is missing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TaxiQueryAckSmsListResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaxiQueryAckSmsListResult As String)
        MyBase.New
        Me.TaxiQueryAckSmsListResult = TaxiQueryAckSmsListResult
    End Sub
End Class

''' <summary>
''' Holds the request for TaxiSendSmsLcqxt, whose body carries a Long key and three strings.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiSendSmsLcqxtRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiSendSmsLcqxt", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiSendSmsLcqxtRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiSendSmsLcqxtRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Data contract for TaxiSendSmsLcqxt, written in the order key, sendDateStr, sendPhoneNum,
''' sendContent.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiSendSmsLcqxtRequestBody
    
    ''' <summary>
    ''' A Long that is always written, so a key left at 0 still goes out as 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public key As Long
    
    ''' <summary>
    ''' A date held as a string. No parsing or formatting happens here, so the text is sent exactly
    ''' as given, and Nothing leaves the element out.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public sendDateStr As String
    
    ''' <summary>
    ''' Sent as given with no format check; a Nothing value leaves out the element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public sendPhoneNum As String
    
    ''' <summary>
    ''' Written as text inside the XML element; the serializer escapes XML-special characters, so
    ''' the content needs no manual escaping.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public sendContent As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Three String parameters follow the Long, so swapping sendDateStr, sendPhoneNum or
    ''' sendContent compiles and sends each value under the wrong element name.
    ''' </summary>
    Public Sub New(ByVal key As Long, ByVal sendDateStr As String, ByVal sendPhoneNum As String, ByVal sendContent As String)
        MyBase.New
        Me.key = key
        Me.sendDateStr = sendDateStr
        Me.sendPhoneNum = sendPhoneNum
        Me.sendContent = sendContent
    End Sub
End Class

''' <summary>
''' Holds the reply of TaxiSendSmsLcqxt, read from the TaxiSendSmsLcqxtResponse element into Body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiSendSmsLcqxtResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiSendSmsLcqxtResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiSendSmsLcqxtResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiSendSmsLcqxtResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the single string result of TaxiSendSmsLcqxt; the service's meaning of the text is not set
''' here.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiSendSmsLcqxtResponseBody
    
    ''' <summary>
    ''' Left as Nothing when the reply omits the element, so callers should not assume a value came
    ''' back.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TaxiSendSmsLcqxtResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaxiSendSmsLcqxtResult As String)
        MyBase.New
        Me.TaxiSendSmsLcqxtResult = TaxiSendSmsLcqxtResult
    End Sub
End Class

''' <summary>
''' Holds the request for TaxiBlackPhoneAdd, carrying a centersn, a phone and a reason.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiBlackPhoneAddRequest
    
    ''' <summary>
    ''' Must match the operation's body element TaxiBlackPhoneAdd exactly, including case, since XML
    ''' names are case-sensitive.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiBlackPhoneAdd", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiBlackPhoneAddRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiBlackPhoneAddRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Data contract written in the order centersn, phone, reason.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiBlackPhoneAddRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    ''' <summary>
    ''' Sent as given with no format check here; left out when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public phone As String
    
    ''' <summary>
    ''' Left out when Nothing, so adding with no reason sends only centersn and phone.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public reason As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' phone and reason are adjacent Strings, so passing them the wrong way round still compiles.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal phone As String, ByVal reason As String)
        MyBase.New
        Me.centersn = centersn
        Me.phone = phone
        Me.reason = reason
    End Sub
End Class

''' <summary>
''' Holds the reply of TaxiBlackPhoneAdd, read from the TaxiBlackPhoneAddResponse element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiBlackPhoneAddResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiBlackPhoneAddResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiBlackPhoneAddResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiBlackPhoneAddResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the single string result of TaxiBlackPhoneAdd.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiBlackPhoneAddResponseBody
    
    ''' <summary>
    ''' Nothing when the result element is missing from the reply.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TaxiBlackPhoneAddResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaxiBlackPhoneAddResult As String)
        MyBase.New
        Me.TaxiBlackPhoneAddResult = TaxiBlackPhoneAddResult
    End Sub
End Class

''' <summary>
''' Holds the request for TaxiQueryJiFeiDelete, whose body has only centersn and phone.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiQueryJiFeiDeleteRequest
    
    ''' <summary>
    ''' Element name TaxiQueryJiFeiDelete sets this request apart from TaxiBlackPhoneQuery, whose
    ''' body has the same two members.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiQueryJiFeiDelete", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiQueryJiFeiDeleteRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiQueryJiFeiDeleteRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Data contract with centersn then phone. Its shape matches TaxiBlackPhoneQueryRequestBody, but
''' the two types are independent.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiQueryJiFeiDeleteRequestBody
    
    ''' <summary>
    ''' Always written, 0 included.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    ''' <summary>
    ''' Left out when Nothing, so the service then receives only centersn.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public phone As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' An Integer then a String, so the argument types alone catch a swap here.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal phone As String)
        MyBase.New
        Me.centersn = centersn
        Me.phone = phone
    End Sub
End Class

''' <summary>
''' Holds the reply of TaxiQueryJiFeiDelete, read into Body from the TaxiQueryJiFeiDeleteResponse
''' element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiQueryJiFeiDeleteResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiQueryJiFeiDeleteResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiQueryJiFeiDeleteResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiQueryJiFeiDeleteResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the single string result of TaxiQueryJiFeiDelete.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiQueryJiFeiDeleteResponseBody
    
    ''' <summary>
    ''' Element name is the field name; Nothing when the element is absent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TaxiQueryJiFeiDeleteResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaxiQueryJiFeiDeleteResult As String)
        MyBase.New
        Me.TaxiQueryJiFeiDeleteResult = TaxiQueryJiFeiDeleteResult
    End Sub
End Class

''' <summary>
''' Holds the request for TaxiBlackPhoneQuery, a centersn and a phone wrapped in the
''' TaxiBlackPhoneQuery element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiBlackPhoneQueryRequest
    
    ''' <summary>
    ''' The only wire difference from the TaxiQueryJiFeiDelete request is this element name, so it
    ''' must not be copied between the two.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiBlackPhoneQuery", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiBlackPhoneQueryRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiBlackPhoneQueryRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Data contract with centersn then phone, in the same order as the TaxiBlackPhoneAdd body's first
''' two members.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiBlackPhoneQueryRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    ''' <summary>
    ''' Left out when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public phone As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets both members positionally in their Order sequence.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal phone As String)
        MyBase.New
        Me.centersn = centersn
        Me.phone = phone
    End Sub
End Class

''' <summary>
''' Holds the reply of TaxiBlackPhoneQuery, read from the TaxiBlackPhoneQueryResponse element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiBlackPhoneQueryResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiBlackPhoneQueryResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiBlackPhoneQueryResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiBlackPhoneQueryResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the result of TaxiBlackPhoneQuery as one string, not as a typed list or flag.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiBlackPhoneQueryResponseBody
    
    ''' <summary>
    ''' Nothing when the reply carries no result element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TaxiBlackPhoneQueryResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaxiBlackPhoneQueryResult As String)
        MyBase.New
        Me.TaxiBlackPhoneQueryResult = TaxiBlackPhoneQueryResult
    End Sub
End Class

''' <summary>
''' Holds the request for TaxiCallUserinfoQueryByOpenid. Unlike most requests here, its body has no
''' centersn.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiCallUserinfoQueryByOpenidRequest
    
    ''' <summary>
    ''' Element name TaxiCallUserinfoQueryByOpenid, in the same namespace as every other contract
    ''' here.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiCallUserinfoQueryByOpenid", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiCallUserinfoQueryByOpenidRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiCallUserinfoQueryByOpenidRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Data contract with a single member, openID, at Order 0.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiCallUserinfoQueryByOpenidRequestBody
    
    ''' <summary>
    ''' The only member, so an openID of Nothing sends a body element with no children.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public openID As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal openID As String)
        MyBase.New
        Me.openID = openID
    End Sub
End Class

''' <summary>
''' Holds the reply of TaxiCallUserinfoQueryByOpenid, read into Body from the
''' TaxiCallUserinfoQueryByOpenidResponse element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiCallUserinfoQueryByOpenidResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiCallUserinfoQueryByOpenidResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiCallUserinfoQueryByOpenidResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiCallUserinfoQueryByOpenidResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the user information result as one string; any structure in it is read outside this class.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiCallUserinfoQueryByOpenidResponseBody
    
    ''' <summary>
    ''' Element name TaxiCallUserinfoQueryByOpenidResult comes from the field name; Nothing when
    ''' missing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TaxiCallUserinfoQueryByOpenidResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaxiCallUserinfoQueryByOpenidResult As String)
        MyBase.New
        Me.TaxiCallUserinfoQueryByOpenidResult = TaxiCallUserinfoQueryByOpenidResult
    End Sub
End Class

''' <summary>
''' Holds the request for TaxiCallMsgAdd, with its body type TaxiCallMsgAddRequestBody from the
''' VoiceBoxService.MainService namespace.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiCallMsgAddRequest
    
    ''' <summary>
    ''' Must match the TaxiCallMsgAdd element the service reads for this operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiCallMsgAdd", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiCallMsgAddRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiCallMsgAddRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the single string result of TaxiCallMsgAdd.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiCallMsgAddResponseBody
    
    ''' <summary>
    ''' Left out when written as Nothing, and left Nothing when the reply has no such element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TaxiCallMsgAddResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaxiCallMsgAddResult As String)
        MyBase.New
        Me.TaxiCallMsgAddResult = TaxiCallMsgAddResult
    End Sub
End Class

''' <summary>
''' Holds the single string result of TaxiQueryNearby. Like the other results here, it is one string
''' element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiQueryNearbyResponseBody
    
    ''' <summary>
    ''' Element name TaxiQueryNearbyResult comes from the field name, so renaming the field breaks
    ''' reading the reply.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TaxiQueryNearbyResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaxiQueryNearbyResult As String)
        MyBase.New
        Me.TaxiQueryNearbyResult = TaxiQueryNearbyResult
    End Sub
End Class

''' <summary>
''' Data contract for a TaxiCallRecordQueryByPhone request body, whose only member is phone.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiCallRecordQueryByPhoneRequestBody
    
    ''' <summary>
    ''' The only member; a Nothing phone leaves the body element empty.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public phone As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets phone directly with no format check.
    ''' </summary>
    Public Sub New(ByVal phone As String)
        MyBase.New
        Me.phone = phone
    End Sub
End Class

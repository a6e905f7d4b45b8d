' Defines the SOAP message shapes a WCF client uses for a set of service operations: a count
' report, a lookup by a data number with time bounds, and add, update, delete and query calls for
' WuLiu stores and vendors. Most operations are split into two kinds of class. An unwrapped
' message-contract class holds a single Body field. A data-contract Body class carries the
' operation's parameters, or one string result. A caller fills a Body, wraps it in a Request and
' sends it, and the reply is read back into a Response whose Body holds that string. The classes
' share no state, and their constructors only assign fields, so the one ordering need is that Body
' is set before a message is sent.
Option Strict On
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class FiveDataCountReportResponse
    
    ''' <summary>
    ''' With IsWrapped false, no operation wrapper element is added, so this field's serialized form
    ''' is the whole SOAP body content. It appears as an element named FiveDataCountReportResponse
    ''' in the tempuri namespace, and that name must match what the service sends or the field stays
    ''' Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataCountReportResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.FiveDataCountReportResponseBody
    
    ''' <summary>
    ''' Leaves Body as Nothing; the caller or the deserializer must assign it before the message is
    ''' of any use.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given reference as is, so later changes made through that body object show up in
    ''' this message.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.FiveDataCountReportResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class FiveDataCountReportResponseBody
    
    ''' <summary>
    ''' With EmitDefaultValue false, a Nothing result is left out of the XML entirely, while an
    ''' empty string is still written as an empty element; a reader therefore gets Nothing when the
    ''' service omitted the element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public FiveDataCountReportResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience constructor; it sets only the result field and runs no validation.
    ''' </summary>
    Public Sub New(ByVal FiveDataCountReportResult As String)
        MyBase.New
        Me.FiveDataCountReportResult = FiveDataCountReportResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetPlanetDataByFivedatanumRequestBody
    
    ''' <summary>
    ''' Order 0 puts this element first in the body; because EmitDefaultValue is false, a Nothing
    ''' value omits the element, whereas an empty string is sent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public fiveDataNum As String
    
    ''' <summary>
    ''' No EmitDefaultValue setting here, so the Boolean is always written, including False; the
    ''' receiver therefore always sees an explicit value rather than a missing element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public downloadZero As Boolean
    
    ''' <summary>
    ''' Third element in the body (Order 2), always emitted like the other Boolean members, with
    ''' False sent when not set.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public isReal As Boolean
    
    ''' <summary>
    ''' Fourth element (Order 3); a parameterless construction leaves it False, and that False is
    ''' still sent on the wire.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public isContainsInvalid As Boolean
    
    ''' <summary>
    ''' ULong maps to an unsigned 64-bit XML number, so only values from 0 to 18446744073709551615
    ''' can travel here; left unset it goes out as 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public statTime As ULong
    
    ''' <summary>
    ''' Emitted after statTime because of Order 5; nothing in this class checks that endTime is not
    ''' below statTime, so any pair is sent unchanged.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
    Public endTime As ULong
    
    ''' <summary>
    ''' All six fields keep their defaults: fiveDataNum Nothing, so it is omitted, the three
    ''' Booleans False, and both times 0.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Argument order matches the wire order of the Order values 0 to 5. Swapping the two ULong
    ''' arguments at a call site compiles without error but sends the bounds reversed.
    ''' </summary>
    Public Sub New(ByVal fiveDataNum As String, ByVal downloadZero As Boolean, ByVal isReal As Boolean, ByVal isContainsInvalid As Boolean, ByVal statTime As ULong, ByVal endTime As ULong)
        MyBase.New
        Me.fiveDataNum = fiveDataNum
        Me.downloadZero = downloadZero
        Me.isReal = isReal
        Me.isContainsInvalid = isContainsInvalid
        Me.statTime = statTime
        Me.endTime = endTime
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetPlanetDataByFivedatanumResponse
    
    ''' <summary>
    ''' This is the sole body element of the reply, named GetPlanetDataByFivedatanumResponse in the
    ''' tempuri namespace, which is unwrapped so no extra element surrounds it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetPlanetDataByFivedatanumResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetPlanetDataByFivedatanumResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps an already-built body; the reference is kept, not copied.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetPlanetDataByFivedatanumResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetPlanetDataByFivedatanumResponseBody
    
    ''' <summary>
    ''' Carries the whole reply as one string; if the service omits the element, this stays Nothing
    ''' because EmitDefaultValue is false.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetPlanetDataByFivedatanumResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Only assigns the field; the string's format is not parsed or checked here.
    ''' </summary>
    Public Sub New(ByVal GetPlanetDataByFivedatanumResult As String)
        MyBase.New
        Me.GetPlanetDataByFivedatanumResult = GetPlanetDataByFivedatanumResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WuLiuStoreQueryByStoreIdRequest
    
    ''' <summary>
    ''' Outgoing body element named WuLiuStoreQueryByStoreId; the name and namespace here decide the
    ''' XML the service receives, so editing them changes the request on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="WuLiuStoreQueryByStoreId", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the supplied body reference for sending; passing Nothing leaves the message without
    ''' its body content.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WuLiuStoreQueryByStoreIdResponse
    
    ''' <summary>
    ''' Reply element name is the operation name plus Response, read from the tempuri namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="WuLiuStoreQueryByStoreIdResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WuLiuStoreQueryByStoreIdLikeRequest
    
    ''' <summary>
    ''' Request element WuLiuStoreQueryByStoreIdLike, sent as the direct child of the SOAP body
    ''' because the contract is unwrapped.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="WuLiuStoreQueryByStoreIdLike", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdLikeRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdLikeRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WuLiuStoreQueryByStoreIdLikeResponse
    
    ''' <summary>
    ''' Holds the reply body read from the WuLiuStoreQueryByStoreIdLikeResponse element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="WuLiuStoreQueryByStoreIdLikeResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdLikeResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.WuLiuStoreQueryByStoreIdLikeResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class WuLiuStoreQueryByStoreIdLikeResponseBody
    
    ''' <summary>
    ''' Single string result; absent in the XML means Nothing here, while an empty element gives an
    ''' empty string.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public WuLiuStoreQueryByStoreIdLikeResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal WuLiuStoreQueryByStoreIdLikeResult As String)
        MyBase.New
        Me.WuLiuStoreQueryByStoreIdLikeResult = WuLiuStoreQueryByStoreIdLikeResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WuLiuStoreAddRequest
    
    ''' <summary>
    ''' Outgoing element WuLiuStoreAdd wraps the add parameters defined in the body class below.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="WuLiuStoreAdd", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.WuLiuStoreAddRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.WuLiuStoreAddRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class WuLiuStoreAddRequestBody
    
    ''' <summary>
    ''' Integer is always serialized, even as 0, and is written before StoreStr because of Order 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Second element; the element name comes from the field name exactly as written, so renaming
    ''' the field changes the XML the service sees. Nothing is omitted, not sent as empty.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public StoreStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets both parameters in wire order, csn then StoreStr.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal StoreStr As String)
        MyBase.New
        Me.csn = csn
        Me.StoreStr = StoreStr
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WuLiuStoreAddResponse
    
    ''' <summary>
    ''' Reply for the add call, unwrapped, so its body element WuLiuStoreAddResponse is the only
    ''' body content.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="WuLiuStoreAddResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.WuLiuStoreAddResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.WuLiuStoreAddResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WuLiuStoreUpdateRequest
    
    ''' <summary>
    ''' Outgoing element WuLiuStoreUpdate; its body class below has the same csn-plus-string layout
    ''' as the add request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="WuLiuStoreUpdate", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.WuLiuStoreUpdateRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.WuLiuStoreUpdateRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class WuLiuStoreUpdateRequestBody
    
    ''' <summary>
    ''' Always emitted, including 0, and serialized first (Order 0).
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' The XML element name is taken from this field name as spelled, Storetr, so the service must
    ''' expect that exact name; Nothing omits the element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public Storetr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores csn then Storetr, matching the serialization order.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal Storetr As String)
        MyBase.New
        Me.csn = csn
        Me.Storetr = Storetr
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WuLiuStoreUpdateResponse
    
    ''' <summary>
    ''' Reply body read from the WuLiuStoreUpdateResponse element in the tempuri namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="WuLiuStoreUpdateResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.WuLiuStoreUpdateResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.WuLiuStoreUpdateResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class WuLiuStoreUpdateResponseBody
    
    ''' <summary>
    ''' The update outcome arrives as one string; Nothing means the element was absent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public WuLiuStoreUpdateResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal WuLiuStoreUpdateResult As String)
        MyBase.New
        Me.WuLiuStoreUpdateResult = WuLiuStoreUpdateResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WuLiuStoreDeleteRequest
    
    ''' <summary>
    ''' Outgoing element WuLiuStoreDelete; the parameters it carries are defined by its body type.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="WuLiuStoreDelete", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.WuLiuStoreDeleteRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.WuLiuStoreDeleteRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WuLiuStoreDeleteResponse
    
    ''' <summary>
    ''' Reply element WuLiuStoreDeleteResponse, unwrapped, holding the delete result body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="WuLiuStoreDeleteResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.WuLiuStoreDeleteResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.WuLiuStoreDeleteResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class WuLiuStoreDeleteResponseBody
    
    ''' <summary>
    ''' One string result, left out of the XML when Nothing and read back as Nothing when missing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public WuLiuStoreDeleteResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal WuLiuStoreDeleteResult As String)
        MyBase.New
        Me.WuLiuStoreDeleteResult = WuLiuStoreDeleteResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WuLiuVendorsQueryByVendorIdRequest
    
    ''' <summary>
    ''' Outgoing element WuLiuVendorsQueryByVendorId; like the store calls, this is an unwrapped
    ''' single body part.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="WuLiuVendorsQueryByVendorId", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WuLiuVendorsQueryByVendorIdResponse
    
    ''' <summary>
    ''' Reply body read from the WuLiuVendorsQueryByVendorIdResponse element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="WuLiuVendorsQueryByVendorIdResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WuLiuVendorsQueryByVendorIdLikeRequest
    
    ''' <summary>
    ''' Outgoing element WuLiuVendorsQueryByVendorIdLike wraps the csn and vendorID body defined
    ''' next.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="WuLiuVendorsQueryByVendorIdLike", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdLikeRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdLikeRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class WuLiuVendorsQueryByVendorIdLikeRequestBody
    
    ''' <summary>
    ''' Always written, 0 included, as the first element of the body.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Second element; a Nothing vendorID drops the element rather than sending an empty value,
    ''' while an empty string is sent as an empty element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public vendorID As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns csn then vendorID with no checks, so an empty or Nothing vendorID is passed through
    ''' unchanged.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal vendorID As String)
        MyBase.New
        Me.csn = csn
        Me.vendorID = vendorID
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class WuLiuVendorsQueryByVendorIdLikeResponseBody
    
    ''' <summary>
    ''' The vendor query's reply string; Nothing when the service leaves the element out.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public WuLiuVendorsQueryByVendorIdLikeResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal WuLiuVendorsQueryByVendorIdLikeResult As String)
        MyBase.New
        Me.WuLiuVendorsQueryByVendorIdLikeResult = WuLiuVendorsQueryByVendorIdLikeResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WuLiuVendorsAddRequest
    
    ''' <summary>
    ''' Outgoing element WuLiuVendorsAdd in the tempuri namespace, sent as the sole body content.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="WuLiuVendorsAdd", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.WuLiuVendorsAddRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the caller's body object by reference; set it before sending, since the parameterless
    ''' constructor leaves it Nothing.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.WuLiuVendorsAddRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

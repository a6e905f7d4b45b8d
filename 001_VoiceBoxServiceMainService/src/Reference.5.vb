
''' <summary>
''' Message contracts for calls to a remote SOAP service: each operation has a request class and a
''' response class, and each of those holds one Body field that points to a data contract class
''' carrying the actual values. Because every wrapper sets IsWrapped to false, the Body itself
''' becomes the direct child of the SOAP body. Its element is named after the operation on requests
''' and after the operation plus "Response" on replies, and its data members appear inside it in
''' ascending Order within the tempuri.org namespace. A caller fills a request body, wraps it, sends
''' it, and reads the single string result from the matching response body. The classes share no
''' state, require no call order and do no validation of their own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TransOrdersToOtherRequest
    
    ''' <summary>
    ''' The Name and Namespace on this attribute set the XML element the service sees, not the field
    ''' name. Renaming the Body field does not change the wire format, but editing Name or Namespace
    ''' stops the element from matching what the service expects for TransOrdersToOther.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TransOrdersToOther", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TransOrdersToOtherRequestBody
    
    ''' <summary>
    ''' Leaves Body as Nothing, so a request built this way carries no values until Body is
    ''' assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the reference as given; Body is a class type, so later changes made through the
    ''' caller's variable also show up in this request.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TransOrdersToOtherRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the inputs for TransOrdersToOther. Only members marked DataMember are serialized, and each
''' XML element takes the field name exactly as written, so the casing of csn and tangCiListStr is
''' part of the contract.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TransOrdersToOtherRequestBody
    
    ''' <summary>
    ''' No EmitDefaultValue setting appears here, so csn is always written, even when it is 0. Order
    ''' 0 places it ahead of tangCiListStr in the element sequence.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' With EmitDefaultValue false, a Nothing string is left out of the message entirely rather
    ''' than sent as an empty or nil element. The text is passed through without any parsing or
    ''' checking here.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tangCiListStr As String
    
    ''' <summary>
    ''' Leaves csn at 0 and tangCiListStr at Nothing, so an untouched instance serializes as a csn
    ''' element of 0 and no string element.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow the same order as the Order values, so a positional call lines up with the
    ''' sequence on the wire.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tangCiListStr As String)
        MyBase.New
        Me.csn = csn
        Me.tangCiListStr = tangCiListStr
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TransOrdersToOtherResponse
    
    ''' <summary>
    ''' This name must match the element in the service's reply for WCF to map that reply onto Body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TransOrdersToOtherResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TransOrdersToOtherResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TransOrdersToOtherResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TransOrdersToOtherResponseBody
    
    ''' <summary>
    ''' The member is optional and EmitDefaultValue is false, so a reply that leaves this element
    ''' out yields Nothing here. Callers should check for Nothing before using the returned text.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TransOrdersToOtherResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TransOrdersToOtherResult As String)
        MyBase.New
        Me.TransOrdersToOtherResult = TransOrdersToOtherResult
    End Sub
End Class

''' <summary>
''' Has the same shape as TransOrdersToOtherRequest, but its body is emitted under the
''' TangCiInfoDelete element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TangCiInfoDeleteRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TangCiInfoDelete", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TangCiInfoDeleteRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TangCiInfoDeleteRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Its member list is the same as TransOrdersToOtherRequestBody and TangCiInfoAddRequestBody, yet
''' the three are separate types and cannot be used in place of one another.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TangCiInfoDeleteRequestBody
    
    ''' <summary>
    ''' Written on every call, including a value of 0, because the default of emitting every value
    ''' is left unchanged for this member.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' When this is Nothing the element is dropped from the message; nothing here limits the length
    ''' or content of the string.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tangCiListStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' For example, New TangCiInfoDeleteRequestBody(4, Nothing) serializes as csn 4 with no
    ''' tangCiListStr element.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tangCiListStr As String)
        MyBase.New
        Me.csn = csn
        Me.tangCiListStr = tangCiListStr
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TangCiInfoDeleteResponse
    
    ''' <summary>
    ''' The reply element for TangCiInfoDelete; the operation name plus "Response" is the name WCF
    ''' looks for when reading the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TangCiInfoDeleteResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TangCiInfoDeleteResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TangCiInfoDeleteResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TangCiInfoDeleteResponseBody
    
    ''' <summary>
    ''' This is the only value returned for a delete, so whatever outcome the service reports
    ''' arrives in this one string or as Nothing when the element is absent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TangCiInfoDeleteResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TangCiInfoDeleteResult As String)
        MyBase.New
        Me.TangCiInfoDeleteResult = TangCiInfoDeleteResult
    End Sub
End Class

''' <summary>
''' Request wrapper for TangCiInfoAdd; its body element takes the operation name because the message
''' is unwrapped.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TangCiInfoAddRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TangCiInfoAdd", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TangCiInfoAddRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TangCiInfoAddRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Carries the inputs for TangCiInfoAdd with the same two members as the delete body. The Namespace
''' must stay tempuri.org for the service to recognize the members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TangCiInfoAddRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Order 1 puts this string after csn; reordering the Order values changes the XML sequence and
    ''' can break deserialization on the service side.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tangCiListStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies both arguments straight into the fields with no checks, so a negative csn or a
    ''' Nothing string is sent exactly as given.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tangCiListStr As String)
        MyBase.New
        Me.csn = csn
        Me.tangCiListStr = tangCiListStr
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TangCiInfoAddResponse
    
    ''' <summary>
    ''' The element name here must match the reply produced for TangCiInfoAdd.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TangCiInfoAddResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TangCiInfoAddResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TangCiInfoAddResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TangCiInfoAddResponseBody
    
    ''' <summary>
    ''' Holds Nothing if the reply omits the element, because EmitDefaultValue is false and the
    ''' member is not required.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TangCiInfoAddResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TangCiInfoAddResult As String)
        MyBase.New
        Me.TangCiInfoAddResult = TangCiInfoAddResult
    End Sub
End Class

''' <summary>
''' Request wrapper for RoadOrdersModify; like the others, it exposes its single body element
''' directly under the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class RoadOrdersModifyRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="RoadOrdersModify", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.RoadOrdersModifyRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.RoadOrdersModifyRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Unlike most request bodies in this file, this one carries two strings after csn, and the service
''' reads them in Order 0, 1, 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class RoadOrdersModifyRequestBody
    
    ''' <summary>
    ''' Always present in the message, even at 0, since default-value suppression is not switched
    ''' off for this Integer.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted from the message when Nothing. Whether the service treats a missing roadOrderStr
    ''' differently from an empty one cannot be told from this class.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public roadOrderStr As String
    
    ''' <summary>
    ''' The field name, spelling included, is the XML element name; correcting the spelling here
    ''' would rename the element and break the match with the service.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public avoideZoneListStr As String
    
    ''' <summary>
    ''' Leaves both strings at Nothing, so neither appears in the serialized body until it is set.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Both strings have type String, so swapping roadOrderStr and avoideZoneListStr in a
    ''' positional call still compiles and sends them under the wrong elements; named arguments
    ''' avoid that.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal roadOrderStr As String, ByVal avoideZoneListStr As String)
        MyBase.New
        Me.csn = csn
        Me.roadOrderStr = roadOrderStr
        Me.avoideZoneListStr = avoideZoneListStr
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class RoadOrdersModifyResponse
    
    ''' <summary>
    ''' The reply element WCF expects for RoadOrdersModify.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="RoadOrdersModifyResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.RoadOrdersModifyResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.RoadOrdersModifyResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class RoadOrdersModifyResponseBody
    
    ''' <summary>
    ''' A Nothing result means the element was absent from the reply; callers should handle that
    ''' before parsing the text.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public RoadOrdersModifyResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal RoadOrdersModifyResult As String)
        MyBase.New
        Me.RoadOrdersModifyResult = RoadOrdersModifyResult
    End Sub
End Class

''' <summary>
''' Request wrapper for RoadOrdersDelete, emitted under the RoadOrdersDelete element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class RoadOrdersDeleteRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="RoadOrdersDelete", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.RoadOrdersDeleteRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.RoadOrdersDeleteRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Unlike the modify body, this one has no zone-list member; only csn and roadOrderStr reach the
''' service.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class RoadOrdersDeleteRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' For example, New RoadOrdersDeleteRequestBody(7, Nothing) serializes as csn 7 with no
    ''' roadOrderStr element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public roadOrderStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns both fields directly; there is no trimming or validation of roadOrderStr.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal roadOrderStr As String)
        MyBase.New
        Me.csn = csn
        Me.roadOrderStr = roadOrderStr
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class RoadOrdersDeleteResponse
    
    ''' <summary>
    ''' The reply element name for RoadOrdersDelete, which must match the service's output.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="RoadOrdersDeleteResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.RoadOrdersDeleteResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.RoadOrdersDeleteResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class RoadOrdersDeleteResponseBody
    
    ''' <summary>
    ''' Single string result; it stays Nothing when the reply does not include it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public RoadOrdersDeleteResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal RoadOrdersDeleteResult As String)
        MyBase.New
        Me.RoadOrdersDeleteResult = RoadOrdersDeleteResult
    End Sub
End Class

''' <summary>
''' Request wrapper for GetDriversWorkLogByTidList; the body element takes that operation name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetDriversWorkLogByTidListRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDriversWorkLogByTidList", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetDriversWorkLogByTidListRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetDriversWorkLogByTidListRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Pairs a string list with two ULong values. The XML sequence is csn, tidList, stUlong, etUlong,
''' following Order 0 to 3.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetDriversWorkLogByTidListRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' The only optional member of this body: when it is Nothing it is omitted, while the three
    ''' numeric members are always sent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    ''' <summary>
    ''' ULong is serialized as an unsigned 64-bit XML value, so it cannot carry a negative number.
    ''' An unset field is sent as 0 rather than omitted.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public stUlong As ULong
    
    ''' <summary>
    ''' Also always emitted; the sequence requires it to follow stUlong.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public etUlong As ULong
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' No relation between stUlong and etUlong is checked here; any pair given is sent unchanged.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal stUlong As ULong, ByVal etUlong As ULong)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.stUlong = stUlong
        Me.etUlong = etUlong
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetDriversWorkLogByTidListResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDriversWorkLogByTidListResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetDriversWorkLogByTidListResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetDriversWorkLogByTidListResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetDriversWorkLogByTidListResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetDriversWorkLogByTidListResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetDriversWorkLogByTidListResult As String)
        MyBase.New
        Me.GetDriversWorkLogByTidListResult = GetDriversWorkLogByTidListResult
    End Sub
End Class

''' <summary>
''' Request wrapper for GetDriversWorkLogByDriver, the name-based counterpart of the TidList query.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetDriversWorkLogByDriverRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDriversWorkLogByDriver", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetDriversWorkLogByDriverRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetDriversWorkLogByDriverRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Has the same numeric layout as GetDriversWorkLogByTidListRequestBody, but a string named
''' driverNameList sits at Order 1, so its XML element differs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetDriversWorkLogByDriverRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Dropped from the message when Nothing; the string is sent exactly as given, with no
    ''' splitting or checking here.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public driverNameList As String
    
    ''' <summary>
    ''' Always serialized, including as 0, and never negative because the type is ULong.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public stUlong As ULong
    
    ''' <summary>
    ''' Serialized after stUlong as the final element of the body.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public etUlong As ULong
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Argument order matches Order 0 to 3; both ULong values share a type, so swapping them in a
    ''' positional call goes unnoticed by the compiler.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal driverNameList As String, ByVal stUlong As ULong, ByVal etUlong As ULong)
        MyBase.New
        Me.csn = csn
        Me.driverNameList = driverNameList
        Me.stUlong = stUlong
        Me.etUlong = etUlong
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetDriversWorkLogByDriverResponse
    
    ''' <summary>
    ''' The reply element name WCF reads for GetDriversWorkLogByDriver.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDriversWorkLogByDriverResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetDriversWorkLogByDriverResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetDriversWorkLogByDriverResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetDriversWorkLogByDriverResponseBody
    
    ''' <summary>
    ''' The log comes back as a single string, or as Nothing when the element is missing from the
    ''' reply.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetDriversWorkLogByDriverResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetDriversWorkLogByDriverResult As String)
        MyBase.New
        Me.GetDriversWorkLogByDriverResult = GetDriversWorkLogByDriverResult
    End Sub
End Class

''' <summary>
''' Request wrapper for TransOrdersQueryByRoadOrdersn, emitted under that operation's element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TransOrdersQueryByRoadOrdersnRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TransOrdersQueryByRoadOrdersn", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TransOrdersQueryByRoadOrdersnRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TransOrdersQueryByRoadOrdersnRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Both members are Integer with default emission, so this body has no optional parts and every
''' call sends two elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TransOrdersQueryByRoadOrdersnRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' For example, New TransOrdersQueryByRoadOrdersnRequestBody(3, 0) still sends an ordersn
    ''' element with the value 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public ordersn As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Both parameters are Integer, so swapping csn and ordersn in a positional call compiles
    ''' without warning.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal ordersn As Integer)
        MyBase.New
        Me.csn = csn
        Me.ordersn = ordersn
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TransOrdersQueryByRoadOrdersnResponse
    
    ''' <summary>
    ''' The reply element expected for TransOrdersQueryByRoadOrdersn.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TransOrdersQueryByRoadOrdersnResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TransOrdersQueryByRoadOrdersnResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TransOrdersQueryByRoadOrdersnResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TransOrdersQueryByRoadOrdersnResponseBody
    
    ''' <summary>
    ''' Nothing when the reply omits the element; otherwise the text exactly as the service returned
    ''' it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TransOrdersQueryByRoadOrdersnResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TransOrdersQueryByRoadOrdersnResult As String)
        MyBase.New
        Me.TransOrdersQueryByRoadOrdersnResult = TransOrdersQueryByRoadOrdersnResult
    End Sub
End Class

''' <summary>
''' Request wrapper for TransOrdersQueryByDate; its body element is named TransOrdersQueryByDate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TransOrdersQueryByDateRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TransOrdersQueryByDate", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TransOrdersQueryByDateRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TransOrdersQueryByDateRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Uses Double values for startTime and endTime, unlike the ULong pair in the work-log bodies, so
''' the two kinds of query are not interchangeable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TransOrdersQueryByDateRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Serialized as an XML double. NaN and the infinities are written using their XML Schema
    ''' spellings rather than failing, and an unset field is sent as 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public startTime As Double
    
    ''' <summary>
    ''' Always emitted after startTime; nothing in this class checks it against startTime.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public endTime As Double
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments are stored in Order sequence; both times are Double, so reversing them compiles
    ''' silently.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal startTime As Double, ByVal endTime As Double)
        MyBase.New
        Me.csn = csn
        Me.startTime = startTime
        Me.endTime = endTime
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TransOrdersQueryByDateResponse
    
    ''' <summary>
    ''' The reply element WCF maps onto Body for TransOrdersQueryByDate.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TransOrdersQueryByDateResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TransOrdersQueryByDateResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TransOrdersQueryByDateResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TransOrdersQueryByDateResponseBody
    
    ''' <summary>
    ''' Holds the query result text, or Nothing when the reply lacks this element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TransOrdersQueryByDateResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TransOrdersQueryByDateResult As String)
        MyBase.New
        Me.TransOrdersQueryByDateResult = TransOrdersQueryByDateResult
    End Sub
End Class

''' <summary>
''' Request wrapper for TransOrdersQueryByDateRoad, which extends the date query with one more
''' value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TransOrdersQueryByDateRoadRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TransOrdersQueryByDateRoad", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TransOrdersQueryByDateRoadRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TransOrdersQueryByDateRoadRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The first three members match TransOrdersQueryByDateRequestBody element for element, and roadsn
''' is added last at Order 3.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TransOrdersQueryByDateRoadRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public startTime As Double
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public endTime As Double
    
    ''' <summary>
    ''' An Integer that is always emitted; placing it at Order 3 keeps the first three elements in
    ''' the same sequence as the plain date query.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public roadsn As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Both Double values and both Integer values share types, so mixing up startTime and endTime,
    ''' or csn and roadsn, compiles without complaint; named arguments guard against that.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal startTime As Double, ByVal endTime As Double, ByVal roadsn As Integer)
        MyBase.New
        Me.csn = csn
        Me.startTime = startTime
        Me.endTime = endTime
        Me.roadsn = roadsn
    End Sub
End Class

' Defines the SOAP message shapes for a set of remote operations: call messages, nearby and
' rectangle vehicle searches, call and acknowledgement record queries, text-to-speech record adds,
' and user registration, update and lookup. The code uses two kinds of class. Wrappers marked as
' unwrapped message contracts each hold a single Body field. Data-contract body classes hold an
' operation's parameters, or its single string result. A caller fills a body, either through the
' all-fields constructor or field by field, and wraps it in the matching wrapper. The serializer
' then writes the body's fields in ascending Order, and reads a response body back the same way.
' Instances share no state, and every class has public fields and a parameterless constructor.
Option Strict On
Option Explicit On



''' <summary>
''' The data contract serializes the fields as elements named exactly after the fields, in ascending
''' Order from 0 to 13, all in the shared XML namespace. Renaming a field changes the element name
''' on the wire. DebuggerStepThrough makes the debugger step over these constructors rather than
''' into them.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiCallMsgAddRequestBody
    
    ''' <summary>
    ''' Because EmitDefaultValue is false, a callPhone left as Nothing is left out of the message
    ''' entirely rather than sent as a nil element. Any other value is written as it stands.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public callPhone As String
    
    ''' <summary>
    ''' No EmitDefaultValue is set, so callType is always written. An unset field goes out as 0, and
    ''' the receiver cannot tell it apart from an explicit 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public callType As Integer
    
    ''' <summary>
    ''' callDateStr is a plain string, and no date format is checked here. Whatever text the caller
    ''' sets is sent verbatim, or the element is dropped when the field is Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public callDateStr As String
    
    ''' <summary>
    ''' callContent follows the same rule as the other strings in this body: Nothing means the
    ''' element is omitted.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public callContent As String
    
    ''' <summary>
    ''' callLat and callLng are doubles that are always written. A body built with the parameterless
    ''' constructor therefore sends 0 for both, not an absent value.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public callLat As Double
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
    Public callLng As Double
    
    ''' <summary>
    ''' depAddr is dropped when Nothing, while depLat and depLng below are always sent. An address
    ''' can therefore be absent while its coordinates still arrive as 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
    Public depAddr As String
    
    ''' <summary>
    ''' For the dep pair, latitude (Order 7) precedes longitude (Order 8), matching the call pair
    ''' above.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
    Public depLat As Double
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
    Public depLng As Double
    
    ''' <summary>
    ''' xiaoFei is a double that is always emitted. Left unset, it is sent as 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
    Public xiaoFei As Double
    
    ''' <summary>
    ''' callSrc is an Integer that is always written, with 0 by default.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=10)>  _
    Public callSrc As Integer
    
    ''' <summary>
    ''' destAddr is omitted when Nothing, like the other string fields here.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
    Public destAddr As String
    
    ''' <summary>
    ''' The destination pair is reversed relative to the call and dep pairs: destLng is Order 12 and
    ''' destLat is Order 13. The constructor keeps that order, so positional callers must pass
    ''' longitude first. For example, passing "A", 120.1, 30.2 as the last three arguments sets
    ''' destAddr "A", destLng 120.1 and destLat 30.2.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=12)>  _
    Public destLng As Double
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=13)>  _
    Public destLat As Double
    
    ''' <summary>
    ''' The parameterless constructor leaves every string Nothing and every number 0. Serializing
    ''' the body as it stands sends only the numeric elements, because the Nothing strings are
    ''' skipped.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Each parameter is stored in the same-named field, in declaration order. Me. is needed
    ''' because the parameters shadow the fields. No value is validated or converted, so a caller
    ''' that swaps two doubles of the same type gets no error.
    ''' </summary>
    Public Sub New(ByVal callPhone As String, ByVal callType As Integer, ByVal callDateStr As String, ByVal callContent As String, ByVal callLat As Double, ByVal callLng As Double, ByVal depAddr As String, ByVal depLat As Double, ByVal depLng As Double, ByVal xiaoFei As Double, ByVal callSrc As Integer, ByVal destAddr As String, ByVal destLng As Double, ByVal destLat As Double)
        MyBase.New
        Me.callPhone = callPhone
        Me.callType = callType
        Me.callDateStr = callDateStr
        Me.callContent = callContent
        Me.callLat = callLat
        Me.callLng = callLng
        Me.depAddr = depAddr
        Me.depLat = depLat
        Me.depLng = depLng
        Me.xiaoFei = xiaoFei
        Me.callSrc = callSrc
        Me.destAddr = destAddr
        Me.destLng = destLng
        Me.destLat = destLat
    End Sub
End Class

''' <summary>
''' IsWrapped false means no operation-named wrapper element is added. The Body field's element,
''' named TaxiCallMsgAddResponse, becomes the direct child of the SOAP body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiCallMsgAddResponse
    
    ''' <summary>
    ''' The Name and Namespace here set the element that the response body is read from. A change on
    ''' either side breaks matching with the service's reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiCallMsgAddResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiCallMsgAddResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given body reference as it is, without copying it.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiCallMsgAddResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' This unwrapped request contract places its body directly in the SOAP body under the element name
''' TaxiQueryNearby.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiQueryNearbyRequest
    
    ''' <summary>
    ''' The element name differs from the field name Body. What goes on the wire comes from the
    ''' attribute's Name, not from the field name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiQueryNearby", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiQueryNearbyRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiQueryNearbyRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' This request body carries one coordinate pair. Both doubles are always emitted, so an unset body
''' asks about the point 0, 0.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiQueryNearbyRequestBody
    
    ''' <summary>
    ''' lng has Order 0 and is written before lat (Order 1). This is the reverse of the lat-then-lng
    ''' ordering used for the call pair in the message body above.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public lng As Double
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public lat As Double
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Longitude is the first parameter. For example, New(120.1, 30.2) sets lng to 120.1 and lat to
    ''' 30.2.
    ''' </summary>
    Public Sub New(ByVal lng As Double, ByVal lat As Double)
        MyBase.New
        Me.lng = lng
        Me.lat = lat
    End Sub
End Class

''' <summary>
''' This unwrapped response contract reads its body from the TaxiQueryNearbyResponse element
''' directly under the SOAP body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiQueryNearbyResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiQueryNearbyResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiQueryNearbyResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiQueryNearbyResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' This unwrapped request contract puts its body under the TaxiCallRecordQueryByPhone element,
''' without an extra operation wrapper.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiCallRecordQueryByPhoneRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiCallRecordQueryByPhone", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiCallRecordQueryByPhoneRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiCallRecordQueryByPhoneRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The response wrapper reads its body from the TaxiCallRecordQueryByPhoneResponse element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiCallRecordQueryByPhoneResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiCallRecordQueryByPhoneResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiCallRecordQueryByPhoneResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiCallRecordQueryByPhoneResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The result comes back as one opaque string. No structure is imposed here, so any parsing is left
''' to the code that reads the field.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiCallRecordQueryByPhoneResponseBody
    
    ''' <summary>
    ''' With EmitDefaultValue false, a reply that omits this element leaves the field Nothing.
    ''' Readers should check for Nothing before using it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TaxiCallRecordQueryByPhoneResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaxiCallRecordQueryByPhoneResult As String)
        MyBase.New
        Me.TaxiCallRecordQueryByPhoneResult = TaxiCallRecordQueryByPhoneResult
    End Sub
End Class

''' <summary>
''' This unwrapped request contract sends its body under the TaxiDriverAckRecordQueryByVno element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiDriverAckRecordQueryByVnoRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiDriverAckRecordQueryByVno", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiDriverAckRecordQueryByVnoRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiDriverAckRecordQueryByVnoRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The response wrapper reads its body from the TaxiDriverAckRecordQueryByVnoResponse element
''' directly under the SOAP body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiDriverAckRecordQueryByVnoResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiDriverAckRecordQueryByVnoResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiDriverAckRecordQueryByVnoResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiDriverAckRecordQueryByVnoResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The single-string result follows the same pattern as the other response bodies. The field stays
''' Nothing when the element is absent from the reply.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiDriverAckRecordQueryByVnoResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TaxiDriverAckRecordQueryByVnoResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaxiDriverAckRecordQueryByVnoResult As String)
        MyBase.New
        Me.TaxiDriverAckRecordQueryByVnoResult = TaxiDriverAckRecordQueryByVnoResult
    End Sub
End Class

''' <summary>
''' This unwrapped request contract sends its body under the TaxiCallTTSRecordAdd element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiCallTTSRecordAddRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiCallTTSRecordAdd", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiCallTTSRecordAddRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiCallTTSRecordAddRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' This request body mixes optional strings, which are dropped when Nothing, with numeric fields
''' that are always sent.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiCallTTSRecordAddRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public callPhone As String
    
    ''' <summary>
    ''' callDateMs is a Long that is always emitted, so a body left unset sends 0. No unit or range
    ''' is checked here.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public callDateMs As Long
    
    ''' <summary>
    ''' companyId, ttsTxt and recordFile are each omitted from the message when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public companyId As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public ttsTxt As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
    Public recordFile As String
    
    ''' <summary>
    ''' boxCallIndex is a Short, limited to -32768 through 32767. Under Option Strict, an Integer
    ''' must be narrowed explicitly, for example with CShort(i). CShort(40000) throws an
    ''' OverflowException before any message is built.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
    Public boxCallIndex As Short
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The all-fields constructor assigns the parameters in Order sequence. boxCallIndex must
    ''' already be a Short at the call site.
    ''' </summary>
    Public Sub New(ByVal callPhone As String, ByVal callDateMs As Long, ByVal companyId As String, ByVal ttsTxt As String, ByVal recordFile As String, ByVal boxCallIndex As Short)
        MyBase.New
        Me.callPhone = callPhone
        Me.callDateMs = callDateMs
        Me.companyId = companyId
        Me.ttsTxt = ttsTxt
        Me.recordFile = recordFile
        Me.boxCallIndex = boxCallIndex
    End Sub
End Class

''' <summary>
''' This unwrapped response contract reads its body from the TaxiCallTTSRecordAddResponse element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiCallTTSRecordAddResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiCallTTSRecordAddResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiCallTTSRecordAddResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiCallTTSRecordAddResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' This request body carries only phone. When phone is Nothing, the element is omitted and the body
''' serializes with no child elements.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiCallUserinfoQueryByPhoneRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public phone As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal phone As String)
        MyBase.New
        Me.phone = phone
    End Sub
End Class

''' <summary>
''' The response wrapper reads its body from the TaxiCallUserinfoQueryByPhoneResponse element
''' directly under the SOAP body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiCallUserinfoQueryByPhoneResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiCallUserinfoQueryByPhoneResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiCallUserinfoQueryByPhoneResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiCallUserinfoQueryByPhoneResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The lookup result arrives as one string, left as Nothing when the reply has no such element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiCallUserinfoQueryByPhoneResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TaxiCallUserinfoQueryByPhoneResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaxiCallUserinfoQueryByPhoneResult As String)
        MyBase.New
        Me.TaxiCallUserinfoQueryByPhoneResult = TaxiCallUserinfoQueryByPhoneResult
    End Sub
End Class

''' <summary>
''' This unwrapped request contract sends its body under the TaxiCallUserinfoRegister element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiCallUserinfoRegisterRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiCallUserinfoRegister", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiCallUserinfoRegisterRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiCallUserinfoRegisterRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' In this registration body, phone, openid, regAddr and vno are dropped when Nothing. The
''' coordinates, regSrc and userType are always sent.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiCallUserinfoRegisterRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public phone As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public openid As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public regAddr As String
    
    ''' <summary>
    ''' regLng has Order 3 and precedes regLat (Order 4), in longitude-first order like the nearby
    ''' query.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public regLng As Double
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public regLat As Double
    
    ''' <summary>
    ''' regSrc is a Byte, so only 0 through 255 fit. With Option Strict, an Integer needs CByte.
    ''' CByte(300) raises an OverflowException, and an unset field sends 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
    Public regSrc As Byte
    
    ''' <summary>
    ''' userType is an Integer that is always emitted, with 0 when unset.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
    Public userType As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
    Public vno As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameters follow Order exactly: phone, openid, regAddr, regLng, regLat, regSrc,
    ''' userType, vno. Positional callers must pass longitude before latitude.
    ''' </summary>
    Public Sub New(ByVal phone As String, ByVal openid As String, ByVal regAddr As String, ByVal regLng As Double, ByVal regLat As Double, ByVal regSrc As Byte, ByVal userType As Integer, ByVal vno As String)
        MyBase.New
        Me.phone = phone
        Me.openid = openid
        Me.regAddr = regAddr
        Me.regLng = regLng
        Me.regLat = regLat
        Me.regSrc = regSrc
        Me.userType = userType
        Me.vno = vno
    End Sub
End Class

''' <summary>
''' This unwrapped response contract reads its body from the TaxiCallUserinfoRegisterResponse
''' element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiCallUserinfoRegisterResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiCallUserinfoRegisterResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiCallUserinfoRegisterResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiCallUserinfoRegisterResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The registration result is a single string, left Nothing if the reply omits it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiCallUserinfoRegisterResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TaxiCallUserinfoRegisterResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaxiCallUserinfoRegisterResult As String)
        MyBase.New
        Me.TaxiCallUserinfoRegisterResult = TaxiCallUserinfoRegisterResult
    End Sub
End Class

''' <summary>
''' This unwrapped request contract sends its body under the TaxiCallUserinfoUpdate element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiCallUserinfoUpdateRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiCallUserinfoUpdate", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiCallUserinfoUpdateRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiCallUserinfoUpdateRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The response wrapper reads its body from the TaxiCallUserinfoUpdateResponse element directly
''' under the SOAP body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiCallUserinfoUpdateResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiCallUserinfoUpdateResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiCallUserinfoUpdateResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiCallUserinfoUpdateResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The update result is one string. Because EmitDefaultValue is false, the field is Nothing when no
''' element arrives.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiCallUserinfoUpdateResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TaxiCallUserinfoUpdateResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaxiCallUserinfoUpdateResult As String)
        MyBase.New
        Me.TaxiCallUserinfoUpdateResult = TaxiCallUserinfoUpdateResult
    End Sub
End Class

''' <summary>
''' This unwrapped request contract sends its body under the SearchVehicleListByRoadRect element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SearchVehicleListByRoadRectRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SearchVehicleListByRoadRect", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.SearchVehicleListByRoadRectRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.SearchVehicleListByRoadRectRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' This search body is always written with its centersn, time bounds and isTidLogin flag. Only
''' lngLatStr can be omitted, and only when it is Nothing.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class SearchVehicleListByRoadRectRequestBody
    
    ''' <summary>
    ''' centersn is an Integer that is always emitted, with 0 by default.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    ''' <summary>
    ''' The whole coordinate set travels as a single string. No format or point count is checked in
    ''' this class, so the text is sent exactly as the caller set it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public lngLatStr As String
    
    ''' <summary>
    ''' uStartTime and uEndTime are UInt64 values and cannot be negative. Under Option Strict, a
    ''' Long needs CULng, and CULng(-1) throws an OverflowException. This class imposes no relation
    ''' between the two bounds; whatever pair is set is sent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public uStartTime As System.UInt64
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public uEndTime As System.UInt64
    
    ''' <summary>
    ''' isTidLogin is always written, and False is sent when the field is left unset.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The constructor takes its arguments in Order sequence. The two times must be UInt64 at the
    ''' call site, so signed values need explicit conversion first.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal lngLatStr As String, ByVal uStartTime As System.UInt64, ByVal uEndTime As System.UInt64, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.centersn = centersn
        Me.lngLatStr = lngLatStr
        Me.uStartTime = uStartTime
        Me.uEndTime = uEndTime
        Me.isTidLogin = isTidLogin
    End Sub
End Class

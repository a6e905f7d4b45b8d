Option Strict On
Option Explicit On



''' <summary>
''' Reply message for InfopointModify. IsWrapped false means no wrapper element is added, so the
''' element named on Body is the whole message body. DebuggerStepThrough makes the debugger step
''' over these members, and EditorBrowsable Advanced hides the type from default member lists; every
''' class here carries the same three attributes.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class InfopointModifyResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="InfopointModifyResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As InfopointModifyResponseBody
    
    ''' <summary>
    ''' Leaves Body as Nothing so the field can be set afterwards through its public field.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Builds the message in one step from an existing body. The argument is not checked, so
    ''' Nothing is stored as given.
    ''' </summary>
    Public Sub New(ByVal Body As InfopointModifyResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Data contract for the InfopointModify reply. Its members become child elements of the
''' InfopointModifyResponse element, in the order their Order values set.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class InfopointModifyResponseBody
    
    ''' <summary>
    ''' EmitDefaultValue false drops a Nothing result from the XML instead of writing a nil element.
    ''' When the reply has no such element, the field keeps its default of Nothing, so callers must
    ''' handle Nothing as well as an empty string.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public InfopointModifyResult As String
    
    ''' <summary>
    ''' Creates an empty body with InfopointModifyResult left as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Creates a body that already holds a result string, for example when building a reply by
    ''' hand.
    ''' </summary>
    Public Sub New(ByVal InfopointModifyResult As String)
        MyBase.New
        Me.InfopointModifyResult = InfopointModifyResult
    End Sub
End Class

''' <summary>
''' Outgoing message for InfopointDelete. The request element carries the bare operation name and
''' the reply adds the suffix Response, the same pattern the other request and reply pairs here
''' follow.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class InfopointDeleteRequest
    
    ''' <summary>
    ''' The element name InfopointDelete selects the operation on the service side. If it is renamed
    ''' here, the service no longer recognises the request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="InfopointDelete", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As InfopointDeleteRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps a prepared delete body. Only the reference is assigned; the body's contents are read
    ''' when the message is serialized.
    ''' </summary>
    Public Sub New(ByVal Body As InfopointDeleteRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the single parameter of InfopointDelete, serialized as a child of the InfopointDelete
''' element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class InfopointDeleteRequestBody
    
    ''' <summary>
    ''' The parameter is one plain string. The serializer writes its text unchanged and does not
    ''' look inside it, so the two endpoints must agree on its format themselves. A Nothing value is
    ''' left out of the message.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public infoPointJson As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the only parameter in one step, ready to pass to the request constructor.
    ''' </summary>
    Public Sub New(ByVal infoPointJson As String)
        MyBase.New
        Me.infoPointJson = infoPointJson
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class InfopointDeleteResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="InfopointDeleteResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As InfopointDeleteResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As InfopointDeleteResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Data contract for the InfopointDelete reply. The result comes back as text, not as a typed
''' value.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class InfopointDeleteResponseBody
    
    ''' <summary>
    ''' InfopointDeleteResult mirrors the name of the operation with the suffix Result. Because
    ''' EmitDefaultValue is false, a missing element leaves this field Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public InfopointDeleteResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal InfopointDeleteResult As String)
        MyBase.New
        Me.InfopointDeleteResult = InfopointDeleteResult
    End Sub
End Class

''' <summary>
''' Outgoing message for InfopointQueryByBianHao. The body holds one string key.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class InfopointQueryByBianHaoRequest
    
    ''' <summary>
    ''' The element name must match the service's operation exactly, including case, because XML
    ''' element names are compared case-sensitively.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="InfopointQueryByBianHao", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As InfopointQueryByBianHaoRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As InfopointQueryByBianHaoRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Carries the bianHao key inside the InfopointQueryByBianHao element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class InfopointQueryByBianHaoRequestBody
    
    ''' <summary>
    ''' The field name becomes the XML element name, so renaming it changes the message on the wire.
    ''' A Nothing key is omitted rather than sent as an empty element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public bianHao As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal bianHao As String)
        MyBase.New
        Me.bianHao = bianHao
    End Sub
End Class

''' <summary>
''' Reply message for InfopointQueryByBianHao. It is read back from the element of the same name
''' plus Response.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class InfopointQueryByBianHaoResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="InfopointQueryByBianHaoResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As InfopointQueryByBianHaoResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As InfopointQueryByBianHaoResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Outgoing message for TEnumsQuery. Its body class defines which parameters are sent.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TEnumsQueryRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TEnumsQuery", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As TEnumsQueryRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As TEnumsQueryRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TEnumsQueryResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TEnumsQueryResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As TEnumsQueryResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As TEnumsQueryResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Outgoing message for TEnumsAdd. The parameter travels inside the TEnumsAdd element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TEnumsAddRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TEnumsAdd", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As TEnumsAddRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As TEnumsAddRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the single string parameter of TEnumsAdd. The same field name appears in the TEnumsDelete
''' body, but the two are separate types bound to different elements.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TEnumsAddRequestBody
    
    ''' <summary>
    ''' The field name tEnumsJson becomes the element name. A Nothing value is omitted, so the
    ''' service receives the element as absent, not empty.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public tEnumsJson As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal tEnumsJson As String)
        MyBase.New
        Me.tEnumsJson = tEnumsJson
    End Sub
End Class

''' <summary>
''' Reply message for TEnumsAdd. It is read back from a TEnumsAddResponse element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TEnumsAddResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TEnumsAddResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As TEnumsAddResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As TEnumsAddResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TEnumsAddResponseBody
    
    ''' <summary>
    ''' TEnumsAddResult is Nothing when the reply has no such element, because EmitDefaultValue is
    ''' false and nothing is assigned on read.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TEnumsAddResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TEnumsAddResult As String)
        MyBase.New
        Me.TEnumsAddResult = TEnumsAddResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TEnumsModifyRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TEnumsModify", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As TEnumsModifyRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As TEnumsModifyRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Reply message for TEnumsModify. It is bound from a TEnumsModifyResponse element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TEnumsModifyResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TEnumsModifyResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As TEnumsModifyResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As TEnumsModifyResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TEnumsModifyResponseBody
    
    ''' <summary>
    ''' The result string of TEnumsModify. An absent element leaves it Nothing, so check for Nothing
    ''' before using it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TEnumsModifyResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TEnumsModifyResult As String)
        MyBase.New
        Me.TEnumsModifyResult = TEnumsModifyResult
    End Sub
End Class

''' <summary>
''' Outgoing message for TEnumsDelete. It has the same single-string shape as TEnumsAdd but is sent
''' under a different element name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TEnumsDeleteRequest
    
    ''' <summary>
    ''' The element name TEnumsDelete alone tells this request apart from TEnumsAdd, since both
    ''' bodies have one field called tEnumsJson.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TEnumsDelete", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As TEnumsDeleteRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As TEnumsDeleteRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TEnumsDeleteRequestBody
    
    ''' <summary>
    ''' A Nothing value is left out of the TEnumsDelete element, which then reaches the service with
    ''' no child.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public tEnumsJson As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal tEnumsJson As String)
        MyBase.New
        Me.tEnumsJson = tEnumsJson
    End Sub
End Class

''' <summary>
''' Outgoing message for GetVehicleRegInfoByVnoLike. Its body carries an integer and a string,
''' unlike the single-string requests above.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetVehicleRegInfoByVnoLikeRequest
    
    ''' <summary>
    ''' GetVehicleRegInfoByVnoLike, GetVehicleRegInfoByVnoLikeForZenriRen and
    ''' GetVehicleRegInfoByVno differ only by suffix. The element name alone decides which
    ''' operation runs, so a typo silently targets a different one or none.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVehicleRegInfoByVnoLike", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetVehicleRegInfoByVnoLikeRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetVehicleRegInfoByVnoLikeRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Data contract for the two parameters of GetVehicleRegInfoByVnoLike. It has the same field layout
''' as the GetVehicleRegInfoByVno body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetVehicleRegInfoByVnoLikeRequestBody
    
    ''' <summary>
    ''' csn lacks EmitDefaultValue false, so it is written even when zero. For example, csn = 0 with
    ''' vno = Nothing gives a body with a csn element holding 0 and no vno element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Order 1 places vno after csn. The serializer writes and expects members in this sequence, so
    ''' renumbering changes the wire format.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public vno As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Fills both parameters at once, in the same order as their Order values.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal vno As String)
        MyBase.New
        Me.csn = csn
        Me.vno = vno
    End Sub
End Class

''' <summary>
''' Reply message for GetVehicleRegInfoByVnoLike. The result arrives as one string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetVehicleRegInfoByVnoLikeResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVehicleRegInfoByVnoLikeResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetVehicleRegInfoByVnoLikeResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetVehicleRegInfoByVnoLikeResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetVehicleRegInfoByVnoLikeResponseBody
    
    ''' <summary>
    ''' The result is a single string. Any structure inside it is not parsed by the serializer, and
    ''' a missing element leaves the field Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetVehicleRegInfoByVnoLikeResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetVehicleRegInfoByVnoLikeResult As String)
        MyBase.New
        Me.GetVehicleRegInfoByVnoLikeResult = GetVehicleRegInfoByVnoLikeResult
    End Sub
End Class

''' <summary>
''' Outgoing message for GetVehicleRegInfoByVnoLikeForZenriRen. It is sent under its own element,
''' separate from the plain GetVehicleRegInfoByVnoLike request.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetVehicleRegInfoByVnoLikeForZenriRenRequest
    
    ''' <summary>
    ''' The name keeps the service's spelling GetVehicleRegInfoByVnoLikeForZenriRen exactly,
    ''' since it is matched character for character.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVehicleRegInfoByVnoLikeForZenriRen", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetVehicleRegInfoByVnoLikeForZenriRenRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetVehicleRegInfoByVnoLikeForZenriRenRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Reply message for GetVehicleRegInfoByVnoLikeForZenriRen. It is bound from the element of the
''' same name plus Response.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetVehicleRegInfoByVnoLikeForZenriRenResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVehicleRegInfoByVnoLikeForZenriRenResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetVehicleRegInfoByVnoLikeForZenriRenResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetVehicleRegInfoByVnoLikeForZenriRenResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetVehicleRegInfoByVnoLikeForZenriRenResponseBody
    
    ''' <summary>
    ''' Holds the returned string, or Nothing when the reply has no matching element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetVehicleRegInfoByVnoLikeForZenriRenResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetVehicleRegInfoByVnoLikeForZenriRenResult As String)
        MyBase.New
        Me.GetVehicleRegInfoByVnoLikeForZenriRenResult = GetVehicleRegInfoByVnoLikeForZenriRenResult
    End Sub
End Class

''' <summary>
''' Outgoing message for GetVehicleRegInfoByVno. Its body layout matches the Like variant, and only
''' the element name differs.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetVehicleRegInfoByVnoRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVehicleRegInfoByVno", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetVehicleRegInfoByVnoRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetVehicleRegInfoByVnoRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Two-field parameter body for GetVehicleRegInfoByVno. Its integer is always serialized and its
''' string only when not Nothing.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetVehicleRegInfoByVnoRequestBody
    
    ''' <summary>
    ''' As an Integer, csn cannot be Nothing. Its default of 0 is sent whenever the caller does not
    ''' set it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' vno follows csn in the XML because of its higher Order value. A Nothing value removes the
    ''' element from the request.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public vno As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets both parameters in one step, keeping their positions in the same order as on the wire.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal vno As String)
        MyBase.New
        Me.csn = csn
        Me.vno = vno
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetVehicleRegInfoByVnoResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVehicleRegInfoByVnoResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetVehicleRegInfoByVnoResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetVehicleRegInfoByVnoResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetVehicleRegInfoByVnoResponseBody
    
    ''' <summary>
    ''' The returned string of GetVehicleRegInfoByVno. It stays Nothing when the element is absent
    ''' because EmitDefaultValue is false.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetVehicleRegInfoByVnoResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetVehicleRegInfoByVnoResult As String)
        MyBase.New
        Me.GetVehicleRegInfoByVnoResult = GetVehicleRegInfoByVnoResult
    End Sub
End Class


''' <summary>
''' Carries the arguments and results of a set of SOAP operations for carriers, projects, category
''' codes and contracts, one pair of classes per message. A caller fills a body object, wraps it in
''' the matching request class and sends that; the reply is read from the Body of the matching
''' response class. Because every message contract is marked IsWrapped false, the single Body field
''' becomes the element directly under the SOAP body, named by its MessageBodyMember Name, with no
''' extra wrapper element around it. Each body class is a data contract whose public fields are
''' written in their declared Order. The request bodies that are shown start with an Integer csn,
''' and the response bodies that are shown hold one String result. No state is shared between the
''' classes.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataSearchCarrierRequest
    
    ''' <summary>
    ''' The Name here must match the operation element the service expects, because with IsWrapped
    ''' false it is the only element in the message body. Renaming it, or changing the namespace,
    ''' makes the two sides stop recognising the message.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataSearchCarrier", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.FiveDataSearchCarrierRequestBody
    
    ''' <summary>
    ''' Leaves Body as Nothing, so a caller using this form must assign Body before the request is
    ''' sent.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the passed reference rather than a copy, because the body is a class. Changes made to
    ''' that body object before sending therefore still appear in the message.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.FiveDataSearchCarrierRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The data contract namespace qualifies the csn and carrier elements. Only fields marked
''' DataMember are serialized, and each element name is taken from the field name because no Name is
''' given.
''' </summary>
<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class FiveDataSearchCarrierRequestBody
    
    ''' <summary>
    ''' This field has no EmitDefaultValue setting, so it is always written, even when it is zero.
    ''' For example, New FiveDataSearchCarrierRequestBody(0, Nothing) still sends a csn element
    ''' holding 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' With EmitDefaultValue false, a carrier of Nothing is left out of the message entirely rather
    ''' than sent as an empty or nil element. Any other string value is written after csn because of
    ''' its Order of 1.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public carrier As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameters follow the same order as the DataMember Order values, csn first and then
    ''' carrier.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal carrier As String)
        MyBase.New
        Me.csn = csn
        Me.carrier = carrier
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataSearchCarrierResponse
    
    ''' <summary>
    ''' The element name is the operation name with Response added. A reply whose outer element has
    ''' a different name will not bind to this Body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataSearchCarrierResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.FiveDataSearchCarrierResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Used when a reply object is built in code, for example in tests. The body reference is kept
    ''' as given.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.FiveDataSearchCarrierResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataSearchRcvNameProjectRequest
    
    ''' <summary>
    ''' This request wraps the body for the rcv-name-project search. Its element name follows the
    ''' same pattern as the other request classes, so it must match the service's operation name
    ''' exactly.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataSearchRcvNameProject", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.FiveDataSearchRcvNameProjectRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.FiveDataSearchRcvNameProjectRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataSearchRcvNameProjectResponse
    
    ''' <summary>
    ''' The body is read from the element named after the operation plus Response, under the same
    ''' namespace as the request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataSearchRcvNameProjectResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.FiveDataSearchRcvNameProjectResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.FiveDataSearchRcvNameProjectResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The reply is a single string. How the caller splits or parses that string depends on its
''' contents, and this class only moves it.
''' </summary>
<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class FiveDataSearchRcvNameProjectResponseBody
    
    ''' <summary>
    ''' Because EmitDefaultValue is false, the service can omit this element, and the field then
    ''' reads back as Nothing. Callers should check for Nothing before using the result.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public FiveDataSearchRcvNameProjectResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameter shares the field's name, so Me is needed to tell the field apart from the
    ''' argument.
    ''' </summary>
    Public Sub New(ByVal FiveDataSearchRcvNameProjectResult As String)
        MyBase.New
        Me.FiveDataSearchRcvNameProjectResult = FiveDataSearchRcvNameProjectResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataSearchCategoryCodeRequest
    
    ''' <summary>
    ''' This wraps the category-code search request. Its Body element is named after the search
    ''' operation rather than the add, update or delete ones.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataSearchCategoryCode", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.FiveDataSearchCategoryCodeRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.FiveDataSearchCategoryCodeRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The attribute order on this class differs from its neighbours, but that has no effect, because
''' attributes are not ordered.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class FiveDataSearchCategoryCodeRequestBody
    
    ''' <summary>
    ''' csn is written first because its Order is 0, and it is always present because its default
    ''' value is still emitted.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' This search body calls its string field categoryCode, whereas the add, update and delete
    ''' bodies call theirs categoryStr. Since DataMember sets no Name, the field name is the element
    ''' name on the wire, so renaming a field changes the message format.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public categoryCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns both fields in Order sequence. Passing Nothing for categoryCode drops that element
    ''' from the request.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal categoryCode As String)
        MyBase.New
        Me.csn = csn
        Me.categoryCode = categoryCode
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataSearchCategoryCodeResponse
    
    ''' <summary>
    ''' The reply element is the search operation name plus Response. It must stay distinct from the
    ''' add and update reply names.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataSearchCategoryCodeResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.FiveDataSearchCategoryCodeResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.FiveDataSearchCategoryCodeResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class FiveDataSearchCategoryCodeResponseBody
    
    ''' <summary>
    ''' A Nothing result is not emitted, so an absent element and a Nothing value look the same to
    ''' the caller after deserialization.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public FiveDataSearchCategoryCodeResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets a reply body be built directly from a result string.
    ''' </summary>
    Public Sub New(ByVal FiveDataSearchCategoryCodeResult As String)
        MyBase.New
        Me.FiveDataSearchCategoryCodeResult = FiveDataSearchCategoryCodeResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataDeleteCategoryCodeRequest
    
    ''' <summary>
    ''' This wraps the delete request for category codes. It has the same field layout as the add
    ''' and update bodies, but it is still a separate class, because each operation needs its own
    ''' element name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataDeleteCategoryCode", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.FiveDataDeleteCategoryCodeRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.FiveDataDeleteCategoryCodeRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' This has the same shape as the update and add bodies, so a body of one kind cannot be passed
''' where another is expected without copying its fields.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class FiveDataDeleteCategoryCodeRequestBody
    
    ''' <summary>
    ''' Always serialized, so a csn of 0 is sent as an explicit zero rather than omitted.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' categoryStr follows csn because of its Order of 1. Setting it to Nothing sends the delete
    ''' request without this element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public categoryStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Both arguments are copied into fields with the same names. Me keeps the field separate from
    ''' the parameter.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal categoryStr As String)
        MyBase.New
        Me.csn = csn
        Me.categoryStr = categoryStr
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataUpdateCategoryCodeRequest
    
    ''' <summary>
    ''' The update request's Body element is named after the update operation, which is what
    ''' separates it on the wire from the add and delete messages that use the same body layout.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataUpdateCategoryCode", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.FiveDataUpdateCategoryCodeRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.FiveDataUpdateCategoryCodeRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Same layout as the delete and add bodies: csn, then categoryStr.
''' </summary>
<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class FiveDataUpdateCategoryCodeRequestBody
    
    ''' <summary>
    ''' This integer is emitted whatever its value, so a default of 0 is still sent when the body is
    ''' created with the parameterless constructor.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' EmitDefaultValue false drops a Nothing categoryStr from the update message.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public categoryStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets csn and then categoryStr, matching the serialization Order.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal categoryStr As String)
        MyBase.New
        Me.csn = csn
        Me.categoryStr = categoryStr
    End Sub
End Class

<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class FiveDataUpdateCategoryCodeResponseBody
    
    ''' <summary>
    ''' An update reply with no result element leaves this field as Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public FiveDataUpdateCategoryCodeResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Builds a reply body holding the given result string.
    ''' </summary>
    Public Sub New(ByVal FiveDataUpdateCategoryCodeResult As String)
        MyBase.New
        Me.FiveDataUpdateCategoryCodeResult = FiveDataUpdateCategoryCodeResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataAddCategoryCodeRequest
    
    ''' <summary>
    ''' This wraps the add request for category codes. The element name must match the add operation
    ''' so the service dispatches the request to it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataAddCategoryCode", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.FiveDataAddCategoryCodeRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.FiveDataAddCategoryCodeRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The add body has the same fields as the update and delete bodies. Only the wrapping request's
''' element name tells the three operations apart.
''' </summary>
<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class FiveDataAddCategoryCodeRequestBody
    
    ''' <summary>
    ''' csn is sent first and always present. For example, New FiveDataAddCategoryCodeRequestBody(7,
    ''' "x") writes a csn element holding 7, then a categoryStr element holding x.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' A Nothing value here is not written, so the add request then carries only csn.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public categoryStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The argument order, csn then categoryStr, mirrors Order 0 and Order 1.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal categoryStr As String)
        MyBase.New
        Me.csn = csn
        Me.categoryStr = categoryStr
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataAddCategoryCodeResponse
    
    ''' <summary>
    ''' The reply element is the add operation name plus Response. Its Body is Nothing until it is
    ''' set by deserialization or by the constructor.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataAddCategoryCodeResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.FiveDataAddCategoryCodeResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the given body reference as the reply's only content.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.FiveDataAddCategoryCodeResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class FiveDataAddCategoryCodeResponseBody
    
    ''' <summary>
    ''' The single add result, left out of the message when it is Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public FiveDataAddCategoryCodeResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Fills the result field from the argument of the same name.
    ''' </summary>
    Public Sub New(ByVal FiveDataAddCategoryCodeResult As String)
        MyBase.New
        Me.FiveDataAddCategoryCodeResult = FiveDataAddCategoryCodeResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataContractSearchRequest
    
    ''' <summary>
    ''' This wraps the contract search request. Its body holds three members rather than two.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataContractSearch", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.FiveDataContractSearchRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.FiveDataContractSearchRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The three DataMember fields are written in Order 0, 1, 2. Any string left as Nothing is skipped,
''' but the fields that remain keep their relative order.
''' </summary>
<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class FiveDataContractSearchRequestBody
    
    ''' <summary>
    ''' Always emitted, including when it is zero.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Written second. If it is Nothing it is omitted, and bladeModel then directly follows csn in
    ''' the message.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public projName As String
    
    ''' <summary>
    ''' Written last because of its Order of 2. For example, New
    ''' FiveDataContractSearchRequestBody(5, "A", Nothing) sends a csn element holding 5 and a
    ''' projName element holding A, and no bladeModel element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public bladeModel As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameter order matches the serialization Order, so positional arguments line up with
    ''' element order.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal projName As String, ByVal bladeModel As String)
        MyBase.New
        Me.csn = csn
        Me.projName = projName
        Me.bladeModel = bladeModel
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataContractSearchResponse
    
    ''' <summary>
    ''' The contract search reply is read from the element named after the search operation plus
    ''' Response.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataContractSearchResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.FiveDataContractSearchResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the reply body reference unchanged.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.FiveDataContractSearchResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataContractDeleteRequest
    
    ''' <summary>
    ''' This wraps the contract delete request. The element name alone distinguishes it from the
    ''' update and add requests, whose bodies share its layout.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataContractDelete", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.FiveDataContractDeleteRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.FiveDataContractDeleteRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds csn and contractStr, the same two fields as the update and add bodies, but as its own type
''' for this operation.
''' </summary>
<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class FiveDataContractDeleteRequestBody
    
    ''' <summary>
    ''' Always present in the delete message, even when it is zero.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted from the message when it is Nothing, because EmitDefaultValue is false.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public contractStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets csn and then contractStr, matching Order 0 and Order 1.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal contractStr As String)
        MyBase.New
        Me.csn = csn
        Me.contractStr = contractStr
    End Sub
End Class

<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class FiveDataContractDeleteResponseBody
    
    ''' <summary>
    ''' The delete outcome as one string. It is Nothing when the reply carries no such element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public FiveDataContractDeleteResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Builds a delete reply body around the given string.
    ''' </summary>
    Public Sub New(ByVal FiveDataContractDeleteResult As String)
        MyBase.New
        Me.FiveDataContractDeleteResult = FiveDataContractDeleteResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataContractUpdateRequest
    
    ''' <summary>
    ''' The update request's Body element name selects the contract update operation on the service.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataContractUpdate", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.FiveDataContractUpdateRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.FiveDataContractUpdateRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' This has the same shape as the delete and add bodies. The separate type keeps each operation's
''' message distinct.
''' </summary>
<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class FiveDataContractUpdateRequestBody
    
    ''' <summary>
    ''' Serialized first and never skipped, even at 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' A Nothing contractStr produces an update message that carries csn alone.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public contractStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The arguments are assigned in serialization order.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal contractStr As String)
        MyBase.New
        Me.csn = csn
        Me.contractStr = contractStr
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataContractUpdateResponse
    
    ''' <summary>
    ''' The reply element is named after the update operation plus Response.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataContractUpdateResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.FiveDataContractUpdateResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the given body as the reply content.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.FiveDataContractUpdateResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class FiveDataContractUpdateResponseBody
    
    ''' <summary>
    ''' The update result string, absent from the message and read as Nothing when the service does
    ''' not return it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public FiveDataContractUpdateResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the result from the argument of the same name.
    ''' </summary>
    Public Sub New(ByVal FiveDataContractUpdateResult As String)
        MyBase.New
        Me.FiveDataContractUpdateResult = FiveDataContractUpdateResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataContractAddRequest
    
    ''' <summary>
    ''' The add request's element name directs the message to the contract add operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataContractAdd", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.FiveDataContractAddRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.FiveDataContractAddRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The add body has csn and contractStr in Order 0 and Order 1, like the update and delete bodies.
''' </summary>
<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class FiveDataContractAddRequestBody
    
    ''' <summary>
    ''' csn is always sent, so a body created with the parameterless constructor sends 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' When this is Nothing it is left out, so the add request carries only csn.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public contractStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns csn and then contractStr, mirroring their Order values.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal contractStr As String)
        MyBase.New
        Me.csn = csn
        Me.contractStr = contractStr
    End Sub
End Class

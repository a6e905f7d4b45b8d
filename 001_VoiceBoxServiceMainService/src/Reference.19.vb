
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AddGroupByCenterSnGroupSnRequestBody
    
    ''' <summary>
    ''' No EmitDefaultValue setting applies here, so the field is always serialized and a value of 0
    ''' still appears as an element. The element name is the field name exactly as spelled, so
    ''' renaming the field changes the XML the other side must match.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centerSn As Integer
    
    ''' <summary>
    ''' EmitDefaultValue False means a Nothing string is dropped from the message rather than sent
    ''' as a nil element. An empty string is not the default, so it is still written. Order 1 places
    ''' it between centerSn and isTidLogin.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public newGroupStr As String
    
    ''' <summary>
    ''' Always serialized, so False is sent as an explicit element. Order 2 makes it the last child
    ''' of the body element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public isTidLogin As Boolean
    
    ''' <summary>
    ''' Leaves the fields at their type defaults: centerSn 0, newGroupStr Nothing, isTidLogin False.
    ''' Serialized in that state, the body holds only the centerSn and isTidLogin elements.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies the three arguments into the fields with no checks. For example, New(7, Nothing,
    ''' True) yields a body that serializes as centerSn 7 followed by isTidLogin true, with no
    ''' newGroupStr element between them.
    ''' </summary>
    Public Sub New(ByVal centerSn As Integer, ByVal newGroupStr As String, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.centerSn = centerSn
        Me.newGroupStr = newGroupStr
        Me.isTidLogin = isTidLogin
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class AddGroupByCenterSnGroupSnResponse
    
    ''' <summary>
    ''' With IsWrapped False, WCF adds no extra operation wrapper. The Name given here is therefore
    ''' the outer element of the reply body, and the body class's result element sits directly
    ''' inside it. Changing Name or Namespace stops replies from binding to this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddGroupByCenterSnGroupSnResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As AddGroupByCenterSnGroupSnResponseBody
    
    ''' <summary>
    ''' Body stays Nothing until it is assigned or filled during deserialization, so reading the
    ''' result through Body needs a Nothing check first.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the reference itself, so later changes to that body object are seen through this
    ''' message.
    ''' </summary>
    Public Sub New(ByVal Body As AddGroupByCenterSnGroupSnResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AddGroupByCenterSnGroupSnResponseBody
    
    ''' <summary>
    ''' The result is a bare string with no structure enforced here. Because EmitDefaultValue is
    ''' False, a reply without this element leaves the field at Nothing, so code that reads it has
    ''' to allow for Nothing as well as for text.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public AddGroupByCenterSnGroupSnResult As String
    
    ''' <summary>
    ''' Leaves the result at Nothing, which is also the state that represents an absent element.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given string unchanged; passing Nothing means the element is omitted when this
    ''' body is serialized.
    ''' </summary>
    Public Sub New(ByVal AddGroupByCenterSnGroupSnResult As String)
        MyBase.New
        Me.AddGroupByCenterSnGroupSnResult = AddGroupByCenterSnGroupSnResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DeleteGroupByCenterSnGroupSnRequest
    
    ''' <summary>
    ''' The outer element is named DeleteGroupByCenterSnGroupSn in the tempuri namespace. That name,
    ''' not the class name, is what appears in the SOAP body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteGroupByCenterSnGroupSn", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As DeleteGroupByCenterSnGroupSnRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps a prepared delete-group body; until this runs or Body is set, the message has no
    ''' content.
    ''' </summary>
    Public Sub New(ByVal Body As DeleteGroupByCenterSnGroupSnRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DeleteGroupByCenterSnGroupSnRequestBody
    
    ''' <summary>
    ''' The layout matches the add-group body field for field: centerSn at 0, newGroupStr at 1,
    ''' isTidLogin at 2. The two requests therefore differ on the wire only in their outer element
    ''' name.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centerSn As Integer
    
    ''' <summary>
    ''' This payload uses the same element name, newGroupStr, as the add-group body. Renaming it
    ''' here alone would desynchronize it from what the service reads for this operation.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public newGroupStr As String
    
    ''' <summary>
    ''' Sent even when False, because only the string member suppresses defaults.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the fields in declaration order; a Nothing string is accepted and simply omitted on
    ''' serialization.
    ''' </summary>
    Public Sub New(ByVal centerSn As Integer, ByVal newGroupStr As String, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.centerSn = centerSn
        Me.newGroupStr = newGroupStr
        Me.isTidLogin = isTidLogin
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DeleteGroupByCenterSnGroupSnResponse
    
    ''' <summary>
    ''' This is the reply counterpart of DeleteGroupByCenterSnGroupSn; the body element name carries
    ''' the Response suffix.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteGroupByCenterSnGroupSnResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As DeleteGroupByCenterSnGroupSnResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Holds the reply body by reference. Its single result string is reached as
    ''' Body.DeleteGroupByCenterSnGroupSnResult.
    ''' </summary>
    Public Sub New(ByVal Body As DeleteGroupByCenterSnGroupSnResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class UpdateVehicleByCenterSnVehicleSnRequest
    
    ''' <summary>
    ''' Outer element UpdateVehicleByCenterSnVehicleSn. The body is a vehicle-shaped payload rather
    ''' than a group-shaped one.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateVehicleByCenterSnVehicleSn", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As UpdateVehicleByCenterSnVehicleSnRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps an update body so the request can be sent as one message part.
    ''' </summary>
    Public Sub New(ByVal Body As UpdateVehicleByCenterSnVehicleSnRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class UpdateVehicleByCenterSnVehicleSnRequestBody
    
    ''' <summary>
    ''' Same integer and ordering rules as the group bodies: always emitted, first in order.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centerSn As Integer
    
    ''' <summary>
    ''' This vehicle payload is named newVehicleStr, which is the element the update operation
    ''' reads. A Nothing value drops the element while centerSn and isTidLogin are still sent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public newVehicleStr As String
    
    ''' <summary>
    ''' This flag is the last element in the body and is written for both True and False.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' For example, New(3, "", False) serializes all three elements: an empty string is not the
    ''' default, so unlike Nothing it is kept.
    ''' </summary>
    Public Sub New(ByVal centerSn As Integer, ByVal newVehicleStr As String, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.centerSn = centerSn
        Me.newVehicleStr = newVehicleStr
        Me.isTidLogin = isTidLogin
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class UpdateVehicleByCenterSnVehicleSnResponse
    
    ''' <summary>
    ''' The reply element for the update operation; its body holds one string result.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateVehicleByCenterSnVehicleSnResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As UpdateVehicleByCenterSnVehicleSnResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the reply body reference unchanged.
    ''' </summary>
    Public Sub New(ByVal Body As UpdateVehicleByCenterSnVehicleSnResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class UpdateVehicleByCenterSnVehicleSnResponseBody
    
    ''' <summary>
    ''' Omitted from the XML when Nothing, so a missing element and a Nothing result look the same
    ''' to a reader.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public UpdateVehicleByCenterSnVehicleSnResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the result directly; no parsing or validation happens in this class.
    ''' </summary>
    Public Sub New(ByVal UpdateVehicleByCenterSnVehicleSnResult As String)
        MyBase.New
        Me.UpdateVehicleByCenterSnVehicleSnResult = UpdateVehicleByCenterSnVehicleSnResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class AddIMEIVehicleByCenterSnForZenriRenRequest
    
    ''' <summary>
    ''' Outer element AddIMEIVehicleByCenterSnForZenriRen. The body type's fields decide what is
    ''' nested beneath it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddIMEIVehicleByCenterSnForZenriRen", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As AddIMEIVehicleByCenterSnForZenriRenRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps the body for that operation by reference.
    ''' </summary>
    Public Sub New(ByVal Body As AddIMEIVehicleByCenterSnForZenriRenRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class AddIMEIVehicleByCenterSnForZenriRenResponse
    
    ''' <summary>
    ''' The reply element for AddIMEIVehicleByCenterSnForZenriRen, following the same
    ''' Response-suffix naming as the other replies.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddIMEIVehicleByCenterSnForZenriRenResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As AddIMEIVehicleByCenterSnForZenriRenResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Holds the reply body as received or assigned.
    ''' </summary>
    Public Sub New(ByVal Body As AddIMEIVehicleByCenterSnForZenriRenResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class AddVehicleByCenterSnVehicleSnRequest
    
    ''' <summary>
    ''' Outer element AddVehicleByCenterSnVehicleSn. Its body shares its layout with the update,
    ''' add-exists and delete vehicle bodies.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddVehicleByCenterSnVehicleSn", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As AddVehicleByCenterSnVehicleSnRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps an add-vehicle body for sending.
    ''' </summary>
    Public Sub New(ByVal Body As AddVehicleByCenterSnVehicleSnRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AddVehicleByCenterSnVehicleSnRequestBody
    
    ''' <summary>
    ''' The first element in the body, serialized even when it is 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centerSn As Integer
    
    ''' <summary>
    ''' The same element name as in the other vehicle bodies. The outer element alone tells the
    ''' service which operation applies to this string.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public newVehicleStr As String
    
    ''' <summary>
    ''' The final element, always written.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Plain field assignment, so any caller-side validation of the vehicle string must happen
    ''' before this call.
    ''' </summary>
    Public Sub New(ByVal centerSn As Integer, ByVal newVehicleStr As String, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.centerSn = centerSn
        Me.newVehicleStr = newVehicleStr
        Me.isTidLogin = isTidLogin
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class AddVehicleByCenterSnVehicleSnResponse
    
    ''' <summary>
    ''' The reply element for the add-vehicle operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddVehicleByCenterSnVehicleSnResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As AddVehicleByCenterSnVehicleSnResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As AddVehicleByCenterSnVehicleSnResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AddVehicleByCenterSnVehicleSnResponseBody
    
    ''' <summary>
    ''' The string result; it is Nothing when absent from the reply.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public AddVehicleByCenterSnVehicleSnResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the result as given, including Nothing.
    ''' </summary>
    Public Sub New(ByVal AddVehicleByCenterSnVehicleSnResult As String)
        MyBase.New
        Me.AddVehicleByCenterSnVehicleSnResult = AddVehicleByCenterSnVehicleSnResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class AddExistsVehicleByCenterSnVehicleSnRequest
    
    ''' <summary>
    ''' Outer element AddExistsVehicleByCenterSnVehicleSn. Its body fields mirror the add-vehicle
    ''' body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddExistsVehicleByCenterSnVehicleSn", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As AddExistsVehicleByCenterSnVehicleSnRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps the body reference without copying.
    ''' </summary>
    Public Sub New(ByVal Body As AddExistsVehicleByCenterSnVehicleSnRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AddExistsVehicleByCenterSnVehicleSnRequestBody
    
    ''' <summary>
    ''' Integer center number, always serialized at Order 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centerSn As Integer
    
    ''' <summary>
    ''' Dropped from the message when Nothing, kept when empty.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public newVehicleStr As String
    
    ''' <summary>
    ''' Sent as true or false at Order 2.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' For example, New(12, "x", True) serializes centerSn 12, newVehicleStr x and isTidLogin true,
    ''' in that order.
    ''' </summary>
    Public Sub New(ByVal centerSn As Integer, ByVal newVehicleStr As String, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.centerSn = centerSn
        Me.newVehicleStr = newVehicleStr
        Me.isTidLogin = isTidLogin
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class AddExistsVehicleByCenterSnVehicleSnResponse
    
    ''' <summary>
    ''' The reply element for the add-exists operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddExistsVehicleByCenterSnVehicleSnResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As AddExistsVehicleByCenterSnVehicleSnResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As AddExistsVehicleByCenterSnVehicleSnResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AddExistsVehicleByCenterSnVehicleSnResponseBody
    
    ''' <summary>
    ''' The result string for that reply; it stays Nothing when the element is missing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public AddExistsVehicleByCenterSnVehicleSnResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal AddExistsVehicleByCenterSnVehicleSnResult As String)
        MyBase.New
        Me.AddExistsVehicleByCenterSnVehicleSnResult = AddExistsVehicleByCenterSnVehicleSnResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DeleteVehicleByCenterSnVehicleSnRequestBody
    
    ''' <summary>
    ''' This body has the same field set and order as the other vehicle bodies, so only the
    ''' enclosing element name marks it as a delete request.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centerSn As Integer
    
    ''' <summary>
    ''' The vehicle payload for the delete operation; Nothing omits the element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public newVehicleStr As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies the arguments as given, with no range check on centerSn.
    ''' </summary>
    Public Sub New(ByVal centerSn As Integer, ByVal newVehicleStr As String, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.centerSn = centerSn
        Me.newVehicleStr = newVehicleStr
        Me.isTidLogin = isTidLogin
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DeleteVehicleByCenterSnVehicleSnResponse
    
    ''' <summary>
    ''' The reply element for the delete-vehicle operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteVehicleByCenterSnVehicleSnResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As DeleteVehicleByCenterSnVehicleSnResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As DeleteVehicleByCenterSnVehicleSnResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DeleteVehicleByCenterSnVehicleSnResponseBody
    
    ''' <summary>
    ''' This delete result follows the same Nothing-when-absent rule as the other result strings.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public DeleteVehicleByCenterSnVehicleSnResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given result string.
    ''' </summary>
    Public Sub New(ByVal DeleteVehicleByCenterSnVehicleSnResult As String)
        MyBase.New
        Me.DeleteVehicleByCenterSnVehicleSnResult = DeleteVehicleByCenterSnVehicleSnResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class QueryVehicleByCenterSnVehicleNoRequest
    
    ''' <summary>
    ''' Outer element QueryVehicleByCenterSnVehicleNo. The lookup criteria are serialized from the
    ''' body type beneath it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="QueryVehicleByCenterSnVehicleNo", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As QueryVehicleByCenterSnVehicleNoRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As QueryVehicleByCenterSnVehicleNoRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class QueryVehicleByCenterSnVehicleNoResponse
    
    ''' <summary>
    ''' The reply element for the query-by-vehicle-number operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="QueryVehicleByCenterSnVehicleNoResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As QueryVehicleByCenterSnVehicleNoResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As QueryVehicleByCenterSnVehicleNoResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class QueryVehicleByCenterSnVehicleNoResponseBody
    
    ''' <summary>
    ''' The query result arrives as a single string, Nothing if the reply omits it. Any structure
    ''' inside the text is left to the reading code.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public QueryVehicleByCenterSnVehicleNoResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the query result directly.
    ''' </summary>
    Public Sub New(ByVal QueryVehicleByCenterSnVehicleNoResult As String)
        MyBase.New
        Me.QueryVehicleByCenterSnVehicleNoResult = QueryVehicleByCenterSnVehicleNoResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class QueryVehicleByCenterSnTerminalidRequest
    
    ''' <summary>
    ''' Outer element QueryVehicleByCenterSnTerminalid, spelled exactly as the service expects. A
    ''' change in case or spelling breaks matching.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="QueryVehicleByCenterSnTerminalid", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As QueryVehicleByCenterSnTerminalidRequestBody
    
    ''' <summary>
    ''' Body starts as Nothing and must be set before the request carries any criteria.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given query body reference.
    ''' </summary>
    Public Sub New(ByVal Body As QueryVehicleByCenterSnTerminalidRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

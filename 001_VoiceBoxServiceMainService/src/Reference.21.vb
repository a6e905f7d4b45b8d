' Defines the SOAP message contracts and data contracts that a WCF client uses to call a service's
' operations, most of them taking an integer centersn. Each request or response class is an
' unwrapped message contract with a single Body field. Each Body class is a data contract whose
' public fields become ordered XML elements in the tempuri namespace. A call fills a body with its
' arguments, wraps it in the request message and sends it; the reply comes back as a response
' message whose body holds one string result. The classes share no state and need no call order;
' they only fix the element names, namespaces and sequence on the wire.
Option Strict On
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Partial Public Class DeleteUserByCenterSNResponse
    
    ''' <summary>
    ''' Because IsWrapped is false there is no wrapper element, so this member is written directly
    ''' as the SOAP body element under the Name given here. The wire name comes from the attribute,
    ''' not the field name, so renaming Body in code leaves messages unchanged, but editing Name or
    ''' Namespace stops them matching the service.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteUserByCenterSNResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.DeleteUserByCenterSNResponseBody
    
    ''' <summary>
    ''' Leaves Body as Nothing, so a caller can create the message first and assign the body
    ''' afterwards.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the given body reference as is, without copying or checking it; passing Nothing leaves
    ''' Body as Nothing.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.DeleteUserByCenterSNResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Partial Public Class CmdPhotoDeleteResponseBody
    
    ''' <summary>
    ''' EmitDefaultValue false means a Nothing result is left out of the XML rather than written as
    ''' a nil element, so code reading this field after deserialization must treat Nothing as "no
    ''' result element".
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)> _
    Public CmdPhotoDeleteResult As String
    
    ''' <summary>
    ''' All fields keep their defaults, so a body built this way sends no result element at all.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the result string unchanged; an empty string is still emitted, because only Nothing
    ''' counts as the default that gets omitted.
    ''' </summary>
    Public Sub New(ByVal CmdPhotoDeleteResult As String)
        MyBase.New
        Me.CmdPhotoDeleteResult = CmdPhotoDeleteResult
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Partial Public Class GetLastPlanetDataByCenterSNMultiVsnRequestBody
    
    ''' <summary>
    ''' The Order values 0 to 4 fix the sequence in which the serializer writes and expects these
    ''' elements. A new member needs an Order after the existing ones, and existing values must not
    ''' be renumbered, or the elements no longer line up with the service's schema.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
    Public centersn As Integer
    
    ''' <summary>
    ''' This is the only member here that can be dropped. When vsnStr is Nothing no element is
    ''' written, while the Integer and Boolean members have no EmitDefaultValue setting and are
    ''' always sent, even as 0 or False.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)> _
    Public vsnStr As String
    
    ''' <summary>
    ''' A Boolean defaults to False, so leaving this flag unset still sends an explicit False
    ''' instead of omitting it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)> _
    Public isReal As Boolean
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)> _
    Public isTidLogin As Boolean
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)> _
    Public isContainsInvalid As Boolean
    
    ''' <summary>
    ''' Leaves centersn at 0, vsnStr at Nothing and all three flags at False; all of these are sent
    ''' except vsnStr.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments map one-to-one onto fields in Order sequence. For example, New(5, Nothing, True,
    ''' False, False) produces elements centersn 5, isReal true, isTidLogin false, isContainsInvalid
    ''' false, with no vsnStr element in between.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal vsnStr As String, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean)
        MyBase.New
        Me.centersn = centersn
        Me.vsnStr = vsnStr
        Me.isReal = isReal
        Me.isTidLogin = isTidLogin
        Me.isContainsInvalid = isContainsInvalid
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Partial Public Class GetLastPlanetDataByCenterSNMultiVsnResponse
    
    ''' <summary>
    ''' The response element name is the operation name plus "Response", in the same namespace as
    ''' the request body, so it must change together with the operation name on the service.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetLastPlanetDataByCenterSNMultiVsnResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.GetLastPlanetDataByCenterSNMultiVsnResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetLastPlanetDataByCenterSNMultiVsnResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Partial Public Class GetLastPlanetDataByCenterSNMultiVsnResponseBody
    
    ''' <summary>
    ''' The whole reply arrives as this single string; any structure inside it is not described by
    ''' this contract and must be parsed by the caller.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)> _
    Public GetLastPlanetDataByCenterSNMultiVsnResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the result string unchanged; Nothing here means the element is omitted when this body
    ''' is serialized.
    ''' </summary>
    Public Sub New(ByVal GetLastPlanetDataByCenterSNMultiVsnResult As String)
        MyBase.New
        Me.GetLastPlanetDataByCenterSNMultiVsnResult = GetLastPlanetDataByCenterSNMultiVsnResult
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Partial Public Class MoveVehicleFromUserRequest
    
    ''' <summary>
    ''' The request element is named after the operation itself, with no "Request" suffix, while the
    ''' matching response uses the operation name plus "Response"; the class names do not follow
    ''' this pattern.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MoveVehicleFromUser", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.MoveVehicleFromUserRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the caller's body reference; the message holds no other data, so everything sent comes
    ''' from that body's fields.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.MoveVehicleFromUserRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Partial Public Class MoveVehicleFromUserResponse
    
    ''' <summary>
    ''' Pairs with the request above through the shared operation name; the two bodies are separate
    ''' types, so a change to one leaves the other as it is.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MoveVehicleFromUserResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.MoveVehicleFromUserResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.MoveVehicleFromUserResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Partial Public Class GetAllLastPlanetDataByCenterSNRequest
    
    ''' <summary>
    ''' Unwrapped like the other messages, so the body element named here is the whole SOAP body
    ''' content for this call.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAllLastPlanetDataByCenterSN", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.GetAllLastPlanetDataByCenterSNRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetAllLastPlanetDataByCenterSNRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Partial Public Class GetAllLastPlanetDataByCenterSNRequestBody
    
    ''' <summary>
    ''' Same flags as the multi-vsn request body but without vsnStr, so Order runs 0 to 3 and every
    ''' member is always written, since none of them can be omitted.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
    Public centersn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)> _
    Public isReal As Boolean
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)> _
    Public isTidLogin As Boolean
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)> _
    Public isContainsInvalid As Boolean
    
    ''' <summary>
    ''' With this constructor centersn is 0 and all flags are False, and all four are still sent.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' For example, New(12, False, True, False) sends centersn 12, isReal false, isTidLogin true,
    ''' isContainsInvalid false, in that order.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean)
        MyBase.New
        Me.centersn = centersn
        Me.isReal = isReal
        Me.isTidLogin = isTidLogin
        Me.isContainsInvalid = isContainsInvalid
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Partial Public Class GetAllLastPlanetDataByCenterSNResponse
    
    ''' <summary>
    ''' Wraps the body that carries the single string result for this operation; the element name is
    ''' again the operation name plus "Response".
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAllLastPlanetDataByCenterSNResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.GetAllLastPlanetDataByCenterSNResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetAllLastPlanetDataByCenterSNResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Partial Public Class GetAllLastPlanetDataByCenterSNResponseBody
    
    ''' <summary>
    ''' Omitted from the reply XML when Nothing, so a missing element and a Nothing result look the
    ''' same to the caller.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)> _
    Public GetAllLastPlanetDataByCenterSNResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetAllLastPlanetDataByCenterSNResult As String)
        MyBase.New
        Me.GetAllLastPlanetDataByCenterSNResult = GetAllLastPlanetDataByCenterSNResult
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Partial Public Class GetAllNextLevelSubUsersByCenterSNRequest
    
    ''' <summary>
    ''' Only the request body type and element name differ from the other request messages; the Body
    ''' field and constructors follow the same pattern.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAllNextLevelSubUsersByCenterSN", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.GetAllNextLevelSubUsersByCenterSNRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the reference without validation, like every other message constructor in this code.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetAllNextLevelSubUsersByCenterSNRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Partial Public Class GetAllNextLevelSubUsersByCenterSNResponse
    
    ''' <summary>
    ''' The element name and namespace here must match the service's reply exactly, or the body
    ''' cannot be read back into this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAllNextLevelSubUsersByCenterSNResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.GetAllNextLevelSubUsersByCenterSNResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetAllNextLevelSubUsersByCenterSNResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Partial Public Class GetAllNextLevelSubUsersByCenterSNResponseBody
    
    ''' <summary>
    ''' Same single-string, omit-when-Nothing pattern as the other result bodies.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)> _
    Public GetAllNextLevelSubUsersByCenterSNResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetAllNextLevelSubUsersByCenterSNResult As String)
        MyBase.New
        Me.GetAllNextLevelSubUsersByCenterSNResult = GetAllNextLevelSubUsersByCenterSNResult
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Partial Public Class GetAllSubObjectByCenterSNResponse
    
    ''' <summary>
    ''' Reply wrapper for the sub-object operation; its body type is referenced here by its full
    ''' namespace-qualified name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAllSubObjectByCenterSNResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.GetAllSubObjectByCenterSNResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetAllSubObjectByCenterSNResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Partial Public Class CreateUserByCenterSNRequestBody
    
    ''' <summary>
    ''' The create, modify and delete request bodies share this five-member layout. centersn and
    ''' isTidLogin are always written, while userName, pass and newUserStr are dropped when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
    Public centersn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)> _
    Public userName As String
    
    ''' <summary>
    ''' Sent as a plain string element like the other members; this contract applies no
    ''' transformation to it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)> _
    Public pass As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)> _
    Public isTidLogin As Boolean
    
    ''' <summary>
    ''' Appears last in the element sequence, after isTidLogin, so a service reading elements in
    ''' order finds it at Order 4.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)> _
    Public newUserStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' For example, New(7, "a", Nothing, True, Nothing) writes centersn 7, userName a and
    ''' isTidLogin true; no pass or newUserStr element is written.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal newUserStr As String)
        MyBase.New
        Me.centersn = centersn
        Me.userName = userName
        Me.pass = pass
        Me.isTidLogin = isTidLogin
        Me.newUserStr = newUserStr
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Partial Public Class CreateUserByCenterSNResponse
    
    ''' <summary>
    ''' Wraps the create operation's string result body; the element name pairs with the
    ''' CreateUserByCenterSN operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CreateUserByCenterSNResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.CreateUserByCenterSNResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.CreateUserByCenterSNResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Partial Public Class CreateUserByCenterSNResponseBody
    
    ''' <summary>
    ''' Nothing here means the reply carried no result element; an empty string means the element
    ''' was present but empty.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)> _
    Public CreateUserByCenterSNResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CreateUserByCenterSNResult As String)
        MyBase.New
        Me.CreateUserByCenterSNResult = CreateUserByCenterSNResult
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Partial Public Class ModifyUserByCenterSNRequest
    
    ''' <summary>
    ''' Request wrapper for the modify operation; the element is named after the operation, with no
    ''' suffix.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="ModifyUserByCenterSN", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.ModifyUserByCenterSNRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.ModifyUserByCenterSNRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Partial Public Class ModifyUserByCenterSNRequestBody
    
    ''' <summary>
    ''' Same fields and Order as the create request body, but a separate type, so changing one
    ''' layout does not change the other.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
    Public centersn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)> _
    Public userName As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)> _
    Public pass As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)> _
    Public isTidLogin As Boolean
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)> _
    Public newUserStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments go to fields in their Order sequence; string arguments left as Nothing are skipped
    ''' on the wire, while centersn and isTidLogin are always written.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal newUserStr As String)
        MyBase.New
        Me.centersn = centersn
        Me.userName = userName
        Me.pass = pass
        Me.isTidLogin = isTidLogin
        Me.newUserStr = newUserStr
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Partial Public Class ModifyUserByCenterSNResponse
    
    ''' <summary>
    ''' Response wrapper; its body element name is the operation name plus "Response" in the shared
    ''' namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="ModifyUserByCenterSNResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.ModifyUserByCenterSNResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.ModifyUserByCenterSNResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Partial Public Class ModifyUserByCenterSNResponseBody
    
    ''' <summary>
    ''' Single result string, omitted when Nothing, read the same way as the other result bodies.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)> _
    Public ModifyUserByCenterSNResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ModifyUserByCenterSNResult As String)
        MyBase.New
        Me.ModifyUserByCenterSNResult = ModifyUserByCenterSNResult
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Partial Public Class DeleteUserByCenterSNRequest
    
    ''' <summary>
    ''' Request wrapper for the delete operation; like the others, it carries exactly one body
    ''' element and no headers.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteUserByCenterSN", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.DeleteUserByCenterSNRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.DeleteUserByCenterSNRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Partial Public Class DeleteUserByCenterSNRequestBody
    
    ''' <summary>
    ''' Uses the same five members and Order as the create and modify request bodies, so a delete
    ''' call sends userName, pass and newUserStr as well whenever they are not Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
    Public centersn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)> _
    Public userName As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)> _
    Public pass As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)> _
    Public isTidLogin As Boolean
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)> _
    Public newUserStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' For example, New(3, "u", "p", False, Nothing) sends centersn 3, userName u, pass p and
    ''' isTidLogin false, and omits newUserStr.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal newUserStr As String)
        MyBase.New
        Me.centersn = centersn
        Me.userName = userName
        Me.pass = pass
        Me.isTidLogin = isTidLogin
        Me.newUserStr = newUserStr
    End Sub
End Class

''' <summary>
''' Defines the SOAP message shapes a client uses to call the main service's driver, driver-vehicle
''' link, vehicle lookup and info point operations. An operation's message is split into an outer
''' class, marked as an unwrapped message contract, and a Body class, marked as a data contract. The
''' outer class's single Body field becomes the whole SOAP body, and the Body class's fields become
''' its child elements in their Order. A caller builds a Body, passes it to the outer constructor,
''' and WCF serializes the pair; replies are read into response Bodies that each hold a single
''' String result. No class holds shared state or logic beyond storing what its constructor
''' receives.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class DeleteDriverVehicleRequest

    ''' <summary>
    ''' Because IsWrapped is False, this member's Name and Namespace become the outermost element
    ''' inside the SOAP body, so they must match the element the service expects for this operation.
    ''' Renaming the field or its type leaves the wire name unchanged, but editing Name changes it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteDriverVehicle", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.DeleteDriverVehicleRequestBody

    ''' <summary>
    ''' Leaves Body as Nothing, so a caller using this constructor has to assign Body itself before
    ''' the message is sent.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As VoiceBoxService.MainService.DeleteDriverVehicleRequestBody)
        MyBase.New()
        ' Stores the reference it is given, with no null check, so later changes to that Body
        ' object are seen through this message.
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Supplies the child elements of the DeleteDriverVehicle element. Its DataMember attributes set no
''' Name, so each field name is written verbatim as an element name, and renaming a field changes
''' what the service receives.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class DeleteDriverVehicleRequestBody

    ''' <summary>
    ''' EmitDefaultValue is left at True here, so csn is always written. An unset value goes out as
    ''' 0, and the service cannot tell that apart from a real zero.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
    Public csn As Integer

    ''' <summary>
    ''' With EmitDefaultValue False, cdStr is dropped from the XML when it is Nothing, and Order 1
    ''' puts it after csn. For example, New DeleteDriverVehicleRequestBody(7, Nothing) serializes to
    ''' a body holding only csn with the value 7.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)> _
    Public cdStr As String

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal csn As Integer, ByVal cdStr As String)
        MyBase.New()
        ' Both assignments are made without validation, so any Integer and any string, Nothing
        ' included, are accepted.
        Me.csn = csn
        Me.cdStr = cdStr
    End Sub
End Class

''' <summary>
''' Mirrors the request class for the reply. The Name on its Body member is the element the reply
''' body is read from, which is the operation name with Response appended.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class DeleteDriverVehicleResponse

    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteDriverVehicleResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.DeleteDriverVehicleResponseBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As VoiceBoxService.MainService.DeleteDriverVehicleResponseBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Same shape as the DeleteDriverVehicle request; only the body element name differs, and that name
''' is what tells the two messages apart on the wire.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class DeleteDriverRequest

    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteDriver", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.DeleteDriverRequestBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As VoiceBoxService.MainService.DeleteDriverRequestBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Has the same two members in the same order as DeleteDriverVehicleRequestBody. It is still a
''' separate type, so a value of one cannot be passed where the other is expected.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class DeleteDriverRequestBody

    ''' <summary>
    ''' csn is always emitted, including when it is 0, because EmitDefaultValue is not turned off
    ''' for it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
    Public csn As Integer

    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)> _
    Public cdStr As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' For example, New DeleteDriverRequestBody(12, "x") writes csn 12 first and cdStr "x" second,
    ''' following Order 0 then 1, whatever order the constructor lists them in.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal cdStr As String)
        MyBase.New()
        Me.csn = csn
        Me.cdStr = cdStr
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class DeleteDriverResponse

    ''' <summary>
    ''' The element name DeleteDriverResponse must match the reply exactly, or Body is not filled
    ''' from it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteDriverResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.DeleteDriverResponseBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As VoiceBoxService.MainService.DeleteDriverResponseBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Reply body for DeleteDriver, holding one string member and nothing else.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class DeleteDriverResponseBody

    ''' <summary>
    ''' DeleteDriverResult is read from the reply's child element of that exact name. If the reply
    ''' leaves the element out, the field stays Nothing, so callers should test for Nothing before
    ''' using the string.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)> _
    Public DeleteDriverResult As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Sets the result directly, which lets code build a reply value without going through
    ''' deserialization.
    ''' </summary>
    Public Sub New(ByVal DeleteDriverResult As String)
        MyBase.New()
        Me.DeleteDriverResult = DeleteDriverResult
    End Sub
End Class

''' <summary>
''' Outer request for AddDriver. Its Body element is named AddDriver, and it follows the same
''' unwrapped pattern as the delete requests.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class AddDriverRequest

    ''' <summary>
    ''' Name AddDriver is the wire element; the Body type's class name never appears in the message.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddDriver", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.AddDriverRequestBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As VoiceBoxService.MainService.AddDriverRequestBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Has the same csn and cdStr layout as the delete bodies, so a caller fills it the same way, and
''' only the operation it travels under differs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class AddDriverRequestBody

    ''' <summary>
    ''' Because csn is always written, an AddDriverRequestBody made with the parameterless
    ''' constructor still sends csn as 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
    Public csn As Integer

    ''' <summary>
    ''' cdStr is omitted when Nothing. Only Nothing is treated as the default for a String, so any
    ''' other value is written.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)> _
    Public cdStr As String

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal csn As Integer, ByVal cdStr As String)
        MyBase.New()
        Me.csn = csn
        Me.cdStr = cdStr
    End Sub
End Class

''' <summary>
''' Reply body for AddDriver. Like the other replies, its only content is a string result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class AddDriverResponseBody

    ''' <summary>
    ''' Left as Nothing if the reply carries no AddDriverResult element; it is otherwise filled with
    ''' the element's text.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)> _
    Public AddDriverResult As String

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal AddDriverResult As String)
        MyBase.New()
        Me.AddDriverResult = AddDriverResult
    End Sub
End Class

''' <summary>
''' Request wrapper for AddDriverWithVehicleForZenriRen. The operation name is used exactly as
''' the server spells it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class AddDriverWithVehicleForZenriRenRequest

    ''' <summary>
    ''' Body element name AddDriverWithVehicleForZenriRen; it must match the operation's element
    ''' character for character.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddDriverWithVehicleForZenriRen", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.AddDriverWithVehicleForZenriRenRequestBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As VoiceBoxService.MainService.AddDriverWithVehicleForZenriRenRequestBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Unlike the other request bodies here, this one has no Integer member. All three values are
''' strings, so each can be left out on its own by setting it to Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class AddDriverWithVehicleForZenriRenRequestBody

    ''' <summary>
    ''' Order 0 to 2 fixes the sequence cdStr, imei, loginPwd in the XML. Changing these Order
    ''' values alters the element order the service's reader receives, and an order-sensitive reader
    ''' may then leave members unread.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)> _
    Public cdStr As String

    ''' <summary>
    ''' imei is sent as text exactly as given; this class does no length or format checks on it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)> _
    Public imei As String

    ''' <summary>
    ''' loginPwd is written as ordinary element text inside the message. Any protection it gets in
    ''' transit comes from the binding in use, not from this class.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)> _
    Public loginPwd As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The parameters follow the same order as the Order values, so arguments map to elements one
    ''' to one, for example New AddDriverWithVehicleForZenriRenRequestBody("c", "i", "p").
    ''' </summary>
    Public Sub New(ByVal cdStr As String, ByVal imei As String, ByVal loginPwd As String)
        MyBase.New()
        Me.cdStr = cdStr
        Me.imei = imei
        Me.loginPwd = loginPwd
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class AddDriverWithVehicleForZenriRenResponse

    ''' <summary>
    ''' Reply element name for the ZenriRen operation, formed by appending Response to the request
    ''' element name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddDriverWithVehicleForZenriRenResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.AddDriverWithVehicleForZenriRenResponseBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As VoiceBoxService.MainService.AddDriverWithVehicleForZenriRenResponseBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Outer request for UpdateDriverVehicleLinkFromVehicle, wrapping a body with csn and cdStr.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class UpdateDriverVehicleLinkFromVehicleRequest

    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateDriverVehicleLinkFromVehicle", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleRequestBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleRequestBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Same csn and cdStr members as the driver bodies. Order 0 and 1 keep csn ahead of cdStr in the
''' XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class UpdateDriverVehicleLinkFromVehicleRequestBody

    ''' <summary>
    ''' Always sent, so 0 reaches the service as an explicit value rather than a missing one.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
    Public csn As Integer

    ''' <summary>
    ''' Dropped from the message when Nothing, leaving csn as the only child element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)> _
    Public cdStr As String

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal csn As Integer, ByVal cdStr As String)
        MyBase.New()
        Me.csn = csn
        Me.cdStr = cdStr
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class UpdateDriverVehicleLinkFromVehicleResponse

    ''' <summary>
    ''' The reply element is read using this Name; renaming the Body field itself does not affect
    ''' it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateDriverVehicleLinkFromVehicleResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleResponseBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleResponseBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request for the Reginfo variant of the link update. It differs from the plain link update only
''' in the body element name below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class UpdateDriverVehicleLinkFromVehicleReginfoRequest

    ''' <summary>
    ''' Name ends in Reginfo. Writing UpdateDriverVehicleLinkFromVehicle here instead would send the
    ''' other operation's element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateDriverVehicleLinkFromVehicleReginfo", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleReginfoRequestBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleReginfoRequestBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Separate body type for the Reginfo variant, even though its members match
''' UpdateDriverVehicleLinkFromVehicleRequestBody exactly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class UpdateDriverVehicleLinkFromVehicleReginfoRequestBody

    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
    Public csn As Integer

    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)> _
    Public cdStr As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' For example, New UpdateDriverVehicleLinkFromVehicleReginfoRequestBody(3, Nothing) sends csn
    ''' 3 and omits cdStr.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal cdStr As String)
        MyBase.New()
        Me.csn = csn
        Me.cdStr = cdStr
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class UpdateDriverVehicleLinkFromVehicleReginfoResponse

    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateDriverVehicleLinkFromVehicleReginfoResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleReginfoResponseBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As VoiceBoxService.MainService.UpdateDriverVehicleLinkFromVehicleReginfoResponseBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Reply body for the Reginfo update. The field name is also the element name, since no Name is
''' given.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class UpdateDriverVehicleLinkFromVehicleReginfoResponseBody

    ''' <summary>
    ''' The long field name is written and read verbatim as the element name, so it must stay
    ''' spelled this way.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)> _
    Public UpdateDriverVehicleLinkFromVehicleReginfoResult As String

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal UpdateDriverVehicleLinkFromVehicleReginfoResult As String)
        MyBase.New()
        Me.UpdateDriverVehicleLinkFromVehicleReginfoResult = UpdateDriverVehicleLinkFromVehicleReginfoResult
    End Sub
End Class

''' <summary>
''' Request for GetVehicleInfoByCsnVnoLike, pairing a center number with a vno search string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class GetVehicleInfoByCsnVnoLikeRequest

    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVehicleInfoByCsnVnoLike", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.GetVehicleInfoByCsnVnoLikeRequestBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetVehicleInfoByCsnVnoLikeRequestBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' This body names its Integer member centersn rather than csn, and that name is exactly what the
''' service receives.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class GetVehicleInfoByCsnVnoLikeRequestBody

    ''' <summary>
    ''' Always emitted; if left unset, the search is sent with centersn 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
    Public centersn As Integer

    ''' <summary>
    ''' vno is omitted when Nothing, so a request can be sent with only centersn. What the service
    ''' does with a missing vno is not decided here.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)> _
    Public vno As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' For example, New GetVehicleInfoByCsnVnoLikeRequestBody(5, "A1") writes centersn 5, then vno
    ''' "A1", with the text passed through unchanged.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal vno As String)
        MyBase.New()
        Me.centersn = centersn
        Me.vno = vno
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class GetVehicleInfoByCsnVnoLikeResponse

    ''' <summary>
    ''' Element name for the reply to the CsnVnoLike lookup.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVehicleInfoByCsnVnoLikeResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.GetVehicleInfoByCsnVnoLikeResponseBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetVehicleInfoByCsnVnoLikeResponseBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class GetVehicleInfoByCsnVnoLikeResponseBody

    ''' <summary>
    ''' Holds the lookup result as one string. It is Nothing when the reply has no element of this
    ''' name, and this class does no parsing of it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)> _
    Public GetVehicleInfoByCsnVnoLikeResult As String

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal GetVehicleInfoByCsnVnoLikeResult As String)
        MyBase.New()
        Me.GetVehicleInfoByCsnVnoLikeResult = GetVehicleInfoByCsnVnoLikeResult
    End Sub
End Class

''' <summary>
''' Request for GetVehicleInfoByVnoLike, the lookup variant without a center number in its name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class GetVehicleInfoByVnoLikeRequest

    ''' <summary>
    ''' The Body type is named GetVehicleInfoByVnoLikeRequestBody, but the element on the wire is
    ''' GetVehicleInfoByVnoLike because Name overrides it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVehicleInfoByVnoLike", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.GetVehicleInfoByVnoLikeRequestBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetVehicleInfoByVnoLikeRequestBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class GetVehicleInfoByVnoLikeResponse

    ''' <summary>
    ''' Reply element for the VnoLike lookup. Body stays Nothing in the parameterless case until it
    ''' is filled.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVehicleInfoByVnoLikeResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.GetVehicleInfoByVnoLikeResponseBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetVehicleInfoByVnoLikeResponseBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class GetVehicleInfoByVnoLikeResponseBody

    ''' <summary>
    ''' String result of the VnoLike lookup, read by exact element name. A missing element leaves it
    ''' Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)> _
    Public GetVehicleInfoByVnoLikeResult As String

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal GetVehicleInfoByVnoLikeResult As String)
        MyBase.New()
        Me.GetVehicleInfoByVnoLikeResult = GetVehicleInfoByVnoLikeResult
    End Sub
End Class

''' <summary>
''' Outer request for InfopointAdd. Its body carries one JSON text member rather than separate typed
''' fields.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class InfopointAddRequest

    <System.ServiceModel.MessageBodyMemberAttribute(Name:="InfopointAdd", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.InfopointAddRequestBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As VoiceBoxService.MainService.InfopointAddRequestBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Carries the whole info point as a single string. Nothing here parses or checks the JSON; the
''' serializer escapes its characters as XML text, so it reaches the service as one string value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class InfopointAddRequestBody

    ''' <summary>
    ''' When infoPointJson is Nothing, the InfopointAdd element is sent with no children at all.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)> _
    Public infoPointJson As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The JSON text is stored as given, with no trimming or validation.
    ''' </summary>
    Public Sub New(ByVal infoPointJson As String)
        MyBase.New()
        Me.infoPointJson = infoPointJson
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class InfopointAddResponse

    ''' <summary>
    ''' Reply element name for InfopointAdd. The body inside it holds InfopointAddResult.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="InfopointAddResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.InfopointAddResponseBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As VoiceBoxService.MainService.InfopointAddResponseBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class InfopointAddResponseBody

    ''' <summary>
    ''' Result string of InfopointAdd, or Nothing if the reply omits the element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)> _
    Public InfopointAddResult As String

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal InfopointAddResult As String)
        MyBase.New()
        Me.InfopointAddResult = InfopointAddResult
    End Sub
End Class

''' <summary>
''' Outer request for InfopointModify. It uses the same single JSON member layout as InfopointAdd.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class InfopointModifyRequest

    ''' <summary>
    ''' The body element named InfopointModify is all that separates this message from an
    ''' InfopointAdd message carrying the same JSON.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="InfopointModify", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.InfopointModifyRequestBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As VoiceBoxService.MainService.InfopointModifyRequestBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Same single-member layout as InfopointAddRequestBody, kept as its own type for the modify
''' operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class InfopointModifyRequestBody

    ''' <summary>
    ''' The JSON string is sent as element text, and it is omitted entirely when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)> _
    Public infoPointJson As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Stores the JSON text unchanged, so any format rules are left to the code that builds the
    ''' string.
    ''' </summary>
    Public Sub New(ByVal infoPointJson As String)
        MyBase.New()
        Me.infoPointJson = infoPointJson
    End Sub
End Class

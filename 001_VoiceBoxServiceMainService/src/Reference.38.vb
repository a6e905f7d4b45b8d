Option Strict On
Option Explicit On


<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class UserAdviseAddRequest
    
    ''' <summary>
    ''' The XML element name comes from Name here, not from the field name Body. Renaming the field
    ''' changes nothing on the wire. Changing Name, Namespace or Order changes the message the
    ''' service receives.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UserAdviseAdd", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.UserAdviseAddRequestBody
    
    ''' <summary>
    ''' Leaves Body as Nothing. A caller using this constructor must assign Body before sending,
    ''' because Body is the message's only content.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given reference rather than a copy. Changes made to that body object after
    ''' construction but before the call are what get serialized.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.UserAdviseAddRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the three UserAdviseAdd arguments. The serializer writes them in Order 0, 1, 2 (userName,
''' advise, src) and expects the same sequence when reading.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class UserAdviseAddRequestBody
    
    ''' <summary>
    ''' With EmitDefaultValue false, a userName of Nothing is left out of the XML altogether rather
    ''' than written as an empty element. Any string that is not Nothing is written.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public userName As String
    
    ''' <summary>
    ''' Follows the same rule as userName: advise is omitted from the message only when it is
    ''' Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public advise As String
    
    ''' <summary>
    ''' EmitDefaultValue is not set here, so src is always written. For example, an unset src goes
    ''' out as 0, and the receiver cannot tell that from an explicit 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public src As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters are assigned in the same order as the Order values, so a positional call New("a",
    ''' "b", 1) fills elements 0, 1 and 2 in sequence.
    ''' </summary>
    Public Sub New(ByVal userName As String, ByVal advise As String, ByVal src As Integer)
        MyBase.New
        Me.userName = userName
        Me.advise = advise
        Me.src = src
    End Sub
End Class

''' <summary>
''' Carries the single string returned by UserAdviseAdd. If the reply has no UserAdviseAddResult
''' element, the field keeps its default of Nothing after deserialization, so callers must allow for
''' Nothing.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class UserAdviseAddResponseBody
    
    ''' <summary>
    ''' Because EmitDefaultValue is false, a Nothing result is omitted when this type is serialized.
    ''' It is read back as Nothing when the element is absent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public UserAdviseAddResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the reference directly; no validation or trimming is applied to the result string.
    ''' </summary>
    Public Sub New(ByVal UserAdviseAddResult As String)
        MyBase.New
        Me.UserAdviseAddResult = UserAdviseAddResult
    End Sub
End Class

''' <summary>
''' Holds the string result of UserAdviseQueryByUsername. The class applies no parsing, so any
''' structure inside the string is left to the caller to interpret.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class UserAdviseQueryByUsernameResponseBody
    
    ''' <summary>
    ''' May be Nothing when the reply omits this element. The default EmitDefaultValue false means a
    ''' Nothing value is never written, so absence and Nothing are the same case.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public UserAdviseQueryByUsernameResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal UserAdviseQueryByUsernameResult As String)
        MyBase.New
        Me.UserAdviseQueryByUsernameResult = UserAdviseQueryByUsernameResult
    End Sub
End Class

''' <summary>
''' Holds the string result of ExportOnlineFiveDataReportForZenriRen, using the same single-member
''' layout as the other response bodies here. Its element name and namespace must match the reply
''' exactly, or the field stays Nothing.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ExportOnlineFiveDataReportForZenriRenResponseBody
    
    ''' <summary>
    ''' The member name doubles as the XML element name because DataMemberAttribute sets no Name.
    ''' Renaming this field therefore changes the element the serializer looks for.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public ExportOnlineFiveDataReportForZenriRenResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ExportOnlineFiveDataReportForZenriRenResult As String)
        MyBase.New
        Me.ExportOnlineFiveDataReportForZenriRenResult = ExportOnlineFiveDataReportForZenriRenResult
    End Sub
End Class

''' <summary>
''' Single-argument body for GetDriverListFromVehicle. It contains only the integer csn, which is
''' always serialized.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetDriverListFromVehicleRequestBody
    
    ''' <summary>
    ''' An Integer member without EmitDefaultValue false is always emitted. For example, New()
    ''' followed by sending writes csn as 0, not an absent element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The only state is csn. It accepts any Integer value, including negative ones, because no
    ''' range check is made here.
    ''' </summary>
    Public Sub New(ByVal csn As Integer)
        MyBase.New
        Me.csn = csn
    End Sub
End Class

''' <summary>
''' Incoming reply wrapper for GetDriverListFromVehicle. Because IsWrapped is false, the
''' deserializer looks for a body element named GetDriverListFromVehicleResponse and maps it onto
''' Body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetDriverListFromVehicleResponse
    
    ''' <summary>
    ''' If the reply's root element does not match this Name and Namespace, Body is not filled.
    ''' Callers reading Body.* should allow for Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDriverListFromVehicleResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetDriverListFromVehicleResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Used mainly when building a response object by hand, for example in tests. Normal replies
    ''' are populated by deserialization and then this field is read.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetDriverListFromVehicleResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Shares its layout with GetDriverListFromVehicleRequestBody but is a separate type. Each body
''' type is tied to its own operation's message element, so the two are not interchangeable.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetDriverListRequestBody
    
    ''' <summary>
    ''' Always serialized, even when zero, because EmitDefaultValue keeps its default here.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal csn As Integer)
        MyBase.New
        Me.csn = csn
    End Sub
End Class

''' <summary>
''' Holds the string result of UpdateDriver. Nothing here checks or interprets the string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class UpdateDriverResponseBody
    
    ''' <summary>
    ''' Omitted from serialized output when Nothing, and left as Nothing when the reply lacks the
    ''' element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public UpdateDriverResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal UpdateDriverResult As String)
        MyBase.New
        Me.UpdateDriverResult = UpdateDriverResult
    End Sub
End Class

''' <summary>
''' Holds the string result of DeleteDriverVehicle. Like the other response bodies, it has one
''' optional member at Order 0.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DeleteDriverVehicleResponseBody
    
    ''' <summary>
    ''' Will be Nothing if the reply carries no DeleteDriverVehicleResult element. Check before
    ''' dereferencing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public DeleteDriverVehicleResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DeleteDriverVehicleResult As String)
        MyBase.New
        Me.DeleteDriverVehicleResult = DeleteDriverVehicleResult
    End Sub
End Class

''' <summary>
''' Reply wrapper for AddDriver. Its Body element is matched by the name AddDriverResponse in the
''' tempuri namespace, not by the class name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class AddDriverResponse
    
    ''' <summary>
    ''' The element name set here and the operation's reply must agree; otherwise Body stays Nothing
    ''' after a call.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddDriverResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.AddDriverResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the given body reference as is; no copy is made.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.AddDriverResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the string result of AddDriverWithVehicleForZenriRen in a single optional member.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AddDriverWithVehicleForZenriRenResponseBody
    
    ''' <summary>
    ''' Nothing when absent in the reply, and never written when Nothing, because EmitDefaultValue
    ''' is false.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public AddDriverWithVehicleForZenriRenResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal AddDriverWithVehicleForZenriRenResult As String)
        MyBase.New
        Me.AddDriverWithVehicleForZenriRenResult = AddDriverWithVehicleForZenriRenResult
    End Sub
End Class

''' <summary>
''' Holds the string result of UpdateDriverVehicleLinkFromVehicle. The layout is identical to the
''' other single-result bodies, differing only in element name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class UpdateDriverVehicleLinkFromVehicleResponseBody
    
    ''' <summary>
    ''' Changing this field's name changes the XML element the serializer expects, because no
    ''' explicit Name is given.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public UpdateDriverVehicleLinkFromVehicleResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal UpdateDriverVehicleLinkFromVehicleResult As String)
        MyBase.New
        Me.UpdateDriverVehicleLinkFromVehicleResult = UpdateDriverVehicleLinkFromVehicleResult
    End Sub
End Class

''' <summary>
''' Request arguments for GetVehicleInfoByVnoLike. Its only member, vno, is a string that may be
''' omitted.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetVehicleInfoByVnoLikeRequestBody
    
    ''' <summary>
    ''' When vno is Nothing, the vno element is not written at all, so the service receives the
    ''' operation with no vno element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public vno As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores vno without trimming or validation.
    ''' </summary>
    Public Sub New(ByVal vno As String)
        MyBase.New
        Me.vno = vno
    End Sub
End Class

''' <summary>
''' Holds the string result of InfopointQueryByBianHao in one member at Order 0.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class InfopointQueryByBianHaoResponseBody
    
    ''' <summary>
    ''' Left as Nothing if the reply does not include this element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public InfopointQueryByBianHaoResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal InfopointQueryByBianHaoResult As String)
        MyBase.New
        Me.InfopointQueryByBianHaoResult = InfopointQueryByBianHaoResult
    End Sub
End Class

''' <summary>
''' Request arguments for TEnumsQuery, serialized in the order enumType then tag.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TEnumsQueryRequestBody
    
    ''' <summary>
    ''' Always emitted. An unset enumType goes out as 0, indistinguishable on the wire from an
    ''' explicit 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public enumType As Integer
    
    ''' <summary>
    ''' Omitted when Nothing, unlike enumType. Sending New(5, Nothing) therefore writes only
    ''' enumType 5.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tag As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns in Order sequence: enumType goes to element 0 and tag to element 1.
    ''' </summary>
    Public Sub New(ByVal enumType As Integer, ByVal tag As String)
        MyBase.New
        Me.enumType = enumType
        Me.tag = tag
    End Sub
End Class

''' <summary>
''' Holds the string result of TEnumsQuery. The class does not parse the string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TEnumsQueryResponseBody
    
    ''' <summary>
    ''' Nothing when the reply omits the element, so consumers should test for Nothing before use.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TEnumsQueryResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TEnumsQueryResult As String)
        MyBase.New
        Me.TEnumsQueryResult = TEnumsQueryResult
    End Sub
End Class

''' <summary>
''' Request argument for TEnumsModify. The single string member is sent as is, and this class does
''' not parse or check its content.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TEnumsModifyRequestBody
    
    ''' <summary>
    ''' Omitted from the message when Nothing, so calling with Nothing sends a TEnumsModify element
    ''' with no tEnumsJson child.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public tEnumsJson As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the string reference unchanged.
    ''' </summary>
    Public Sub New(ByVal tEnumsJson As String)
        MyBase.New
        Me.tEnumsJson = tEnumsJson
    End Sub
End Class

''' <summary>
''' Reply wrapper for TEnumsDelete. Body is matched by the element name TEnumsDeleteResponse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TEnumsDeleteResponse
    
    ''' <summary>
    ''' If this Name does not match the reply, deserialization leaves Body as Nothing rather than
    ''' filling it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TEnumsDeleteResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TEnumsDeleteResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the given reference; the body object is shared, not cloned.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TEnumsDeleteResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the string result of TEnumsDelete. It is the body type that TEnumsDeleteResponse.Body
''' points to.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TEnumsDeleteResponseBody
    
    ''' <summary>
    ''' Nothing when absent from the reply, and never serialized when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TEnumsDeleteResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TEnumsDeleteResult As String)
        MyBase.New
        Me.TEnumsDeleteResult = TEnumsDeleteResult
    End Sub
End Class

''' <summary>
''' Request arguments for GetVehicleRegInfoByVnoLikeForZenriRen: loginPwd at Order 0 and vno at
''' Order 1. Both strings are optional on the wire.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetVehicleRegInfoByVnoLikeForZenriRenRequestBody
    
    ''' <summary>
    ''' Sent exactly as assigned, with no transformation in this class. When it is Nothing, the
    ''' element is omitted.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public loginPwd As String
    
    ''' <summary>
    ''' Omitted when Nothing, independently of loginPwd, so either, both or neither element may
    ''' appear.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public vno As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns loginPwd then vno, matching their Order values, so swapping the arguments in a call
    ''' swaps the elements sent.
    ''' </summary>
    Public Sub New(ByVal loginPwd As String, ByVal vno As String)
        MyBase.New
        Me.loginPwd = loginPwd
        Me.vno = vno
    End Sub
End Class

''' <summary>
''' Outgoing message for GetVehicleRegInfoListByCentersn. Body becomes the root element, named
''' GetVehicleRegInfoListByCentersn, with no extra wrapper.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetVehicleRegInfoListByCentersnRequest
    
    ''' <summary>
    ''' Body must be set before sending. A Nothing body leaves the message with no operation element
    ''' for the service to match.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVehicleRegInfoListByCentersn", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetVehicleRegInfoListByCentersnRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps the given body reference directly.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetVehicleRegInfoListByCentersnRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Single-argument body for GetVehicleRegInfoListByCentersn, carrying only csn.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetVehicleRegInfoListByCentersnRequestBody
    
    ''' <summary>
    ''' Always written, including 0, since EmitDefaultValue is not turned off for this Integer.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal csn As Integer)
        MyBase.New
        Me.csn = csn
    End Sub
End Class

''' <summary>
''' Holds the string result of GetAllVehicleRegInfoNoZipPublic.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetAllVehicleRegInfoNoZipPublicResponseBody
    
    ''' <summary>
    ''' Nothing when the reply omits the element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetAllVehicleRegInfoNoZipPublicResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetAllVehicleRegInfoNoZipPublicResult As String)
        MyBase.New
        Me.GetAllVehicleRegInfoNoZipPublicResult = GetAllVehicleRegInfoNoZipPublicResult
    End Sub
End Class

''' <summary>
''' Request arguments for VehicleRegInfoUpdate: an always-present csn followed by an optional viStr.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class VehicleRegInfoUpdateRequestBody
    
    ''' <summary>
    ''' Always serialized. For example, New() with only viStr set still sends csn as 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted when Nothing. The class passes the string through without inspecting it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public viStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns in Order sequence: csn to element 0 and viStr to element 1.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal viStr As String)
        MyBase.New
        Me.csn = csn
        Me.viStr = viStr
    End Sub
End Class

''' <summary>
''' Holds the string result of AddFiveDataWithDetail in a single optional member.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AddFiveDataWithDetailResponseBody
    
    ''' <summary>
    ''' Nothing if the reply has no AddFiveDataWithDetailResult element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public AddFiveDataWithDetailResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal AddFiveDataWithDetailResult As String)
        MyBase.New
        Me.AddFiveDataWithDetailResult = AddFiveDataWithDetailResult
    End Sub
End Class

''' <summary>
''' Request arguments for UpdateFiveDataWithDetailByID, written in the order csn, fdStr, fdeListStr.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class UpdateFiveDataWithDetailByIDRequestBody
    
    ''' <summary>
    ''' Always written, even as 0, unlike the two string members that follow.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted when Nothing. Its presence is independent of fdeListStr.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public fdStr As String
    
    ''' <summary>
    ''' Omitted when Nothing. The class does not check that fdStr and fdeListStr relate to each
    ''' other.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public fdeListStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameter order matches Order 0 to 2. The two string parameters have the same type, so
    ''' swapping them compiles but sends them under the wrong element names.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal fdStr As String, ByVal fdeListStr As String)
        MyBase.New
        Me.csn = csn
        Me.fdStr = fdStr
        Me.fdeListStr = fdeListStr
    End Sub
End Class

''' <summary>
''' Holds the string result of GetDistanceTipsLogByDate.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetDistanceTipsLogByDateResponseBody
    
    ''' <summary>
    ''' Nothing when the reply lacks this element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetDistanceTipsLogByDateResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetDistanceTipsLogByDateResult As String)
        MyBase.New
        Me.GetDistanceTipsLogByDateResult = GetDistanceTipsLogByDateResult
    End Sub
End Class

''' <summary>
''' Holds the string result of DistanceTipsDelete.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DistanceTipsDeleteResponseBody
    
    ''' <summary>
    ''' Left as Nothing when the reply omits the element, and not written when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public DistanceTipsDeleteResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DistanceTipsDeleteResult As String)
        MyBase.New
        Me.DistanceTipsDeleteResult = DistanceTipsDeleteResult
    End Sub
End Class

''' <summary>
''' Request arguments for BatchVehicleRegInfoImport: csn at Order 0 and urlStr at Order 1.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class BatchVehicleRegInfoImportRequestBody
    
    ''' <summary>
    ''' Always emitted, including when 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted when Nothing. The string is sent as given, with no format check here.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public urlStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns csn then urlStr in Order sequence.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal urlStr As String)
        MyBase.New
        Me.csn = csn
        Me.urlStr = urlStr
    End Sub
End Class

''' <summary>
''' Holds the string result of BatchVehicleRegInfoImport.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class BatchVehicleRegInfoImportResponseBody
    
    ''' <summary>
    ''' Nothing when absent from the reply.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public BatchVehicleRegInfoImportResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BatchVehicleRegInfoImportResult As String)
        MyBase.New
        Me.BatchVehicleRegInfoImportResult = BatchVehicleRegInfoImportResult
    End Sub
End Class

''' <summary>
''' Same shape as BatchVehicleRegInfoImportRequestBody but a distinct type for
''' BatchVehicleInfoImport. Each is tied to its own operation, so substituting one for the other
''' sends the wrong operation's arguments.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class BatchVehicleInfoImportRequestBody
    
    ''' <summary>
    ''' Always emitted, including when 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted when Nothing, and sent unchanged otherwise.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public urlStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns csn then urlStr, matching Order 0 and 1.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal urlStr As String)
        MyBase.New
        Me.csn = csn
        Me.urlStr = urlStr
    End Sub
End Class

''' <summary>
''' Reply wrapper for BatchVehicleInfoImport. The deserializer matches the element named
''' BatchVehicleInfoImportResponse and fills Body from it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class BatchVehicleInfoImportResponse
    
    ''' <summary>
    ''' A mismatch between this Name or Namespace and the reply leaves Body as Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="BatchVehicleInfoImportResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.BatchVehicleInfoImportResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the body reference directly.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.BatchVehicleInfoImportResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the string result of BatchVehicleInfoImport; it is the type that
''' BatchVehicleInfoImportResponse.Body holds.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class BatchVehicleInfoImportResponseBody
    
    ''' <summary>
    ''' Nothing when the reply omits the element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public BatchVehicleInfoImportResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BatchVehicleInfoImportResult As String)
        MyBase.New
        Me.BatchVehicleInfoImportResult = BatchVehicleInfoImportResult
    End Sub
End Class

''' <summary>
''' Outgoing message for GetDriverWorkLogList. Body becomes the root element, named
''' GetDriverWorkLogList, in the tempuri namespace.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetDriverWorkLogListRequest
    
    ''' <summary>
    ''' Must be assigned before the call; otherwise no argument element is written for the
    ''' operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDriverWorkLogList", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetDriverWorkLogListRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps the given body reference without copying it.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetDriverWorkLogListRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request arguments for GetDriverWorkLogList: csn, tidList, ustartTime and uendTime, serialized in
''' that order.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetDriverWorkLogListRequestBody
    
    ''' <summary>
    ''' Always written, including when 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted when Nothing. The string is passed through without this class splitting or checking
    ''' it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    ''' <summary>
    ''' An unsigned 64-bit value from 0 to 18446744073709551615. It is always emitted, so leaving it
    ''' unset sends 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public ustartTime As ULong
    
    ''' <summary>
    ''' Always emitted, like ustartTime. No check here ensures it is not below ustartTime.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public uendTime As ULong
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns all four members in Order sequence. Passing the two ULong values in swapped order
    ''' compiles and sends them swapped.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal ustartTime As ULong, ByVal uendTime As ULong)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.ustartTime = ustartTime
        Me.uendTime = uendTime
    End Sub
End Class

''' <summary>
''' Reply wrapper for GetDriverWorkLogList. Body is filled from the element named
''' GetDriverWorkLogListResponse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetDriverWorkLogListResponse
    
    ''' <summary>
    ''' If the reply's element name differs from this Name, Body stays Nothing after
    ''' deserialization.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDriverWorkLogListResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetDriverWorkLogListResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the given body reference.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetDriverWorkLogListResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the string result of GetDriverWorkLogList.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetDriverWorkLogListResponseBody
    
    ''' <summary>
    ''' Nothing when the reply lacks the GetDriverWorkLogListResult element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetDriverWorkLogListResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetDriverWorkLogListResult As String)
        MyBase.New
        Me.GetDriverWorkLogListResult = GetDriverWorkLogListResult
    End Sub
End Class

''' <summary>
''' Outgoing message for GetLineSettings. Body becomes the root element, named GetLineSettings.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetLineSettingsRequest
    
    ''' <summary>
    ''' Body must be set before sending, since it is the message's only content.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetLineSettings", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetLineSettingsRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps the given body reference.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetLineSettingsRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request arguments for GetLineSettings: two integers, csn then vsn, both always present on the
''' wire.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetLineSettingsRequestBody
    
    ''' <summary>
    ''' Always written; an unset csn goes out as 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Always written; an unset vsn goes out as 0, and nothing here rejects that value.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public vsn As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow Order 0 then 1. Both are Integer, so swapping them compiles silently.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal vsn As Integer)
        MyBase.New
        Me.csn = csn
        Me.vsn = vsn
    End Sub
End Class

''' <summary>
''' Reply wrapper for GetLineSettings. Body is matched by the element name GetLineSettingsResponse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetLineSettingsResponse
    
    ''' <summary>
    ''' Body stays Nothing if the reply does not carry an element with this Name and Namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetLineSettingsResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetLineSettingsResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given reference directly.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetLineSettingsResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the string result of GetLineSettings.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetLineSettingsResponseBody
    
    ''' <summary>
    ''' Nothing when the reply omits the element; never written when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetLineSettingsResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetLineSettingsResult As String)
        MyBase.New
        Me.GetLineSettingsResult = GetLineSettingsResult
    End Sub
End Class

''' <summary>
''' Outgoing message for GetPointSettings. Its Body becomes the root element, named
''' GetPointSettings.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetPointSettingsRequest
    
    ''' <summary>
    ''' Must be assigned before sending, or the operation element is missing from the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetPointSettings", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetPointSettingsRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps the given body reference without copying.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetPointSettingsRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request arguments for GetPointSettings, with the same csn and vsn layout as
''' GetLineSettingsRequestBody. It remains a separate type bound to its own operation.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetPointSettingsRequestBody
    
    ''' <summary>
    ''' Always written, including 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Always written, including 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public vsn As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns csn then vsn in Order sequence. Both are Integer, so swapping the arguments is not
    ''' caught at compile time.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal vsn As Integer)
        MyBase.New
        Me.csn = csn
        Me.vsn = vsn
    End Sub
End Class

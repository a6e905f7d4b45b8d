' Defines the SOAP message shapes a WCF client uses for a set of service operations. Each request
' or response message contract holds a single Body, and each body data contract carries either the
' operation's input fields or one String result. Every message contract here is unwrapped, so the
' element named in MessageBodyMember sits directly in the SOAP body. The body's fields become that
' element's children in the tempuri.org namespace, in their Order. A caller fills a request body,
' passes it to the matching request constructor, and after the call reads the result string from
' the response's Body.
Option Strict On
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.ServiceModel



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LoginResponse
    
    ''' <summary>
    ''' IsWrapped is false, so there is no wrapper element named after the class. This Name is the
    ''' outermost element of the reply body, and the field name Body never appears on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LoginResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.LoginResponseBody
    
    ''' <summary>
    ''' Leaves Body as Nothing. Code that reads through Body on an instance built this way must
    ''' assign it first, or it gets a null reference.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given body with no null check, so passing Nothing gives the same state as the
    ''' parameterless constructor.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.LoginResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetUserinfoByWeixinRequest
    
    ''' <summary>
    ''' The request's outer element is GetUserinfoByWeixin in the tempuri.org namespace. Changing
    ''' either the name or the namespace changes the XML the service receives.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetUserinfoByWeixin", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetUserinfoByWeixinRequestBody
    
    ''' <summary>
    ''' Body stays Nothing until assigned. This class only carries the body; the input values live
    ''' on the body type.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets the request be built in one step from a body whose fields are already set.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetUserinfoByWeixinRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetUserinfoByWeixinResponse
    
    ''' <summary>
    ''' The reply must arrive as a GetUserinfoByWeixinResponse element in tempuri.org to be read
    ''' into Body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetUserinfoByWeixinResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetUserinfoByWeixinResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Builds a complete reply in one step from an already filled body.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetUserinfoByWeixinResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class GetUserinfoByWeixinResponseBody
    
    ''' <summary>
    ''' EmitDefaultValue false means a Nothing result is left out of the XML rather than written as
    ''' a nil element. On reading, a missing element leaves the field Nothing, so callers must treat
    ''' Nothing as no value returned.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetUserinfoByWeixinResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the result string unchanged; this type does no parsing or validation of its content.
    ''' </summary>
    Public Sub New(ByVal GetUserinfoByWeixinResult As String)
        MyBase.New
        Me.GetUserinfoByWeixinResult = GetUserinfoByWeixinResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class DengLuRequest
    
    ''' <summary>
    ''' The request's outer element is DengLu in tempuri.org. The message class adds no fields of
    ''' its own beyond this body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DengLu", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.DengLuRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes the body as given; an unset body is sent as whatever the serializer produces for
    ''' Nothing.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.DengLuRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class DengLuResponse
    
    ''' <summary>
    ''' Read only if the reply element is named DengLuResponse in tempuri.org.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DengLuResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.DengLuResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps an existing body without inspecting it.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.DengLuResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class DengLuResponseBody
    
    ''' <summary>
    ''' The result is the only field. Because Nothing is omitted on write, an absent element and a
    ''' Nothing value look the same to the reader.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public DengLuResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the result directly; used when a reply object is assembled in code rather than read
    ''' from XML.
    ''' </summary>
    Public Sub New(ByVal DengLuResult As String)
        MyBase.New
        Me.DengLuResult = DengLuResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetGroupInfoListByCentersnRequest
    
    ''' <summary>
    ''' The outer element GetGroupInfoListByCentersn carries the centerSn and isTidLogin children of
    ''' the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetGroupInfoListByCentersn", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetGroupInfoListByCentersnRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Body is assigned as passed; building the body with its two-argument constructor first is the
    ''' usual order.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetGroupInfoListByCentersnRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class GetGroupInfoListByCentersnRequestBody
    
    ''' <summary>
    ''' Without EmitDefaultValue false, the Integer is always written, so 0 is sent as an element
    ''' rather than omitted. The element name is the field name centerSn, with that exact casing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centerSn As Integer
    
    ''' <summary>
    ''' A Boolean is also always written, so False goes on the wire as an explicit element after
    ''' centerSn, as Order 1 requires.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public isTidLogin As Boolean
    
    ''' <summary>
    ''' Leaves centerSn at 0 and isTidLogin at False, and both of those defaults are still
    ''' serialized.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments follow the serialized order. Under Option Strict On, swapping them does not
    ''' compile, because Integer and Boolean do not convert implicitly.
    ''' </summary>
    Public Sub New(ByVal centerSn As Integer, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.centerSn = centerSn
        Me.isTidLogin = isTidLogin
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetGroupInfoListByCentersnResponse
    
    ''' <summary>
    ''' Body is filled only from a GetGroupInfoListByCentersnResponse element in tempuri.org.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetGroupInfoListByCentersnResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetGroupInfoListByCentersnResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Holds the given body as is.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetGroupInfoListByCentersnResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetGroupInfoListTreeByCentersnRequest
    
    ''' <summary>
    ''' The outer element GetGroupInfoListTreeByCentersn distinguishes this request on the wire from
    ''' the list request, whose body has identical fields.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetGroupInfoListTreeByCentersn", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetGroupInfoListTreeByCentersnRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the body without copying or checking it.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetGroupInfoListTreeByCentersnRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class GetGroupInfoListTreeByCentersnRequestBody
    
    ''' <summary>
    ''' Same element name, centerSn, and the same always-written Integer rule as the list request
    ''' body.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centerSn As Integer
    
    ''' <summary>
    ''' Written even when False, as the second child element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Same argument order and Option Strict protection as the list request body's constructor.
    ''' </summary>
    Public Sub New(ByVal centerSn As Integer, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.centerSn = centerSn
        Me.isTidLogin = isTidLogin
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class GetGroupInfoListTreeByCentersnResponseBody
    
    ''' <summary>
    ''' The only reply field; omitted from the XML when Nothing, and left Nothing when the element
    ''' is absent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetGroupInfoListTreeByCentersnResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the result string unchanged.
    ''' </summary>
    Public Sub New(ByVal GetGroupInfoListTreeByCentersnResult As String)
        MyBase.New
        Me.GetGroupInfoListTreeByCentersnResult = GetGroupInfoListTreeByCentersnResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetVehicleListByGroupIDCentersnRequest
    
    ''' <summary>
    ''' The outer element GetVehicleListByGroupIDCentersn wraps three children: centersn, groupId
    ''' and isTidLogin, in that order.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVehicleListByGroupIDCentersn", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetVehicleListByGroupIDCentersnRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the three-field body exactly as passed.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetVehicleListByGroupIDCentersnRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class GetVehicleListByGroupIDCentersnRequestBody
    
    ''' <summary>
    ''' This element is centersn with a lowercase s, unlike centerSn in the group request bodies.
    ''' Each name follows its own field, so renaming either field changes what the service receives.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    ''' <summary>
    ''' An Integer sent even when 0, as the second child.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public groupId As Integer
    
    ''' <summary>
    ''' Third child, written even when False.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Argument order matches Order 0 to 2. The two Integers can be swapped without a compile
    ''' error, because both have the same type.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal groupId As Integer, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.centersn = centersn
        Me.groupId = groupId
        Me.isTidLogin = isTidLogin
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetVehicleListByGroupIDCentersnResponse
    
    ''' <summary>
    ''' Body is read from a GetVehicleListByGroupIDCentersnResponse element in tempuri.org.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVehicleListByGroupIDCentersnResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetVehicleListByGroupIDCentersnResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps the given body without inspecting it.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetVehicleListByGroupIDCentersnResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class GetVehicleListByGroupIDCentersnResponseBody
    
    ''' <summary>
    ''' A Nothing result is not written; on read, an absent element leaves this Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetVehicleListByGroupIDCentersnResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the result string as given.
    ''' </summary>
    Public Sub New(ByVal GetVehicleListByGroupIDCentersnResult As String)
        MyBase.New
        Me.GetVehicleListByGroupIDCentersnResult = GetVehicleListByGroupIDCentersnResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetVehicleListByCentersnRequest
    
    ''' <summary>
    ''' The outer element GetVehicleListByCentersn wraps centersn, isTidLogin and serviceType.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVehicleListByCentersn", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetVehicleListByCentersnRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The body is kept as passed, with no null check.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetVehicleListByCentersnRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class GetVehicleListByCentersnRequestBody
    
    ''' <summary>
    ''' Lowercase centersn, matching the vehicle-by-group request rather than the group requests.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    ''' <summary>
    ''' Here isTidLogin is second, while in the vehicle-by-group body it is third. Each body's own
    ''' Order decides its position.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public isTidLogin As Boolean
    
    ''' <summary>
    ''' An Integer written last and always present, so 0 is sent explicitly.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public serviceType As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The argument order is centersn, isTidLogin, serviceType, which differs from the
    ''' vehicle-by-group constructor. Option Strict On catches a Boolean and Integer swap at compile
    ''' time.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal serviceType As Integer)
        MyBase.New
        Me.centersn = centersn
        Me.isTidLogin = isTidLogin
        Me.serviceType = serviceType
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class GetVehicleListByCentersnResponseBody
    
    ''' <summary>
    ''' An omitted element and a Nothing value read back the same way, as Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetVehicleListByCentersnResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the result string unchanged.
    ''' </summary>
    Public Sub New(
                ByVal GetVehicleListByCentersnResult As String)
        MyBase.New
        Me.GetVehicleListByCentersnResult = GetVehicleListByCentersnResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class GetVehicleInfoByTidRequestBody
    
    ''' <summary>
    ''' Always written, so a centersn of 0 still reaches the service as an element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    ''' <summary>
    ''' A string with EmitDefaultValue false, so a Nothing tid is dropped from the XML instead of
    ''' sent as nil.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tid As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes centersn then tid, matching Order 0 and 1, and does not check tid.
    ''' </summary>
    Public Sub New(
                ByVal centersn As Integer, 
                ByVal tid As String)
        MyBase.New
        Me.centersn = centersn
        Me.tid = tid
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetVehicleInfoByTidResponse
    
    ''' <summary>
    ''' Body is filled only when the reply element is GetVehicleInfoByTidResponse in tempuri.org.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVehicleInfoByTidResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetVehicleInfoByTidResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Holds the given body reference.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetVehicleInfoByTidResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class GetVehicleInfoByTidResponseBody
    
    ''' <summary>
    ''' The single result string, omitted when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetVehicleInfoByTidResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the result unchanged; no parsing happens here.
    ''' </summary>
    Public Sub New(
                ByVal GetVehicleInfoByTidResult As String)
        MyBase.New
        Me.GetVehicleInfoByTidResult = GetVehicleInfoByTidResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetVehicleInfoListByUsernameNoZipRequest
    
    ''' <summary>
    ''' The outer element GetVehicleInfoListByUsernameNoZip; the name is written exactly as it
    ''' stands.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVehicleInfoListByUsernameNoZip", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetVehicleInfoListByUsernameNoZipRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the body as passed; its fields are defined on the body type.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetVehicleInfoListByUsernameNoZipRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetVehicleInfoListByUsernameNoZipResponse
    
    ''' <summary>
    ''' The reply element must be GetVehicleInfoListByUsernameNoZipResponse in tempuri.org.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVehicleInfoListByUsernameNoZipResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetVehicleInfoListByUsernameNoZipResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps an already built body.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetVehicleInfoListByUsernameNoZipResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class GetVehicleInfoListByUsernameNoZipResponseBody
    
    ''' <summary>
    ''' Omitted from the XML when Nothing; callers see Nothing when the service sends no element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetVehicleInfoListByUsernameNoZipResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the result string directly.
    ''' </summary>
    Public Sub New(ByVal GetVehicleInfoListByUsernameNoZipResult As String)
        MyBase.New
        Me.GetVehicleInfoListByUsernameNoZipResult = GetVehicleInfoListByUsernameNoZipResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetTerminalListNotBindForZenriRenRequest
    
    ''' <summary>
    ''' The element name "GetTerminalListNotBindForZenriRen" is matched literally by the
    ''' service.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetTerminalListNotBindForZenriRen", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetTerminalListNotBindForZenriRenRequestBody
    
    ''' <summary>
    ''' Leaves Body Nothing until it is assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given body with no null check.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetTerminalListNotBindForZenriRenRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class GetTerminalListNotBindForZenriRenRequestBody
    
    ''' <summary>
    ''' The only input, an Integer always serialized, so 0 is sent explicitly as the csn element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets csn; the parameterless constructor leaves it 0, which is still sent.
    ''' </summary>
    Public Sub New(ByVal csn As Integer)
        MyBase.New
        Me.csn = csn
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetTerminalListNotBindForZenriRenResponse
    
    ''' <summary>
    ''' The reply element name must match "GetTerminalListNotBindForZenriRenResponse" for Body
    ''' to be filled.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetTerminalListNotBindForZenriRenResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetTerminalListNotBindForZenriRenResponseBody
    
    ''' <summary>
    ''' Leaves Body Nothing until a reply is read into it or it is assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Builds the reply from a body that is already filled in.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetTerminalListNotBindForZenriRenResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

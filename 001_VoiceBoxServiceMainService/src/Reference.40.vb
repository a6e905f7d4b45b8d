Option Strict On
Option Explicit On


''' <summary>
''' Holds the parameters and results of the remote service's operations as objects a WCF client can
''' serialize. Each class ending in Body is a data contract: its public fields become the child
''' elements of one request or response, ordered by their Order values. Each class without that
''' suffix is an unwrapped message contract whose single Body field holds one of those body objects
''' and names the outermost element of the SOAP body. A request is therefore built in two steps:
''' construct the body with its parameterized constructor, then pass it to the outer class. No type
''' holds shared state or logic, so the field names, types, Order values and namespace alone fix the
''' XML, and they must keep matching what the service expects.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class WuLiuStoreQueryByStoreIdLikeRequestBody
    
    ''' <summary>
    ''' The value is written on every request, even when it is 0, because Integer members here do
    ''' not set EmitDefaultValue to false. For example, csn = 0 with StoreID = Nothing still
    ''' produces a csn element holding 0, followed by no StoreID element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' With EmitDefaultValue false, a Nothing StoreID is left out of the XML entirely, while an
    ''' empty string is still written as an empty element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public StoreID As String
    
    ''' <summary>
    ''' DataContractSerializer does not run constructors when it reads a data contract back, so any
    ''' setup added here would not apply to received instances. This form leaves csn at 0 and
    ''' StoreID at Nothing until a caller assigns them.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Me. is needed because the parameters share the fields' names; without it each assignment
    ''' would write to the parameter itself. Neither argument is checked, so a Nothing StoreID is
    ''' accepted and simply omitted when serialized.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal StoreID As String)
        MyBase.New
        Me.csn = csn
        Me.StoreID = StoreID
    End Sub
End Class

''' <summary>
''' The body has a single string result. A Nothing result is omitted on the wire, and an absent
''' element reads back as Nothing rather than an empty string, so callers must check for Nothing
''' before using the value. DebuggerStepThrough makes the debugger step over these members, and
''' EditorBrowsable Advanced can keep the type out of IntelliSense lists.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class WuLiuStoreAddResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public WuLiuStoreAddResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal WuLiuStoreAddResult As String)
        MyBase.New
        Me.WuLiuStoreAddResult = WuLiuStoreAddResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class WuLiuStoreDeleteRequestBody
    
    ''' <summary>
    ''' The value comes first in the XML because of Order 0, whatever the order in which the
    ''' constructor assigns the fields.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' The member name Storetr is itself the element name on the wire, so renaming it, even only
    ''' changing its letter case, changes the element the service receives.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public Storetr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal csn As Integer, ByVal Storetr As String)
        MyBase.New
        Me.csn = csn
        Me.Storetr = Storetr
    End Sub
End Class

''' <summary>
''' The request sends an Integer and an optional vendorID string in Order 0 then 1. A call with csn
''' = 3 and vendorID = Nothing serializes as a single csn element holding 3.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class WuLiuVendorsQueryByVendorIdRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' The element keeps the lower-case leading v of the member name; VB ignores identifier case,
    ''' but the serializer writes the declared spelling.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public vendorID As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal csn As Integer, ByVal vendorID As String)
        MyBase.New
        Me.csn = csn
        Me.vendorID = vendorID
    End Sub
End Class

''' <summary>
''' The single result string is read back as Nothing whenever the reply carries no element for it,
''' because the member is not marked IsRequired and is omitted when Nothing.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class WuLiuVendorsQueryByVendorIdResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public WuLiuVendorsQueryByVendorIdResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal WuLiuVendorsQueryByVendorIdResult As String)
        MyBase.New
        Me.WuLiuVendorsQueryByVendorIdResult = WuLiuVendorsQueryByVendorIdResult
    End Sub
End Class

''' <summary>
''' IsWrapped false means WCF adds no wrapper element of its own. The Body member's Name therefore
''' becomes the outermost element of the SOAP body, and the fields of the body object appear as its
''' children.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class WuLiuVendorsQueryByVendorIdLikeResponse
    
    ''' <summary>
    ''' This is the only message body member. Changing its Name or Namespace changes the element
    ''' that is read from the reply, and the Body field would then stay Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="WuLiuVendorsQueryByVendorIdLikeResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdLikeResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.WuLiuVendorsQueryByVendorIdLikeResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' This body has the same member names, types and Order values as WuLiuVendorsDeleteRequestBody, so
''' the two produce identical child elements; only the type name differs.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class WuLiuVendorsAddRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' The string is passed through unparsed; nothing here validates its content.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public vendorStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal csn As Integer, ByVal vendorStr As String)
        MyBase.New
        Me.csn = csn
        Me.vendorStr = vendorStr
    End Sub
End Class

''' <summary>
''' csn is always emitted, and vendorStr is emitted only when it is not Nothing, in that order.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class WuLiuVendorsDeleteRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public vendorStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal csn As Integer, ByVal vendorStr As String)
        MyBase.New
        Me.csn = csn
        Me.vendorStr = vendorStr
    End Sub
End Class

''' <summary>
''' urlStr is sent as an opaque string; neither constructor inspects or validates it, so any value,
''' including an empty string, reaches the serializer unchanged.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AddUsersBatchRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public urlStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal csn As Integer, ByVal urlStr As String)
        MyBase.New
        Me.csn = csn
        Me.urlStr = urlStr
    End Sub
End Class

''' <summary>
''' The batch result comes back as one string, or as Nothing when the reply omits it; the body holds
''' no count or status field of its own.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AddUsersBatchResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public AddUsersBatchResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal AddUsersBatchResult As String)
        MyBase.New
        Me.AddUsersBatchResult = AddUsersBatchResult
    End Sub
End Class

''' <summary>
''' The body declares no data members, so it serializes as an element with no children. Only the
''' parameterless constructor exists, because there is nothing to fill.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetHighWayInfoRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' The layout matches the other two-member bodies in this file: csn at Order 0, which is always
''' written, then sharePointStr at Order 1, which is omitted when Nothing.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AddSharePointByCenterRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public sharePointStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal csn As Integer, ByVal sharePointStr As String)
        MyBase.New
        Me.csn = csn
        Me.sharePointStr = sharePointStr
    End Sub
End Class

''' <summary>
''' The only member is a string result, so any outcome the reply conveys has to be read from that
''' string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DeleteSharePointListByCenterResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public DeleteSharePointListByCenterResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DeleteSharePointListByCenterResult As String)
        MyBase.New
        Me.DeleteSharePointListByCenterResult = DeleteSharePointListByCenterResult
    End Sub
End Class

''' <summary>
''' The body sends csn and then the string field oa. As with the other string members, an oa of
''' Nothing is dropped, and the serialized body then carries only csn.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetZenriRenUnSignedFDListByOARequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public oa As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal csn As Integer, ByVal oa As String)
        MyBase.New
        Me.csn = csn
        Me.oa = oa
    End Sub
End Class

''' <summary>
''' The message contract is unwrapped, so the element named by Body, GetZenriRenSignedResult, sits
''' directly inside the SOAP body and holds the fields of GetZenriRenSignedResultRequestBody.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetZenriRenSignedResultRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetZenriRenSignedResult", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetZenriRenSignedResultRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the reference it is given; the body object is shared with the caller, so changing its
    ''' fields before the message is sent changes what is serialized.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetZenriRenSignedResultRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The message contract wraps a CmdTaxiRunningInfoReportRequestBody under an element of the same
''' name as the operation, with no extra wrapper because IsWrapped is false.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdTaxiRunningInfoReportRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdTaxiRunningInfoReport", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.CmdTaxiRunningInfoReportRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.CmdTaxiRunningInfoReportRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' This is a three-member body, and only giStr can be dropped from the XML. For example, (12,
''' Nothing, False) serializes as centersn 12, no giStr, and isTidLogin false.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class RemoveGroupsFromUserRequestBody
    
    ''' <summary>
    ''' The element is named centersn, not csn as in most other bodies, because the member name is
    ''' what goes on the wire.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public giStr As String
    
    ''' <summary>
    ''' Booleans without EmitDefaultValue false are always written, so a False value reaches the
    ''' service explicitly instead of being left out.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The arguments follow Order 0 to 2. Two of them are value types, so only giStr can be left as
    ''' Nothing.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal giStr As String, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.centersn = centersn
        Me.giStr = giStr
        Me.isTidLogin = isTidLogin
    End Sub
End Class

''' <summary>
''' This message contract wraps RemoveGroupsFromUserResponseBody under the
''' RemoveGroupsFromUserResponse element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class RemoveGroupsFromUserResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="RemoveGroupsFromUserResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.RemoveGroupsFromUserResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.RemoveGroupsFromUserResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class RemoveGroupsFromUserResponseBody
    
    ''' <summary>
    ''' The field is declared as Object, so the serializer writes a type attribute beside the value
    ''' and, when reading, creates whatever type the incoming data names. Under Option Strict On,
    ''' callers need an explicit cast and should check the runtime type first.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public RemoveGroupsFromUserResult As Object
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Accepts any object, but a value whose type the serializer does not know cannot be written
    ''' into the message.
    ''' </summary>
    Public Sub New(ByVal RemoveGroupsFromUserResult As Object)
        MyBase.New
        Me.RemoveGroupsFromUserResult = RemoveGroupsFromUserResult
    End Sub
End Class

''' <summary>
''' Like GetHighWayInfoRequestBody, this body has no members and serializes as an empty element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HelloWorldRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' The reply's only field is read back as Nothing whenever the reply leaves it out.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HelloWorldResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public HelloWorldResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal HelloWorldResult As String)
        MyBase.New
        Me.HelloWorldResult = HelloWorldResult
    End Sub
End Class

''' <summary>
''' The logout outcome arrives as a single string. A missing element and an explicit Nothing look
''' the same after reading.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class LogOutResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public LogOutResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogOutResult As String)
        MyBase.New
        Me.LogOutResult = LogOutResult
    End Sub
End Class

''' <summary>
''' This message contract wraps SaveWeixinLoginRequestBody under the SaveWeixinLogin element, so the
''' five login fields appear as that element's children.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SaveWeixinLoginRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveWeixinLogin", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.SaveWeixinLoginRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.SaveWeixinLoginRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The body has the same four strings as LoginRequestBody, in the same Order, plus centersn at
''' Order 4. Only centersn is always written, so even with all four strings set to Nothing the body
''' still carries a centersn element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class SaveWeixinLoginRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public userName As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public pass As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public weiXin As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public server As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public centersn As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The argument order matches Order 0 to 4. The four String parameters share one type, so
    ''' swapping two of them still compiles under Option Strict and sends each value under the wrong
    ''' element.
    ''' </summary>
    Public Sub New(ByVal userName As String, ByVal pass As String, ByVal weiXin As String, ByVal server As String, ByVal centersn As Integer)
        MyBase.New
        Me.userName = userName
        Me.pass = pass
        Me.weiXin = weiXin
        Me.server = server
        Me.centersn = centersn
    End Sub
End Class

''' <summary>
''' The save result comes back as one string, with Nothing meaning the reply had no element for it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class SaveWeixinLoginResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public SaveWeixinLoginResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SaveWeixinLoginResult As String)
        MyBase.New
        Me.SaveWeixinLoginResult = SaveWeixinLoginResult
    End Sub
End Class

''' <summary>
''' Every member is a String with EmitDefaultValue false, so a body whose fields are all Nothing
''' serializes as an empty element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class LoginRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public userName As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public pass As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public weiXin As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public server As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal userName As String, ByVal pass As String, ByVal weiXin As String, ByVal server As String)
        MyBase.New
        Me.userName = userName
        Me.pass = pass
        Me.weiXin = weiXin
        Me.server = server
    End Sub
End Class

''' <summary>
''' The outcome is returned only as this string; the body has no separate status or error member.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class LoginResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public LoginResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LoginResult As String)
        MyBase.New
        Me.LoginResult = LoginResult
    End Sub
End Class

''' <summary>
''' The body has a single weiXin member; when it is Nothing, the body element is sent with no
''' children.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetUserinfoByWeixinRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public weiXin As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal weiXin As String)
        MyBase.New
        Me.weiXin = weiXin
    End Sub
End Class

''' <summary>
''' The members are userName, pass and a Boolean spelled isTidLogIn with a capital I. XML element
''' names are case-sensitive, so this spelling and isTidLogin in RemoveGroupsFromUserRequestBody
''' must each stay as they are.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DengLuRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public userName As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public pass As String
    
    ''' <summary>
    ''' The Boolean is always emitted, so false is sent explicitly rather than omitted.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public isTidLogIn As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal userName As String, ByVal pass As String, ByVal isTidLogIn As Boolean)
        MyBase.New
        Me.userName = userName
        Me.pass = pass
        Me.isTidLogIn = isTidLogIn
    End Sub
End Class

''' <summary>
''' The group list comes back as one string, in whatever form the reply supplies; nothing here
''' parses it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetGroupInfoListByCentersnResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetGroupInfoListByCentersnResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetGroupInfoListByCentersnResult As String)
        MyBase.New
        Me.GetGroupInfoListByCentersnResult = GetGroupInfoListByCentersnResult
    End Sub
End Class

''' <summary>
''' This message contract wraps GetGroupInfoListTreeByCentersnResponseBody. Because it is unwrapped,
''' reading succeeds only when the reply's outer element is named exactly
''' GetGroupInfoListTreeByCentersnResponse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetGroupInfoListTreeByCentersnResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetGroupInfoListTreeByCentersnResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetGroupInfoListTreeByCentersnResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetGroupInfoListTreeByCentersnResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' This message contract wraps GetVehicleListByCentersnResponseBody under its response element
''' name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetVehicleListByCentersnResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVehicleListByCentersnResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetVehicleListByCentersnResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetVehicleListByCentersnResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' This message contract wraps GetVehicleInfoByTidRequestBody under the GetVehicleInfoByTid
''' element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetVehicleInfoByTidRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVehicleInfoByTid", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetVehicleInfoByTidRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetVehicleInfoByTidRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The body has the same two members and Order as GetVehicleListByUsernameRequestBody, so the XML
''' children are identical and only the type name differs.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetVehicleInfoListByUsernameNoZipRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public userName As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public pass As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal userName As String, ByVal pass As String)
        MyBase.New
        Me.userName = userName
        Me.pass = pass
    End Sub
End Class

''' <summary>
''' The terminal list arrives as a single string, which is Nothing when the reply omits it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetTerminalListNotBindForZenriRenResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetTerminalListNotBindForZenriRenResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetTerminalListNotBindForZenriRenResult As String)
        MyBase.New
        Me.GetTerminalListNotBindForZenriRenResult = GetTerminalListNotBindForZenriRenResult
    End Sub
End Class

''' <summary>
''' One call is traced by this message contract and the three classes after it. A request built as
''' New GetVehicleListNotBindForZenriRenRequest(New GetVehicleListNotBindForZenriRenRequestBody(5))
''' serializes as a GetVehicleListNotBindForZenriRen element holding csn 5. The reply is read into
''' GetVehicleListNotBindForZenriRenResponse, whose Body holds the result string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetVehicleListNotBindForZenriRenRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVehicleListNotBindForZenriRen", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetVehicleListNotBindForZenriRenRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetVehicleListNotBindForZenriRenRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetVehicleListNotBindForZenriRenRequestBody
    
    ''' <summary>
    ''' csn is the only member and is always written, so this body is never empty on the wire; 0 is
    ''' sent as 0.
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
''' The element name in the attribute must match the reply's outer element for Body to be filled.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetVehicleListNotBindForZenriRenResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVehicleListNotBindForZenriRenResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetVehicleListNotBindForZenriRenResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetVehicleListNotBindForZenriRenResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The result is returned as one string, or as Nothing when the element is absent.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetVehicleListNotBindForZenriRenResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetVehicleListNotBindForZenriRenResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetVehicleListNotBindForZenriRenResult As String)
        MyBase.New
        Me.GetVehicleListNotBindForZenriRenResult = GetVehicleListNotBindForZenriRenResult
    End Sub
End Class

''' <summary>
''' A complete request and response chain for one operation. The caller creates
''' GetVehicleListByUsernameRequestBody(userName, pass) and passes it here. It is sent under a
''' GetVehicleListByUsername element, and the reply is read through GetVehicleListByUsernameResponse
''' into GetVehicleListByUsernameResponseBody.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetVehicleListByUsernameRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVehicleListByUsername", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetVehicleListByUsernameRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetVehicleListByUsernameRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Both members are optional strings. With userName "a" and pass Nothing, only a userName element
''' is written.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetVehicleListByUsernameRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public userName As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public pass As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal userName As String, ByVal pass As String)
        MyBase.New
        Me.userName = userName
        Me.pass = pass
    End Sub
End Class

''' <summary>
''' The response Body is filled only when the reply's outer element is
''' GetVehicleListByUsernameResponse in the same namespace as the Body member.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetVehicleListByUsernameResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVehicleListByUsernameResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetVehicleListByUsernameResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetVehicleListByUsernameResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The final link of the chain: callers read GetVehicleListByUsernameResult here after the response
''' is deserialized, and it is Nothing when the reply omits it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetVehicleListByUsernameResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetVehicleListByUsernameResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetVehicleListByUsernameResult As String)
        MyBase.New
        Me.GetVehicleListByUsernameResult = GetVehicleListByUsernameResult
    End Sub
End Class

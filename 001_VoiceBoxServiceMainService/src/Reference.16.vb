' Defines the SOAP messages a service client exchanges for vendor add, update and delete, batch
' user adds, highway info, and share point listing, adding and deleting. Each exchange is a pair
' of message-contract classes whose single Body field holds a data-contract class. On the way out,
' a caller fills a request body, wraps it in the matching Request class, and WCF writes that body
' as the only child of the SOAP body, under the element name and tempuri.org namespace set on the
' Body attribute. A reply is read into the matching Response class, whose body carries one String
' result. No state is shared between the classes, and element names, namespaces and Order values
' must match the service's contract exactly.
Option Strict On
Option Explicit On



<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WuLiuVendorsAddResponse
    
    ''' <summary>
    ''' Because IsWrapped is false, this element named WuLiuVendorsAddResponse is the whole SOAP
    ''' body of the reply, with no extra wrapper around it. Changing its Name or Namespace would
    ''' stop the incoming element from matching this member.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="WuLiuVendorsAddResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.WuLiuVendorsAddResponseBody
    
    ''' <summary>
    ''' Leaves Body as Nothing until a caller assigns it or a reply is read into the instance. Code
    ''' that reads Body from a freshly built instance must be ready for Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given body reference without any check, so passing Nothing leaves Body as Nothing
    ''' just as the empty constructor does.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.WuLiuVendorsAddResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class WuLiuVendorsAddResponseBody
    
    ''' <summary>
    ''' With EmitDefaultValue false, a Nothing result is left out of the XML entirely instead of
    ''' being written as a nil element. When a reply lacks this element, the field stays Nothing, so
    ''' test for Nothing before using the string.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public WuLiuVendorsAddResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets a response body be built in one expression, for example when faking a reply. The string
    ''' is assigned unchanged, so Nothing here means the result element is omitted on serialization.
    ''' </summary>
    Public Sub New(ByVal WuLiuVendorsAddResult As String)
        MyBase.New
        Me.WuLiuVendorsAddResult = WuLiuVendorsAddResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WuLiuVendorsUpdateRequest
    
    ''' <summary>
    ''' This is the outgoing element of the update exchange, named after the operation itself. The
    ''' reply pairs with it under the same name plus Response.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="WuLiuVendorsUpdate", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.WuLiuVendorsUpdateRequestBody
    
    ''' <summary>
    ''' Body starts as Nothing and must be set before the request is sent, or the operation element
    ''' carries no arguments.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The usual way to build the request: create a WuLiuVendorsUpdateRequestBody first, then pass
    ''' it here so the element name and namespace come from this wrapper.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.WuLiuVendorsUpdateRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class WuLiuVendorsUpdateRequestBody
    
    ''' <summary>
    ''' EmitDefaultValue is not turned off here, so the Integer is always written, even when it is
    ''' 0. Order 0 places it before vendorStr. For example, csn = 0 with vendorStr = Nothing
    ''' serializes to a single csn element holding 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Order 1 keeps this element after csn. Because it is a String with EmitDefaultValue false,
    ''' setting it to Nothing removes the element from the request instead of sending an empty
    ''' value.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public vendorStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow the data member order. For example, New(7, "x") writes csn 7 and then
    ''' vendorStr "x", while New(7, Nothing) writes only csn 7.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal vendorStr As String)
        MyBase.New
        Me.csn = csn
        Me.vendorStr = vendorStr
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WuLiuVendorsUpdateResponse
    
    ''' <summary>
    ''' Reply to the update operation. Its only content is the body below, read from the element
    ''' named WuLiuVendorsUpdateResponse.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="WuLiuVendorsUpdateResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.WuLiuVendorsUpdateResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.WuLiuVendorsUpdateResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class WuLiuVendorsUpdateResponseBody
    
    ''' <summary>
    ''' Same rule as the other result strings: when the element is absent from the reply, this stays
    ''' Nothing rather than becoming an empty string.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public WuLiuVendorsUpdateResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the result string as given. This is useful for building a canned update reply
    ''' without a service round trip.
    ''' </summary>
    Public Sub New(ByVal WuLiuVendorsUpdateResult As String)
        MyBase.New
        Me.WuLiuVendorsUpdateResult = WuLiuVendorsUpdateResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WuLiuVendorsDeleteRequest
    
    ''' <summary>
    ''' Delete request, unwrapped like update. The element name WuLiuVendorsDelete must match the
    ''' operation the service exposes for the message to be dispatched to it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="WuLiuVendorsDelete", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.WuLiuVendorsDeleteRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps a WuLiuVendorsDeleteRequestBody. The arguments that body carries are serialized inside
    ''' the WuLiuVendorsDelete element in the tempuri.org namespace.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.WuLiuVendorsDeleteRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WuLiuVendorsDeleteResponse
    
    ''' <summary>
    ''' Reply for the delete operation. Body receives the WuLiuVendorsDeleteResponse element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="WuLiuVendorsDeleteResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.WuLiuVendorsDeleteResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.WuLiuVendorsDeleteResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class WuLiuVendorsDeleteResponseBody
    
    ''' <summary>
    ''' Holds the delete outcome as a single string. It stays Nothing when the reply omits it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public WuLiuVendorsDeleteResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal WuLiuVendorsDeleteResult As String)
        MyBase.New
        Me.WuLiuVendorsDeleteResult = WuLiuVendorsDeleteResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class AddUsersBatchRequest
    
    ''' <summary>
    ''' Supplies only the element name AddUsersBatch and the namespace. All arguments live in
    ''' AddUsersBatchRequestBody, so changes to what is sent belong there, not here.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddUsersBatch", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.AddUsersBatchRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.AddUsersBatchRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class AddUsersBatchResponse
    
    ''' <summary>
    ''' Reply wrapper for the batch add. It reads the AddUsersBatchResponse element into
    ''' AddUsersBatchResponseBody.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddUsersBatchResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.AddUsersBatchResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.AddUsersBatchResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetHighWayInfoRequest
    
    ''' <summary>
    ''' Request for highway info. The GetHighWayInfo element becomes the entire SOAP body, and its
    ''' contents come from GetHighWayInfoRequestBody.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetHighWayInfo", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetHighWayInfoRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetHighWayInfoRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetHighWayInfoResponse
    
    ''' <summary>
    ''' Reply wrapper. The incoming GetHighWayInfoResponse element is deserialized into the body
    ''' below.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetHighWayInfoResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetHighWayInfoResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetHighWayInfoResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetHighWayInfoResponseBody
    
    ''' <summary>
    ''' The highway info comes back as one string rather than a structured type, so any parsing of
    ''' its contents happens in the calling code.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetHighWayInfoResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetHighWayInfoResult As String)
        MyBase.New
        Me.GetHighWayInfoResult = GetHighWayInfoResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class AddSharePointByCenterRequest
    
    ''' <summary>
    ''' Request for adding a share point by center. The element name AddSharePointByCenter is fixed
    ''' by the contract.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddSharePointByCenter", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.AddSharePointByCenterRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.AddSharePointByCenterRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class AddSharePointByCenterResponse
    
    ''' <summary>
    ''' Reply wrapper for the share point add. Body is filled from the AddSharePointByCenterResponse
    ''' element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddSharePointByCenterResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.AddSharePointByCenterResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.AddSharePointByCenterResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class AddSharePointByCenterResponseBody
    
    ''' <summary>
    ''' Single string outcome of the add. Like every result field here, it is omitted when Nothing
    ''' and left as Nothing when absent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public AddSharePointByCenterResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal AddSharePointByCenterResult As String)
        MyBase.New
        Me.AddSharePointByCenterResult = AddSharePointByCenterResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetSharePointListByCenterRequest
    
    ''' <summary>
    ''' Listing request keyed by csn. The element GetSharePointListByCenter holds the one-member
    ''' body that follows.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSharePointListByCenter", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetSharePointListByCenterRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetSharePointListByCenterRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetSharePointListByCenterRequestBody
    
    ''' <summary>
    ''' The only argument of the listing request. Because it is an Integer with default emission, an
    ''' unset value still goes out as 0 instead of being dropped.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single argument. For example, New(12) yields a GetSharePointListByCenter element
    ''' whose only child is csn 12.
    ''' </summary>
    Public Sub New(ByVal csn As Integer)
        MyBase.New
        Me.csn = csn
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetSharePointListByCenterResponse
    
    ''' <summary>
    ''' Reply for the listing by csn. Body receives the GetSharePointListByCenterResponse element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSharePointListByCenterResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetSharePointListByCenterResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetSharePointListByCenterResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetSharePointListByCenterResponseBody
    
    ''' <summary>
    ''' The list is returned as one string, not a collection type. The caller must split or parse it
    ''' itself.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetSharePointListByCenterResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetSharePointListByCenterResult As String)
        MyBase.New
        Me.GetSharePointListByCenterResult = GetSharePointListByCenterResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class DeleteSharePointListByCenterRequest
    
    ''' <summary>
    ''' Delete request by csn. It carries two ordered arguments in its body rather than one.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteSharePointListByCenter", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.DeleteSharePointListByCenterRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.DeleteSharePointListByCenterRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class DeleteSharePointListByCenterRequestBody
    
    ''' <summary>
    ''' Always serialized, including 0, and placed first by Order 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Follows csn because of Order 1. When set to Nothing, this element is omitted, so the request
    ''' then carries only csn.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public sharePointStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Argument order mirrors the member order. For example, New(3, Nothing) sends just csn 3,
    ''' while New(3, "a") sends csn 3 followed by sharePointStr "a".
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal sharePointStr As String)
        MyBase.New
        Me.csn = csn
        Me.sharePointStr = sharePointStr
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class DeleteSharePointListByCenterResponse
    
    ''' <summary>
    ''' Reply wrapper for the delete by csn. It reads the DeleteSharePointListByCenterResponse
    ''' element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteSharePointListByCenterResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.DeleteSharePointListByCenterResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.DeleteSharePointListByCenterResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetSharePointListByTerminalidRequest
    
    ''' <summary>
    ''' Listing request keyed by the tid string instead of csn, sent as the
    ''' GetSharePointListByTerminalid element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSharePointListByTerminalid", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetSharePointListByTerminalidRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetSharePointListByTerminalidRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetSharePointListByTerminalidRequestBody
    
    ''' <summary>
    ''' The only member, and a String with EmitDefaultValue false. Leaving it Nothing produces a
    ''' GetSharePointListByTerminalid element with no children.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public tid As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns tid unchanged, with no trimming or validation before it is sent.
    ''' </summary>
    Public Sub New(ByVal tid As String)
        MyBase.New
        Me.tid = tid
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetSharePointListByTerminalidResponse
    
    ''' <summary>
    ''' Reply wrapper for the tid listing. Body is filled from the
    ''' GetSharePointListByTerminalidResponse element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSharePointListByTerminalidResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetSharePointListByTerminalidResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetSharePointListByTerminalidResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetSharePointListByTerminalidResponseBody
    
    ''' <summary>
    ''' The list result arrives as a single string. It is Nothing when the reply omits the element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetSharePointListByTerminalidResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetSharePointListByTerminalidResult As String)
        MyBase.New
        Me.GetSharePointListByTerminalidResult = GetSharePointListByTerminalidResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetSharePointListByImeiRequest
    
    ''' <summary>
    ''' Listing request keyed by imei, following the same one-string-argument layout as the tid
    ''' request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSharePointListByImei", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetSharePointListByImeiRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetSharePointListByImeiRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetSharePointListByImeiRequestBody
    
    ''' <summary>
    ''' Omitted from the XML when Nothing, which leaves the GetSharePointListByImei element empty.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public imei As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal imei As String)
        MyBase.New
        Me.imei = imei
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetSharePointListByImeiResponse
    
    ''' <summary>
    ''' Reply wrapper for the imei listing. It reads the GetSharePointListByImeiResponse element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSharePointListByImeiResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetSharePointListByImeiResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetSharePointListByImeiResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetSharePointListByImeiResponseBody
    
    ''' <summary>
    ''' Single string result of the imei listing. It stays Nothing when absent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetSharePointListByImeiResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetSharePointListByImeiResult As String)
        MyBase.New
        Me.GetSharePointListByImeiResult = GetSharePointListByImeiResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetZenriRenOnlineReportListByFiveDataIDRequest
    
    ''' <summary>
    ''' The request is sent as an unwrapped GetZenriRenOnlineReportListByFiveDataID element. The
    ''' spelling is part of the contract and must stay exactly as written.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetZenriRenOnlineReportListByFiveDataID", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetZenriRenOnlineReportListByFiveDataIDRequestBody
    
    ''' <summary>
    ''' Starts with Body as Nothing. Assign a GetZenriRenOnlineReportListByFiveDataIDRequestBody
    ''' before sending.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetZenriRenOnlineReportListByFiveDataIDRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetZenriRenOnlineReportListByFiveDataIDRequestBody
    
    ''' <summary>
    ''' Written first and always present, even when 0, because default emission is left on for this
    ''' Integer.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Written second because of Order 1. When Nothing, the element is dropped and the request
    ''' carries only csn.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public fivedataId As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters match the member order. For example, New(4, Nothing) serializes to csn 4 alone,
    ''' while New(4, "f") adds fivedataId "f" after it.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal fivedataId As String)
        MyBase.New
        Me.csn = csn
        Me.fivedataId = fivedataId
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetZenriRenOnlineReportListByFiveDataIDResponse
    
    ''' <summary>
    ''' Reply wrapper for the report listing. Body receives the
    ''' GetZenriRenOnlineReportListByFiveDataIDResponse element, in the same tempuri.org namespace
    ''' as the request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetZenriRenOnlineReportListByFiveDataIDResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetZenriRenOnlineReportListByFiveDataIDResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the reply body reference as given, with no check for Nothing.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetZenriRenOnlineReportListByFiveDataIDResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

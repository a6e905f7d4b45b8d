
''' <summary>
''' Holds the SOAP message shapes for a set of service operations on oil OM samples, map additionals
''' (point, line and region) and an update log. Each operation gets a request or response wrapper
''' whose only content is a Body field, plus a separate body class that carries the operation's
''' parameters or its single String result. A caller fills a body through its constructor and wraps
''' it in the matching request. The message contract then writes that body as one element in the
''' namespace named in the attributes, and a reply is read back into the response wrapper's Body.
''' The classes are plain holders with public fields and share no state.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class UpdateOilOmSampleResponse
    
    ''' <summary>
    ''' Because the class sets IsWrapped:=false, no extra wrapper element is added, so this member's
    ''' Name becomes the outermost element in the SOAP body. Changing Name or Namespace changes what
    ''' the other side must match.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateOilOmSampleResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.UpdateOilOmSampleResponseBody
    
    ''' <summary>
    ''' Leaves Body as Nothing, so a wrapper built this way carries no result until Body is
    ''' assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the reference it is given rather than a copy, so later changes to that body object
    ''' show up in this wrapper too.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.UpdateOilOmSampleResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class UpdateOilOmSampleResponseBody
    
    ''' <summary>
    ''' EmitDefaultValue:=false means a Nothing result is left out of the XML instead of being
    ''' written as a nil element. When a message is read back, a missing element leaves this field
    ''' Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public UpdateOilOmSampleResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the result string as given, and Nothing is accepted; with Nothing the result element
    ''' is simply omitted on serialization.
    ''' </summary>
    Public Sub New(ByVal UpdateOilOmSampleResult As String)
        MyBase.New
        Me.UpdateOilOmSampleResult = UpdateOilOmSampleResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DeleteOilOmSampleRequest
    
    ''' <summary>
    ''' The element name is the operation name without any Request suffix. The response side uses
    ''' the same name with Response appended.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteOilOmSample", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.DeleteOilOmSampleRequestBody
    
    ''' <summary>
    ''' Body starts as Nothing here and must be set before the request carries any csn or ooStr.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The body is stored by reference, so building the body first and passing it here is the usual
    ''' order.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.DeleteOilOmSampleRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DeleteOilOmSampleRequestBody
    
    ''' <summary>
    ''' No EmitDefaultValue is set, so it stays true and the integer is always written. For example,
    ''' csn = 0 still produces an element holding 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Order:=1 places ooStr after csn in the body. With ooStr = Nothing, only the csn element is
    ''' sent because EmitDefaultValue is false.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public ooStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' For example, New DeleteOilOmSampleRequestBody(12, Nothing) gives a body that serializes as
    ''' just csn 12, with no ooStr element.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal ooStr As String)
        MyBase.New
        Me.csn = csn
        Me.ooStr = ooStr
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DeleteOilOmSampleResponse
    
    ''' <summary>
    ''' Names the reply element DeleteOilOmSampleResponse; IsWrapped:=false makes it the direct
    ''' child of the SOAP body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteOilOmSampleResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.DeleteOilOmSampleResponseBody
    
    ''' <summary>
    ''' Leaves Body as Nothing, so code reading the reply should not assume Body is set on a wrapper
    ''' built this way.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps an existing response body without copying it.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.DeleteOilOmSampleResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class InsertOilOmSampleRequest
    
    ''' <summary>
    ''' The insert request's body has the same two members in the same order as the delete request's
    ''' body, but it is sent under the InsertOilOmSample element name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="InsertOilOmSample", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.InsertOilOmSampleRequestBody
    
    ''' <summary>
    ''' Body is Nothing until assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the passed body by reference.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.InsertOilOmSampleRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class InsertOilOmSampleRequestBody
    
    ''' <summary>
    ''' Always serialized, including the value 0, since EmitDefaultValue is left at its default of
    ''' true.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted from the XML when Nothing; Order:=1 keeps it after csn whenever it is present.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public ooStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns both members in serialization order. New InsertOilOmSampleRequestBody(7, "") writes
    ''' csn 7 and an empty ooStr element, since an empty string is not Nothing.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal ooStr As String)
        MyBase.New
        Me.csn = csn
        Me.ooStr = ooStr
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class InsertOilOmSampleResponse
    
    ''' <summary>
    ''' The reply element name is InsertOilOmSampleResponse in the same namespace as the request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="InsertOilOmSampleResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.InsertOilOmSampleResponseBody
    
    ''' <summary>
    ''' Body remains Nothing here.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the body reference unchanged.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.InsertOilOmSampleResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class InsertOilOmSampleResponseBody
    
    ''' <summary>
    ''' A Nothing result is not written at all, so on the receiving side a missing element and a
    ''' Nothing value look the same.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public InsertOilOmSampleResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Accepts any string, Nothing included, without checks.
    ''' </summary>
    Public Sub New(ByVal InsertOilOmSampleResult As String)
        MyBase.New
        Me.InsertOilOmSampleResult = InsertOilOmSampleResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetUpdateLogRequest
    
    ''' <summary>
    ''' Sends the GetUpdateLog element as the only body content, because the contract is not
    ''' wrapped.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetUpdateLog", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetUpdateLogRequestBody
    
    ''' <summary>
    ''' Body is Nothing until set.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Holds the given request body by reference.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetUpdateLogRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetUpdateLogResponse
    
    ''' <summary>
    ''' The reply element is GetUpdateLogResponse; its content is defined by the body type
    ''' referenced here.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetUpdateLogResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetUpdateLogResponseBody
    
    ''' <summary>
    ''' Leaves Body as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given response body as is.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetUpdateLogResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class UpdateMapAddtionalsPointRequest
    
    ''' <summary>
    ''' The request element carries the operation name as spelled here, UpdateMapAddtionalsPoint,
    ''' and the receiver matches on that exact name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateMapAddtionalsPoint", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.UpdateMapAddtionalsPointRequestBody
    
    ''' <summary>
    ''' Body is Nothing until assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the passed body by reference.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.UpdateMapAddtionalsPointRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class UpdateMapAddtionalsPointRequestBody
    
    ''' <summary>
    ''' Written even when 0, because EmitDefaultValue stays true for this integer.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Dropped from the XML when Nothing; Order:=1 places it between csn and isTidLogin.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public mmlStr As String
    
    ''' <summary>
    ''' The Boolean has no EmitDefaultValue setting, so False is still written; the element order is
    ''' csn, mmlStr, isTidLogin.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' For example, New UpdateMapAddtionalsPointRequestBody(3, Nothing, False) writes csn 3 and
    ''' isTidLogin False, with no mmlStr element.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.csn = csn
        Me.mmlStr = mmlStr
        Me.isTidLogin = isTidLogin
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class UpdateMapAddtionalsPointResponse
    
    ''' <summary>
    ''' The reply element is UpdateMapAddtionalsPointResponse, the direct child of the SOAP body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateMapAddtionalsPointResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.UpdateMapAddtionalsPointResponseBody
    
    ''' <summary>
    ''' Leaves Body as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the body reference without copying.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.UpdateMapAddtionalsPointResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class UpdateMapAddtionalsPointResponseBody
    
    ''' <summary>
    ''' A Nothing result is omitted on serialization and stays Nothing on deserialization.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public UpdateMapAddtionalsPointResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes the result string as given, with no validation.
    ''' </summary>
    Public Sub New(ByVal UpdateMapAddtionalsPointResult As String)
        MyBase.New
        Me.UpdateMapAddtionalsPointResult = UpdateMapAddtionalsPointResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class UpdateMapAddtionalsLineRequest
    
    ''' <summary>
    ''' The line request uses its own element name but the same unwrapped layout as the point
    ''' request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateMapAddtionalsLine", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.UpdateMapAddtionalsLineRequestBody
    
    ''' <summary>
    ''' Body stays Nothing here.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Holds the passed body by reference.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.UpdateMapAddtionalsLineRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class UpdateMapAddtionalsLineRequestBody
    
    ''' <summary>
    ''' Always written, even when 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' This member is named mmlZipStr rather than mmlStr, so its XML element name differs from the
    ''' point and region bodies. It is omitted when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public mmlZipStr As String
    
    ''' <summary>
    ''' False is written rather than omitted; Order:=2 keeps it last.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow the serialization order. (5, "x", True) writes csn 5, mmlZipStr "x" and
    ''' isTidLogin True, in that order.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal mmlZipStr As String, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.csn = csn
        Me.mmlZipStr = mmlZipStr
        Me.isTidLogin = isTidLogin
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class UpdateMapAddtionalsLineResponseBody
    
    ''' <summary>
    ''' Left out of the XML when Nothing, so a reader gets Nothing back for a missing element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public UpdateMapAddtionalsLineResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the result string unchanged.
    ''' </summary>
    Public Sub New(ByVal UpdateMapAddtionalsLineResult As String)
        MyBase.New
        Me.UpdateMapAddtionalsLineResult = UpdateMapAddtionalsLineResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class UpdateMapAddtionalsRegionRequest
    
    ''' <summary>
    ''' The element name is UpdateMapAddtionalsRegion; IsWrapped:=false makes it the outermost body
    ''' element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateMapAddtionalsRegion", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.UpdateMapAddtionalsRegionRequestBody
    
    ''' <summary>
    ''' Body is Nothing until assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the given body by reference.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.UpdateMapAddtionalsRegionRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class UpdateMapAddtionalsRegionRequestBody
    
    ''' <summary>
    ''' Serialized first and always present, including the value 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Named mmlStr, like the point body; omitted when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public mmlStr As String
    
    ''' <summary>
    ''' Always written, so a receiver sees False explicitly rather than a missing element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Same member layout as the point request body. (0, Nothing, False) still writes the csn and
    ''' isTidLogin elements.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.csn = csn
        Me.mmlStr = mmlStr
        Me.isTidLogin = isTidLogin
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class UpdateMapAddtionalsRegionResponse
    
    ''' <summary>
    ''' The reply element is UpdateMapAddtionalsRegionResponse in the same namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateMapAddtionalsRegionResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.UpdateMapAddtionalsRegionResponseBody
    
    ''' <summary>
    ''' Leaves Body as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the body reference as given.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.UpdateMapAddtionalsRegionResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class UpdateMapAddtionalsRegionResponseBody
    
    ''' <summary>
    ''' Omitted when Nothing because EmitDefaultValue is false.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public UpdateMapAddtionalsRegionResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Accepts any string, Nothing included.
    ''' </summary>
    Public Sub New(ByVal UpdateMapAddtionalsRegionResult As String)
        MyBase.New
        Me.UpdateMapAddtionalsRegionResult = UpdateMapAddtionalsRegionResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class AddMapAddtionalsPointRequest
    
    ''' <summary>
    ''' The add-point request sends AddMapAddtionalsPoint as the sole body element, with the same
    ''' member layout as the update-point request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddMapAddtionalsPoint", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.AddMapAddtionalsPointRequestBody
    
    ''' <summary>
    ''' Body is Nothing until assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Holds the passed body by reference.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.AddMapAddtionalsPointRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AddMapAddtionalsPointRequestBody
    
    ''' <summary>
    ''' Always written, including 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted when Nothing; when present it sits between csn and isTidLogin.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public mmlStr As String
    
    ''' <summary>
    ''' Written for both True and False, since EmitDefaultValue stays true.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' For example, (9, "a", True) serializes as csn 9, mmlStr "a", isTidLogin True.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.csn = csn
        Me.mmlStr = mmlStr
        Me.isTidLogin = isTidLogin
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class AddMapAddtionalsPointResponse
    
    ''' <summary>
    ''' The reply element is AddMapAddtionalsPointResponse, not wrapped further.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddMapAddtionalsPointResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.AddMapAddtionalsPointResponseBody
    
    ''' <summary>
    ''' Leaves Body as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the body without copying.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.AddMapAddtionalsPointResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AddMapAddtionalsPointResponseBody
    
    ''' <summary>
    ''' A Nothing result produces no element, and a missing element reads back as Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public AddMapAddtionalsPointResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes the string as is.
    ''' </summary>
    Public Sub New(ByVal AddMapAddtionalsPointResult As String)
        MyBase.New
        Me.AddMapAddtionalsPointResult = AddMapAddtionalsPointResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class AddMapAddtionalsLineRequest
    
    ''' <summary>
    ''' The add-line request uses the AddMapAddtionalsLine element name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddMapAddtionalsLine", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.AddMapAddtionalsLineRequestBody
    
    ''' <summary>
    ''' Body is Nothing until set.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the given body by reference.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.AddMapAddtionalsLineRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AddMapAddtionalsLineRequestBody
    
    ''' <summary>
    ''' Always serialized, 0 included.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' As in the update-line body, the member is mmlZipStr, not mmlStr; it is omitted when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public mmlZipStr As String
    
    ''' <summary>
    ''' Always written; Order:=2 places it after mmlZipStr.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Fields are set in serialization order. (1, Nothing, True) writes csn 1 and isTidLogin True
    ''' only.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal mmlZipStr As String, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.csn = csn
        Me.mmlZipStr = mmlZipStr
        Me.isTidLogin = isTidLogin
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class AddMapAddtionalsLineResponse
    
    ''' <summary>
    ''' The reply element is AddMapAddtionalsLineResponse.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddMapAddtionalsLineResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.AddMapAddtionalsLineResponseBody
    
    ''' <summary>
    ''' Leaves Body as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the body reference unchanged.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.AddMapAddtionalsLineResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AddMapAddtionalsLineResponseBody
    
    ''' <summary>
    ''' Omitted from the XML when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public AddMapAddtionalsLineResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Accepts any string without checks.
    ''' </summary>
    Public Sub New(ByVal AddMapAddtionalsLineResult As String)
        MyBase.New
        Me.AddMapAddtionalsLineResult = AddMapAddtionalsLineResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class AddMapAddtionalsRegionRequest
    
    ''' <summary>
    ''' The add-region request uses the AddMapAddtionalsRegion element name and the same unwrapped
    ''' layout as the other requests.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddMapAddtionalsRegion", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.AddMapAddtionalsRegionRequestBody
    
    ''' <summary>
    ''' Body is Nothing until assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Holds the passed body by reference.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.AddMapAddtionalsRegionRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AddMapAddtionalsRegionResponseBody
    
    ''' <summary>
    ''' When Nothing, no element is written, and a reply without this element leaves the field
    ''' Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public AddMapAddtionalsRegionResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the result string as given; Nothing is allowed.
    ''' </summary>
    Public Sub New(ByVal AddMapAddtionalsRegionResult As String)
        MyBase.New
        Me.AddMapAddtionalsRegionResult = AddMapAddtionalsRegionResult
    End Sub
End Class

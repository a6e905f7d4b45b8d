Option Strict On
Option Explicit On


''' <summary>
''' Payload of the TransOrdersEnd request, written by the data contract serializer in the same XML
''' namespace as the message element that carries it. Members go out in ascending Order, so csn
''' always comes before tangCiListStr.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TransOrdersEndRequestBody
    
    ''' <summary>
    ''' Has no EmitDefaultValue setting, so this element is always written, even when the value is
    ''' 0. A receiver therefore cannot tell an unset csn from an explicit 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' EmitDefaultValue false means a Nothing value drops the element from the XML entirely. An
    ''' empty string is not a default value, so "" still produces an empty element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tangCiListStr As String
    
    ''' <summary>
    ''' Leaves csn at 0 and tangCiListStr at Nothing. Sending such an instance produces only the csn
    ''' element, with value 0.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies both arguments straight into the fields without any checks. A Nothing list string is
    ''' kept and later omitted on the wire.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tangCiListStr As String)
        MyBase.New
        ' Me. is required because each parameter has the same name as its field. Without it, the
        ' assignment would write the parameter back to itself and leave the field unset.
        Me.csn = csn
        Me.tangCiListStr = tangCiListStr
    End Sub
End Class

''' <summary>
''' Unwrapped message contract for the TransOrdersEnd reply: with IsWrapped false, no extra wrapper
''' element is added, so Body maps directly to the single element under the SOAP body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TransOrdersEndResponse
    
    ''' <summary>
    ''' The Name and Namespace here must match the element the service returns, because that is how
    ''' the reply element is matched to this member. Changing either would leave the reply unread
    ''' into Body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TransOrdersEndResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TransOrdersEndResponseBody
    
    ''' <summary>
    ''' Body starts as Nothing until the reply is read into it or a caller assigns it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given body object as is, without copying it or checking it for Nothing.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TransOrdersEndResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the single string result read from inside the TransOrdersEndResponse element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TransOrdersEndResponseBody
    
    ''' <summary>
    ''' With EmitDefaultValue false, a Nothing result is not written when serializing. When the
    ''' reply carries no such element, the field keeps its default of Nothing, so callers should
    ''' test for Nothing before using it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TransOrdersEndResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Mainly useful for building a reply object by hand, for example in tests. It assigns the
    ''' string unchanged.
    ''' </summary>
    Public Sub New(ByVal TransOrdersEndResult As String)
        MyBase.New
        Me.TransOrdersEndResult = TransOrdersEndResult
    End Sub
End Class

''' <summary>
''' Request envelope for TransOrdersCancel. It follows the same unwrapped layout as the other
''' request messages here: the body element sits directly under the SOAP body, with no operation
''' wrapper around it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TransOrdersCancelRequest
    
    ''' <summary>
    ''' The element name TransOrdersCancel is what the service sees as the request body. It must
    ''' stay in step with the name the service expects for this operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TransOrdersCancel", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TransOrdersCancelRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps a reference to the supplied body. Populating its fields later still affects what is
    ''' sent.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TransOrdersCancelRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Same shape as the TransOrdersEnd payload: csn first, then tangCiListStr. It is a separate type
''' because each operation's body is bound to its own element name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TransOrdersCancelRequestBody
    
    ''' <summary>
    ''' Always serialized, including a value of 0, because the default EmitDefaultValue of true
    ''' applies.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Written second. It is omitted when Nothing, so a call built with the parameterless
    ''' constructor sends no list at all rather than an empty one.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tangCiListStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Fills both members in their wire order. No validation is done, so any Integer, including
    ''' negatives, is passed through.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tangCiListStr As String)
        MyBase.New
        Me.csn = csn
        Me.tangCiListStr = tangCiListStr
    End Sub
End Class

''' <summary>
''' Reply envelope for TransOrdersCancel. Body binds to the TransOrdersCancelResponse element in the
''' shared namespace.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TransOrdersCancelResponse
    
    ''' <summary>
    ''' Unwrapped, so this member is the whole body content. If the element name sent back differs,
    ''' Body is left unset.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TransOrdersCancelResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TransOrdersCancelResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps an existing body object by reference, for example when building a reply object in
    ''' code.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TransOrdersCancelResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Carries the cancel result as one string, exactly as the service sent it. No parsing happens
''' here.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TransOrdersCancelResponseBody
    
    ''' <summary>
    ''' Nothing means either that the service sent no result element or that it sent one the
    ''' serializer did not match. Callers cannot distinguish the two cases from this field alone.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TransOrdersCancelResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the string unchanged. Passing Nothing produces an instance that serializes with no
    ''' result element.
    ''' </summary>
    Public Sub New(ByVal TransOrdersCancelResult As String)
        MyBase.New
        Me.TransOrdersCancelResult = TransOrdersCancelResult
    End Sub
End Class

''' <summary>
''' Reply envelope for TransOrdersQueryByDateRoad, laid out like the other replies: one unwrapped
''' body element holding a string result.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TransOrdersQueryByDateRoadResponse
    
    ''' <summary>
    ''' Bound by the element name TransOrdersQueryByDateRoadResponse and the shared namespace. Both
    ''' must stay exactly as the service writes them.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TransOrdersQueryByDateRoadResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TransOrdersQueryByDateRoadResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Holds the given body reference directly.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TransOrdersQueryByDateRoadResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The query result arrives as a single string field. Any structure inside that string has to be
''' interpreted by the caller.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TransOrdersQueryByDateRoadResponseBody
    
    ''' <summary>
    ''' Stays Nothing when the element is absent from the reply, because EmitDefaultValue false lets
    ''' the service leave it out.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TransOrdersQueryByDateRoadResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Simple assignment. No trimming or checks are done on the text.
    ''' </summary>
    Public Sub New(ByVal TransOrdersQueryByDateRoadResult As String)
        MyBase.New
        Me.TransOrdersQueryByDateRoadResult = TransOrdersQueryByDateRoadResult
    End Sub
End Class

''' <summary>
''' Request envelope for TransOrdersVehicleState, whose body carries only csn.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TransOrdersVehicleStateRequest
    
    ''' <summary>
    ''' The body element name TransOrdersVehicleState identifies the operation payload inside the
    ''' SOAP body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TransOrdersVehicleState", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TransOrdersVehicleStateRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the body reference so the payload is read from it when the message is written.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TransOrdersVehicleStateRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Smallest payload here: one integer member and nothing else.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TransOrdersVehicleStateRequestBody
    
    ''' <summary>
    ''' Written at Order 0 and never omitted, so a request built with the parameterless constructor
    ''' still sends csn with value 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the only member. Any Integer value is accepted.
    ''' </summary>
    Public Sub New(ByVal csn As Integer)
        MyBase.New
        Me.csn = csn
    End Sub
End Class

''' <summary>
''' Reply envelope for TransOrdersVehicleState, with the same single-element unwrapped layout as the
''' other replies.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TransOrdersVehicleStateResponse
    
    ''' <summary>
    ''' Matched by the element name TransOrdersVehicleStateResponse in the shared namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TransOrdersVehicleStateResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TransOrdersVehicleStateResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the supplied body object by reference.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TransOrdersVehicleStateResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Returns the vehicle state call's outcome as plain text in one field.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TransOrdersVehicleStateResponseBody
    
    ''' <summary>
    ''' Nothing when the reply omits the element. Guard against that before reading it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TransOrdersVehicleStateResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the text as given.
    ''' </summary>
    Public Sub New(ByVal TransOrdersVehicleStateResult As String)
        MyBase.New
        Me.TransOrdersVehicleStateResult = TransOrdersVehicleStateResult
    End Sub
End Class

''' <summary>
''' Request envelope for HistoryRoadinfoByRoadName. The body goes unwrapped under the SOAP body
''' element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class HistoryRoadinfoByRoadNameRequest
    
    ''' <summary>
    ''' The element name must match what the service expects for this operation, or the request body
    ''' will not be recognised as this call.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="HistoryRoadinfoByRoadName", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.HistoryRoadinfoByRoadNameRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' References the supplied body without copying it.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.HistoryRoadinfoByRoadNameRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Three-member payload written in Order 0 to 2: csn, roadName, sortRule. The two integers are
''' always present, while roadName can drop out.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HistoryRoadinfoByRoadNameRequestBody
    
    ''' <summary>
    ''' Always emitted, including 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Left out of the XML when Nothing. For example, csn 5, roadName Nothing and sortRule 1
    ''' serialize as just the csn and sortRule elements.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public roadName As String
    
    ''' <summary>
    ''' An Integer with no EmitDefaultValue setting, so a sortRule of 0 is still sent explicitly
    ''' rather than omitted.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public sortRule As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns in the same order the members are serialized. No range checks apply to sortRule.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal roadName As String, ByVal sortRule As Integer)
        MyBase.New
        Me.csn = csn
        Me.roadName = roadName
        Me.sortRule = sortRule
    End Sub
End Class

''' <summary>
''' Reply envelope for HistoryRoadinfoByRoadName, bound to the element named
''' HistoryRoadinfoByRoadNameResponse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class HistoryRoadinfoByRoadNameResponse
    
    ''' <summary>
    ''' Element name and namespace must mirror the service reply for Body to be filled.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="HistoryRoadinfoByRoadNameResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.HistoryRoadinfoByRoadNameResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Holds the given body reference.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.HistoryRoadinfoByRoadNameResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Contains the road-name lookup result as one string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HistoryRoadinfoByRoadNameResponseBody
    
    ''' <summary>
    ''' Omitted when Nothing on write. Left as Nothing on read when the reply has no such element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public HistoryRoadinfoByRoadNameResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Plain assignment of the result text.
    ''' </summary>
    Public Sub New(ByVal HistoryRoadinfoByRoadNameResult As String)
        MyBase.New
        Me.HistoryRoadinfoByRoadNameResult = HistoryRoadinfoByRoadNameResult
    End Sub
End Class

''' <summary>
''' Request envelope for HistoryRoadinfoByDepDest, using the same unwrapped pattern as the other
''' requests.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class HistoryRoadinfoByDepDestRequest
    
    ''' <summary>
    ''' The element named HistoryRoadinfoByDepDest carries the payload directly under the SOAP body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="HistoryRoadinfoByDepDest", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.HistoryRoadinfoByDepDestRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the body reference for later serialization.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.HistoryRoadinfoByDepDestRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Four members in fixed wire order: csn, departure, destination, sortRule. Reordering the Order
''' values changes the XML sequence the serializer produces and expects.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HistoryRoadinfoByDepDestRequestBody
    
    ''' <summary>
    ''' Always written, including 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted when Nothing. An empty string still sends an empty element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public departure As String
    
    ''' <summary>
    ''' Also omitted when Nothing. Departure and destination are therefore independent: either one
    ''' can be absent while the other is sent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public destination As String
    
    ''' <summary>
    ''' Always written, even when it is 0, since EmitDefaultValue is left at its default.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public sortRule As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies all four values positionally. Swapping the departure and destination arguments would
    ''' silently swap them on the wire, because both are strings.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal departure As String, ByVal destination As String, ByVal sortRule As Integer)
        MyBase.New
        Me.csn = csn
        Me.departure = departure
        Me.destination = destination
        Me.sortRule = sortRule
    End Sub
End Class

''' <summary>
''' Reply envelope for HistoryRoadinfoByDepDest.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class HistoryRoadinfoByDepDestResponse
    
    ''' <summary>
    ''' Bound to the element named HistoryRoadinfoByDepDestResponse in the shared namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="HistoryRoadinfoByDepDestResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.HistoryRoadinfoByDepDestResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the supplied body by reference.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.HistoryRoadinfoByDepDestResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the departure and destination lookup result as a single string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HistoryRoadinfoByDepDestResponseBody
    
    ''' <summary>
    ''' Nothing when the service sends no result element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public HistoryRoadinfoByDepDestResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given text without change.
    ''' </summary>
    Public Sub New(ByVal HistoryRoadinfoByDepDestResult As String)
        MyBase.New
        Me.HistoryRoadinfoByDepDestResult = HistoryRoadinfoByDepDestResult
    End Sub
End Class

''' <summary>
''' Request envelope for HistoryRoadinfoListNoData, whose element name HistoryRoadinfoListNoData
''' goes directly under the SOAP body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class HistoryRoadinfoListNoDataRequest
    
    ''' <summary>
    ''' The payload element name must match the operation name the service expects.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="HistoryRoadinfoListNoData", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.HistoryRoadinfoListNoDataRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' References the supplied body object.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.HistoryRoadinfoListNoDataRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Four members in wire order: csn, departureName, destinationsName, vt. The field names differ
''' from the ByDepDest payload, so the XML element names differ too.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HistoryRoadinfoListNoDataRequestBody
    
    ''' <summary>
    ''' Always emitted, including 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Dropped from the XML when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public departureName As String
    
    ''' <summary>
    ''' Dropped when Nothing. Note the plural spelling, which is part of the element name on the
    ''' wire.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public destinationsName As String
    
    ''' <summary>
    ''' Written last, at Order 3, and always present because it is an Integer without
    ''' EmitDefaultValue false.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public vt As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the four members positionally without validation.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal departureName As String, ByVal destinationsName As String, ByVal vt As Integer)
        MyBase.New
        Me.csn = csn
        Me.departureName = departureName
        Me.destinationsName = destinationsName
        Me.vt = vt
    End Sub
End Class

''' <summary>
''' Reply envelope for HistoryRoadinfoListNoData.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class HistoryRoadinfoListNoDataResponse
    
    ''' <summary>
    ''' Matched by the element name HistoryRoadinfoListNoDataResponse.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="HistoryRoadinfoListNoDataResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.HistoryRoadinfoListNoDataResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the body reference.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.HistoryRoadinfoListNoDataResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Carries the list result as one string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HistoryRoadinfoListNoDataResponseBody
    
    ''' <summary>
    ''' Stays Nothing if the reply lacks this element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public HistoryRoadinfoListNoDataResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the result text unchanged.
    ''' </summary>
    Public Sub New(ByVal HistoryRoadinfoListNoDataResult As String)
        MyBase.New
        Me.HistoryRoadinfoListNoDataResult = HistoryRoadinfoListNoDataResult
    End Sub
End Class

''' <summary>
''' Request envelope for HistoryRoadinfoBySn. Its body holds two integers.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class HistoryRoadinfoBySnRequest
    
    ''' <summary>
    ''' The payload travels as the element HistoryRoadinfoBySn under the SOAP body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="HistoryRoadinfoBySn", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.HistoryRoadinfoBySnRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Holds the given body by reference.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.HistoryRoadinfoBySnRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Two integer members. Because neither can be omitted, every request sends both elements, even
''' when both are 0.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HistoryRoadinfoBySnRequestBody
    
    ''' <summary>
    ''' Written first, at Order 0, and never omitted.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Written second, at Order 1, and never omitted.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public sn As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies both integers. A request built with the parameterless constructor instead sends 0 for
    ''' each.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal sn As Integer)
        MyBase.New
        Me.csn = csn
        Me.sn = sn
    End Sub
End Class

''' <summary>
''' Reply envelope for HistoryRoadinfoBySn.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class HistoryRoadinfoBySnResponse
    
    ''' <summary>
    ''' Bound to the element name HistoryRoadinfoBySnResponse in the shared namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="HistoryRoadinfoBySnResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.HistoryRoadinfoBySnResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the supplied body reference.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.HistoryRoadinfoBySnResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Returns the lookup result as text in a single field.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HistoryRoadinfoBySnResponseBody
    
    ''' <summary>
    ''' Nothing when the reply does not include it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public HistoryRoadinfoBySnResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the text as given.
    ''' </summary>
    Public Sub New(ByVal HistoryRoadinfoBySnResult As String)
        MyBase.New
        Me.HistoryRoadinfoBySnResult = HistoryRoadinfoBySnResult
    End Sub
End Class

''' <summary>
''' Request envelope for HistoryRoadinfoDeleteBySn. Its payload has the same two-integer shape as
''' the BySn lookup but is bound to a different element name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class HistoryRoadinfoDeleteBySnRequest
    
    ''' <summary>
    ''' The element name HistoryRoadinfoDeleteBySn is what distinguishes this request body from the
    ''' BySn lookup on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="HistoryRoadinfoDeleteBySn", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.HistoryRoadinfoDeleteBySnRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the body object by reference.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.HistoryRoadinfoDeleteBySnRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' csn and sn in that order, both always serialized. Sending 0 for either is explicit, never an
''' omission.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HistoryRoadinfoDeleteBySnRequestBody
    
    ''' <summary>
    ''' Order 0. Always written.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Order 1. Always written.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public sn As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns both values with no checks.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal sn As Integer)
        MyBase.New
        Me.csn = csn
        Me.sn = sn
    End Sub
End Class

''' <summary>
''' Reply envelope for HistoryRoadinfoDeleteBySn.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class HistoryRoadinfoDeleteBySnResponse
    
    ''' <summary>
    ''' Matched by the element name HistoryRoadinfoDeleteBySnResponse.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="HistoryRoadinfoDeleteBySnResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.HistoryRoadinfoDeleteBySnResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Holds the given body reference.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.HistoryRoadinfoDeleteBySnResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Reports the delete call's outcome as a single string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HistoryRoadinfoDeleteBySnResponseBody
    
    ''' <summary>
    ''' Nothing if the reply carries no result element. Check before reading.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public HistoryRoadinfoDeleteBySnResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the result text unchanged.
    ''' </summary>
    Public Sub New(ByVal HistoryRoadinfoDeleteBySnResult As String)
        MyBase.New
        Me.HistoryRoadinfoDeleteBySnResult = HistoryRoadinfoDeleteBySnResult
    End Sub
End Class

''' <summary>
''' Request envelope for HistoryRoadinfoQueryAdviseByDepDes, sent unwrapped under the SOAP body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class HistoryRoadinfoQueryAdviseByDepDesRequest
    
    ''' <summary>
    ''' The body element name must keep the exact spelling HistoryRoadinfoQueryAdviseByDepDes, which
    ''' differs from the ByDepDest operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="HistoryRoadinfoQueryAdviseByDepDes", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseByDepDesRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' References the supplied body.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseByDepDesRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Three members: csn, departureName, destinationsName. Unlike ListNoData, there is no trailing
''' integer.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HistoryRoadinfoQueryAdviseByDepDesRequestBody
    
    ''' <summary>
    ''' Always emitted, including 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public departureName As String
    
    ''' <summary>
    ''' Omitted when Nothing. With both names Nothing, only csn is sent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public destinationsName As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns in wire order. The two string arguments are easy to swap, since both are strings.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal departureName As String, ByVal destinationsName As String)
        MyBase.New
        Me.csn = csn
        Me.departureName = departureName
        Me.destinationsName = destinationsName
    End Sub
End Class

''' <summary>
''' Reply envelope for HistoryRoadinfoQueryAdviseByDepDes.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class HistoryRoadinfoQueryAdviseByDepDesResponse
    
    ''' <summary>
    ''' Bound to the element named HistoryRoadinfoQueryAdviseByDepDesResponse.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="HistoryRoadinfoQueryAdviseByDepDesResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseByDepDesResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the body by reference.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseByDepDesResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Carries the advice query result as one string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HistoryRoadinfoQueryAdviseByDepDesResponseBody
    
    ''' <summary>
    ''' Nothing when the element is missing from the reply.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public HistoryRoadinfoQueryAdviseByDepDesResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the text as given.
    ''' </summary>
    Public Sub New(ByVal HistoryRoadinfoQueryAdviseByDepDesResult As String)
        MyBase.New
        Me.HistoryRoadinfoQueryAdviseByDepDesResult = HistoryRoadinfoQueryAdviseByDepDesResult
    End Sub
End Class

''' <summary>
''' Request envelope for HistoryRoadinfoQueryAdviseForZenriRen.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class HistoryRoadinfoQueryAdviseForZenriRenRequest
    
    ''' <summary>
    ''' Its element name HistoryRoadinfoQueryAdviseForZenriRen must match the service operation
    ''' exactly, including case.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="HistoryRoadinfoQueryAdviseForZenriRen", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseForZenriRenRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the supplied body reference.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseForZenriRenRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Same three leading members as the QueryAdviseByDepDes payload, plus categoryType at Order 3.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HistoryRoadinfoQueryAdviseForZenriRenRequestBody
    
    ''' <summary>
    ''' Always emitted, including 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public departureName As String
    
    ''' <summary>
    ''' Omitted when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public destinationsName As String
    
    ''' <summary>
    ''' Always sent, so a categoryType of 0 reaches the service as an explicit value.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public categoryType As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies all four arguments in wire order without range checks.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal departureName As String, ByVal destinationsName As String, ByVal categoryType As Integer)
        MyBase.New
        Me.csn = csn
        Me.departureName = departureName
        Me.destinationsName = destinationsName
        Me.categoryType = categoryType
    End Sub
End Class

''' <summary>
''' Reply envelope for HistoryRoadinfoQueryAdviseForZenriRen.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class HistoryRoadinfoQueryAdviseForZenriRenResponse
    
    ''' <summary>
    ''' Matched by the element name HistoryRoadinfoQueryAdviseForZenriRenResponse in the shared
    ''' namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="HistoryRoadinfoQueryAdviseForZenriRenResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseForZenriRenResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Holds the supplied body reference.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.HistoryRoadinfoQueryAdviseForZenriRenResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Returns the result of this advice query as a single string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HistoryRoadinfoQueryAdviseForZenriRenResponseBody
    
    ''' <summary>
    ''' Left as Nothing when the reply omits it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public HistoryRoadinfoQueryAdviseForZenriRenResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the text unchanged.
    ''' </summary>
    Public Sub New(ByVal HistoryRoadinfoQueryAdviseForZenriRenResult As String)
        MyBase.New
        Me.HistoryRoadinfoQueryAdviseForZenriRenResult = HistoryRoadinfoQueryAdviseForZenriRenResult
    End Sub
End Class

''' <summary>
''' Request envelope for HistoryRoadinfoUpdateIsBest, with its body unwrapped under the SOAP body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class HistoryRoadinfoUpdateIsBestRequest
    
    ''' <summary>
    ''' The element name HistoryRoadinfoUpdateIsBest identifies this update payload to the service.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="HistoryRoadinfoUpdateIsBest", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.HistoryRoadinfoUpdateIsBestRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the body by reference, so later changes to its fields are what gets sent.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.HistoryRoadinfoUpdateIsBestRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Three integers in wire order: csn, roadSn, isBest. Every one is always serialized.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HistoryRoadinfoUpdateIsBestRequestBody
    
    ''' <summary>
    ''' Order 0. Sent even when 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Order 1. Sent even when 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public roadSn As Integer
    
    ''' <summary>
    ''' Declared as Integer rather than Boolean, so any Integer passes through unchanged. The code
    ''' here does not restrict it to particular values.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public isBest As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the three integers positionally. Mixing up roadSn and isBest would not be caught,
    ''' since both have the same type.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal roadSn As Integer, ByVal isBest As Integer)
        MyBase.New
        Me.csn = csn
        Me.roadSn = roadSn
        Me.isBest = isBest
    End Sub
End Class

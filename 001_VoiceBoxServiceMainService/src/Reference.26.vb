' Message contract and data contract types for a SOAP service. The service's operations send a
' command aimed at a list of targets, and each reply carries one string result. Each operation
' pairs a request class with a response class. Both are unwrapped message contracts, so the single
' Body field is written as the whole SOAP body element. That element is named after the operation
' for requests and after the operation plus Response for replies. The Body classes are data
' contracts whose fields go on the wire in their Order sequence. Every request body here starts
' with csn, tidList and cmdSrc at Order 0 to 2, followed by settings for that operation. Every
' response body here holds one string. To make a call, build a body, wrap it in the request class,
' and read the reply from the Body of the response class.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.ServiceModel


''' <summary>
''' Reply wrapper for the CmdCut operation. With IsWrapped false, WCF adds no element of its own, so
''' the body member's element name alone must match the reply. DebuggerStepThrough makes the
''' debugger step over these members. EditorBrowsable Advanced can hide the type from IntelliSense
''' lists.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdCutResponse
    
    ''' <summary>
    ''' The element name and namespace must match the reply exactly; if they differ, the reply body
    ''' is not mapped to this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdCutResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdCutResponseBody
    
    ''' <summary>
    ''' Leaves Body as Nothing until it is assigned, so code reading the reply should check Body
    ''' before using it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given body reference as is, without validating it; passing Nothing gives a
    ''' wrapper with no body content.
    ''' </summary>
    Public Sub New(ByVal Body As CmdCutResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Payload of the CmdCut reply. Its data contract namespace is the same as the wrapper's body
''' member, so the result element sits in the same XML namespace as its parent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class CmdCutResponseBody
    
    ''' <summary>
    ''' With EmitDefaultValue false, a Nothing result is left out of the XML instead of being
    ''' written as a nil element. When reading, a missing element leaves this field Nothing, so test
    ''' for Nothing before using the string.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdCutResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameter has the same name as the field and shadows it, so Me. is needed to assign the
    ''' field rather than the parameter to itself.
    ''' </summary>
    Public Sub New(ByVal CmdCutResult As String)
        MyBase.New
        Me.CmdCutResult = CmdCutResult
    End Sub
End Class

''' <summary>
''' Request wrapper for CmdOverSpeed. Its body element has the bare operation name, while the
''' matching reply element adds the Response suffix.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdOverSpeedRequest
    
    ''' <summary>
    ''' This is the only body part, at Order 0. Order would only matter if more body members were
    ''' added.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdOverSpeed", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdOverSpeedRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' No field of the body is checked here, so whatever values the caller set reach the message
    ''' unchanged.
    ''' </summary>
    Public Sub New(ByVal Body As CmdOverSpeedRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request payload. The shared fields come first at Order 0 to 2, then speed and continueTime at 3
''' and 4.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class CmdOverSpeedRequestBody
    
    ''' <summary>
    ''' An Integer without EmitDefaultValue false is always written, so an unset csn goes out as 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' A single string, not a collection. A Nothing value drops the element from the message
    ''' entirely.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    ''' <summary>
    ''' Typed as EnumUserLoginMode rather than Integer, so under Option Strict a numeric value needs
    ''' an explicit conversion before it can be stored here.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public cmdSrc As EnumUserLoginMode
    
    ''' <summary>
    ''' Always transmitted, so the receiver cannot tell an unset speed from an explicit 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public speed As Integer
    
    ''' <summary>
    ''' Follows the same rule as speed: if continueTime is never assigned, it is sent as 0. No unit
    ''' is fixed by this class.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public continueTime As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The argument order follows the Order values, so positional calls line up with the wire
    ''' order. For example, New CmdOverSpeedRequestBody(1, list, mode, 80, 10) sets csn 1, speed 80
    ''' and continueTime 10.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal speed As Integer, ByVal continueTime As Integer)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.speed = speed
        Me.continueTime = continueTime
    End Sub
End Class

''' <summary>
''' Reply wrapper for CmdOverSpeed. Read the result through Body.CmdOverSpeedResult after checking
''' that Body is not Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdOverSpeedResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdOverSpeedResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdOverSpeedResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdOverSpeedResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Payload of the CmdOverSpeed reply, shaped like every other response body here: one optional
''' string at Order 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class CmdOverSpeedResponseBody
    
    ''' <summary>
    ''' Nothing here means the reply had no result element, which is a different case from a
    ''' returned string.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdOverSpeedResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CmdOverSpeedResult As String)
        MyBase.New
        Me.CmdOverSpeedResult = CmdOverSpeedResult
    End Sub
End Class

''' <summary>
''' Request wrapper for CmdTimeInterval. Its body is the largest in this group, with nine ordered
''' fields.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdTimeIntervalRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdTimeInterval", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdTimeIntervalRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdTimeIntervalRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Six Integer settings follow the shared fields. None has EmitDefaultValue false, so each one is
''' always transmitted and a zero is sent explicitly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class CmdTimeIntervalRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public cmdSrc As EnumUserLoginMode
    
    ''' <summary>
    ''' Changing any Order value here would reorder the XML. The serializer writes members in Order
    ''' sequence and expects them back in that sequence.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public powerOnInterval As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public powerOffInterval As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
    Public heartInterval As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
    Public driverNotLoginInterval As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
    Public emergencyInterval As Integer
    
    ''' <summary>
    ''' Last member, at Order 8. It is an independent Integer, and nothing in this class ties its
    ''' value to tidList or the intervals.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
    Public batchNum As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The nine positional arguments are in wire order. Six of them are adjacent Integers, so
    ''' swapping two, such as powerOffInterval and heartInterval, still compiles. Named arguments
    ''' avoid that mistake.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal powerOnInterval As Integer, ByVal powerOffInterval As Integer, ByVal heartInterval As Integer, ByVal driverNotLoginInterval As Integer, ByVal emergencyInterval As Integer, ByVal batchNum As Integer)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.powerOnInterval = powerOnInterval
        Me.powerOffInterval = powerOffInterval
        Me.heartInterval = heartInterval
        Me.driverNotLoginInterval = driverNotLoginInterval
        Me.emergencyInterval = emergencyInterval
        Me.batchNum = batchNum
    End Sub
End Class

''' <summary>
''' Reply wrapper for CmdTimeInterval, with the body element named CmdTimeIntervalResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdTimeIntervalResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdTimeIntervalResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdTimeIntervalResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdTimeIntervalResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class CmdTimeIntervalResponseBody
    
    ''' <summary>
    ''' The whole reply is this one string. It is omitted on the wire when Nothing and left Nothing
    ''' when absent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdTimeIntervalResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CmdTimeIntervalResult As String)
        MyBase.New
        Me.CmdTimeIntervalResult = CmdTimeIntervalResult
    End Sub
End Class

''' <summary>
''' Request wrapper for CmdSendMsg. The text to send travels in the body, not in headers, since this
''' contract declares only a body member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdSendMsgRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdSendMsg", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdSendMsgRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdSendMsgRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Payload for CmdSendMsg: the shared fields, then the text at Order 3 and a flag at Order 4.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class CmdSendMsgRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public cmdSrc As EnumUserLoginMode
    
    ''' <summary>
    ''' Like tidList, msg is dropped from the message when it is Nothing, so the receiver then sees
    ''' no text element at all.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public msg As String
    
    ''' <summary>
    ''' A Boolean without EmitDefaultValue false, so False is written explicitly and is also what an
    ''' unset field sends.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public isPhoneNum As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' For example, New CmdSendMsgRequestBody(5, list, mode, text, True) places text at Order 3 and
    ''' True at Order 4.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal msg As String, ByVal isPhoneNum As Boolean)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.msg = msg
        Me.isPhoneNum = isPhoneNum
    End Sub
End Class

''' <summary>
''' Reply wrapper for CmdSendMsg, with the body element named CmdSendMsgResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdSendMsgResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdSendMsgResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdSendMsgResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdSendMsgResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request wrapper for CmdModifyId. Its body element carries the bare operation name, like the
''' other requests.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdModifyIdRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdModifyId", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdModifyIdRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdModifyIdRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Reply wrapper for CmdModifyId, with the body element named CmdModifyIdResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdModifyIdResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdModifyIdResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdModifyIdResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdModifyIdResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request wrapper for CmdModifyIp. The new address and port go in the body's Order 3 and 4
''' members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdModifyIpRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdModifyIp", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdModifyIpRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdModifyIpRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Payload for CmdModifyIp: the shared fields followed by newIp and newPort.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class CmdModifyIpRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public cmdSrc As EnumUserLoginMode
    
    ''' <summary>
    ''' A plain string. No address format is checked by this class, and Nothing omits the element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public newIp As String
    
    ''' <summary>
    ''' The Integer range is wider than the usual 0 to 65535 port range, and out-of-range values are
    ''' not rejected here. An unset newPort is sent as 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public newPort As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' For example, New CmdModifyIpRequestBody(2, list, mode, addr, 9000) sends newPort 9000 at
    ''' Order 4.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal newIp As String, ByVal newPort As Integer)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.newIp = newIp
        Me.newPort = newPort
    End Sub
End Class

''' <summary>
''' Reply wrapper for CmdModifyIp, with the body element named CmdModifyIpResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdModifyIpResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdModifyIpResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdModifyIpResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdModifyIpResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class CmdModifyIpResponseBody
    
    ''' <summary>
    ''' This is the only reply data for CmdModifyIp. Check it for Nothing before use.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdModifyIpResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CmdModifyIpResult As String)
        MyBase.New
        Me.CmdModifyIpResult = CmdModifyIpResult
    End Sub
End Class

''' <summary>
''' Request wrapper for CmdVoiceQueryPara. Its body carries only the shared fields and no settings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdVoiceQueryParaRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdVoiceQueryPara", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdVoiceQueryParaRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdVoiceQueryParaRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Payload for CmdVoiceQueryPara: just csn, tidList and cmdSrc at Order 0 to 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class CmdVoiceQueryParaRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public cmdSrc As EnumUserLoginMode
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The three-argument constructor covers every member this body declares.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
    End Sub
End Class

''' <summary>
''' Payload of the CmdVoiceQueryPara reply. The result comes back as one string, so any structure
''' inside it is left to the caller to parse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class CmdVoiceQueryParaResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdVoiceQueryParaResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CmdVoiceQueryParaResult As String)
        MyBase.New
        Me.CmdVoiceQueryParaResult = CmdVoiceQueryParaResult
    End Sub
End Class

''' <summary>
''' Request wrapper for CmdVoiceModifyServer, with the body element named after the operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdVoiceModifyServerRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdVoiceModifyServer", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdVoiceModifyServerRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdVoiceModifyServerRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Payload for CmdVoiceModifyServer. It has the same shape as the CmdModifyIp body but different
''' element names, ip and port instead of newIp and newPort. The two bodies are therefore not
''' interchangeable on the wire.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class CmdVoiceModifyServerRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public cmdSrc As EnumUserLoginMode
    
    ''' <summary>
    ''' A plain string with EmitDefaultValue false. Its format is not checked here.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public ip As String
    
    ''' <summary>
    ''' Always sent, so an unset port goes out as 0, and out-of-range values are not rejected by
    ''' this class.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public port As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The arguments are in wire order: csn, tidList, cmdSrc, ip, port.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal ip As String, ByVal port As Integer)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.ip = ip
        Me.port = port
    End Sub
End Class

''' <summary>
''' Reply wrapper for CmdVoiceModifyServer, with the body element named
''' CmdVoiceModifyServerResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdVoiceModifyServerResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdVoiceModifyServerResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdVoiceModifyServerResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdVoiceModifyServerResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class CmdVoiceModifyServerResponseBody
    
    ''' <summary>
    ''' Nothing when the reply carried no result element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdVoiceModifyServerResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CmdVoiceModifyServerResult As String)
        MyBase.New
        Me.CmdVoiceModifyServerResult = CmdVoiceModifyServerResult
    End Sub
End Class

''' <summary>
''' Request wrapper for CmdVoiceModifyListenChannel, with one setting beyond the shared fields.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdVoiceModifyListenChannelRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdVoiceModifyListenChannel", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdVoiceModifyListenChannelRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdVoiceModifyListenChannelRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class CmdVoiceModifyListenChannelRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public cmdSrc As EnumUserLoginMode
    
    ''' <summary>
    ''' A single Integer setting at Order 3. It is always sent, including 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public listenChannel As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' For example, New CmdVoiceModifyListenChannelRequestBody(4, list, mode, 3) sends
    ''' listenChannel 3 after the shared fields.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal listenChannel As Integer)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.listenChannel = listenChannel
    End Sub
End Class

''' <summary>
''' Reply wrapper for CmdVoiceModifyListenChannel, with the body element named
''' CmdVoiceModifyListenChannelResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdVoiceModifyListenChannelResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdVoiceModifyListenChannelResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdVoiceModifyListenChannelResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdVoiceModifyListenChannelResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class CmdVoiceModifyListenChannelResponseBody
    
    ''' <summary>
    ''' The only reply value for this operation. It is left Nothing when the element is missing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdVoiceModifyListenChannelResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CmdVoiceModifyListenChannelResult As String)
        MyBase.New
        Me.CmdVoiceModifyListenChannelResult = CmdVoiceModifyListenChannelResult
    End Sub
End Class

''' <summary>
''' Request wrapper for CmdVoiceModifyLockStatus. Its body element carries the bare operation name,
''' like the other requests.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdVoiceModifyLockStatusRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdVoiceModifyLockStatus", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdVoiceModifyLockStatusRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's body as given. Body stays Nothing unless it is set here or later.
    ''' </summary>
    Public Sub New(ByVal Body As CmdVoiceModifyLockStatusRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

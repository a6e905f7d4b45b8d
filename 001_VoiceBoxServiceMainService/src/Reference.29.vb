' Defines the request and response message types for a set of command operations called over WCF,
' each returning one string result. Each request class is an unwrapped message contract whose
' single Body field is written as an element named after the operation. That Body is a data
' contract holding the command parameters. Each response class wraps a body with one result
' string. A caller fills a RequestBody, passes it to the matching Request constructor, sends it,
' then reads the result field from the Response's Body. The Order values fix the element sequence
' written and read, so they must match the service's contract.
Imports System.Runtime.Serialization


''' <summary>
''' Holds the string result of the CmdUpdate operation. The DataContract namespace, together with
''' the field name, forms the XML name that is read, so renaming the class member changes which
''' element is matched.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdUpdateResponseBody
    
    ''' <summary>
    ''' With EmitDefaultValue false, a Nothing result is left out of the XML instead of being
    ''' written as a nil element. On read, a missing element leaves the field Nothing, so callers
    ''' must check for Nothing before using it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdUpdateResult As String
    
    ''' <summary>
    ''' Leaves CmdUpdateResult as Nothing so it can be assigned after construction.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given result as is; a Nothing argument is kept and later omitted on the wire.
    ''' </summary>
    Public Sub New(ByVal CmdUpdateResult As String)
        MyBase.New
        Me.CmdUpdateResult = CmdUpdateResult
    End Sub
End Class

''' <summary>
''' Request message for the CmdGuaiDian operation. Because IsWrapped is false, no extra wrapper
''' element is added around the body member. The element named by the attribute on Body therefore
''' becomes the operation's outer element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdGuaiDianRequest
    
    ''' <summary>
    ''' The Name and Namespace set here are the element name and namespace the message carries. If
    ''' either is changed, the message no longer lines up with the operation's request element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdGuaiDian", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdGuaiDianRequestBody
    
    ''' <summary>
    ''' Leaves Body as Nothing; a Body must be assigned before the message is sent.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the given body object itself, so later changes to its fields show up in this request.
    ''' </summary>
    Public Sub New(ByVal Body As CmdGuaiDianRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Parameters of CmdGuaiDian, serialized in Order 0 to 3: csn, tidList, cmdSrc, angle.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdGuaiDianRequestBody
    
    ''' <summary>
    ''' This member has no EmitDefaultValue setting, so an unset csn is still written, with the
    ''' value 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Only a Nothing tidList is omitted; any other string, including one of zero length, is
    ''' written.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    ''' <summary>
    ''' Enum member of a type defined elsewhere. The serializer writes it after tidList because its
    ''' Order is 2.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public cmdSrc As EnumUserLoginMode
    
    ''' <summary>
    ''' Written as the last element of this body; the value is sent as given, with no range check
    ''' here.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public angle As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies each argument into the field of the same name, in declaration order. None of the
    ''' values is checked.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal angle As Integer)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.angle = angle
    End Sub
End Class

''' <summary>
''' Response message for CmdGuaiDian. It is unwrapped like the request, so the CmdGuaiDianResponse
''' element is the outer element of the reply body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdGuaiDianResponse
    
    ''' <summary>
    ''' Must match the name of the reply element. Otherwise Body is not filled when the reply is
    ''' read and stays Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdGuaiDianResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdGuaiDianResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdGuaiDianResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the single string returned by CmdGuaiDian.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdGuaiDianResponseBody
    
    ''' <summary>
    ''' Omitted when Nothing. A reply without this element also leaves the field Nothing, so readers
    ''' should check it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdGuaiDianResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the result string unchanged.
    ''' </summary>
    Public Sub New(ByVal CmdGuaiDianResult As String)
        MyBase.New
        Me.CmdGuaiDianResult = CmdGuaiDianResult
    End Sub
End Class

''' <summary>
''' Request message for CmdDistanceInterval. As with the other requests, the body element itself is
''' the outer element of the operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdDistanceIntervalRequest
    
    ''' <summary>
    ''' The element name CmdDistanceInterval and the namespace must stay as they are, or the message
    ''' no longer matches this operation's request element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdDistanceInterval", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdDistanceIntervalRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the given body object itself, so later changes to its fields show up in this request.
    ''' </summary>
    Public Sub New(ByVal Body As CmdDistanceIntervalRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Parameters of CmdDistanceInterval. Apart from csn, tidList and cmdSrc, it carries four integer
''' distance settings. On the wire they come in Order 0 to 6: csn, tidList, cmdSrc, distance,
''' DistanceDriverNotLogin, DistanceSleep, DistanceEmergency.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdDistanceIntervalRequestBody
    
    ''' <summary>
    ''' Always written; 0 if not set.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted from the XML only when it is Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public cmdSrc As EnumUserLoginMode
    
    ''' <summary>
    ''' First of the four integers. It is always emitted, so leaving it unset sends 0 rather than
    ''' leaving the element out.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public distance As Integer
    
    ''' <summary>
    ''' Element names follow the field names exactly, including their capital first letter. Renaming
    ''' this field changes the XML element name.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public DistanceDriverNotLogin As Integer
    
    ''' <summary>
    ''' Always written, at position 5; unset means 0 on the wire.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
    Public DistanceSleep As Integer
    
    ''' <summary>
    ''' Last element of the body, at Order 6. Any new member would need a higher Order to keep this
    ''' sequence.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
    Public DistanceEmergency As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns all seven arguments in order. Because every integer is always serialized, the caller
    ''' must supply real values for all four distances, not only the one it wants to change.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal distance As Integer, ByVal DistanceDriverNotLogin As Integer, ByVal DistanceSleep As Integer, ByVal DistanceEmergency As Integer)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.distance = distance
        Me.DistanceDriverNotLogin = DistanceDriverNotLogin
        Me.DistanceSleep = DistanceSleep
        Me.DistanceEmergency = DistanceEmergency
    End Sub
End Class

''' <summary>
''' Response message for CmdDistanceInterval. Its body type is referenced here but declared
''' elsewhere.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdDistanceIntervalResponse
    
    ''' <summary>
    ''' Reply element name. It must match the reply for Body to be filled.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdDistanceIntervalResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdDistanceIntervalResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdDistanceIntervalResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request message for CmdLowSpeedAlert, wrapping CmdLowSpeedAlertRequestBody.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdLowSpeedAlertRequest
    
    ''' <summary>
    ''' Operation element name and namespace; the element name differs from the class name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdLowSpeedAlert", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdLowSpeedAlertRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdLowSpeedAlertRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Parameters of CmdLowSpeedAlert. The fields are the same as those of
''' CmdStopLongTimeAlertRequestBody, but the two are separate types, so a change to one does not
''' carry over to the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdLowSpeedAlertRequestBody
    
    ''' <summary>
    ''' Always written, 0 when unset.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Left out when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public cmdSrc As EnumUserLoginMode
    
    ''' <summary>
    ''' Integer sent unchanged and always emitted.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public stopTime As Integer
    
    ''' <summary>
    ''' Enum of type EnumSetModePara, written last at Order 4.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public oprMode As EnumSetModePara
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies the five arguments without checking them.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal stopTime As Integer, ByVal oprMode As EnumSetModePara)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.stopTime = stopTime
        Me.oprMode = oprMode
    End Sub
End Class

''' <summary>
''' Response message for CmdLowSpeedAlert.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdLowSpeedAlertResponse
    
    ''' <summary>
    ''' Reply element name. A mismatch leaves Body as Nothing after the reply is read.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdLowSpeedAlertResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdLowSpeedAlertResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdLowSpeedAlertResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the string result of CmdLowSpeedAlert.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdLowSpeedAlertResponseBody
    
    ''' <summary>
    ''' Omitted when Nothing, and Nothing when the reply does not include it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdLowSpeedAlertResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CmdLowSpeedAlertResult As String)
        MyBase.New
        Me.CmdLowSpeedAlertResult = CmdLowSpeedAlertResult
    End Sub
End Class

''' <summary>
''' Request message for CmdStopLongTimeAlert.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdStopLongTimeAlertRequest
    
    ''' <summary>
    ''' The element name CmdStopLongTimeAlert identifies the operation, so it must stay exact.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdStopLongTimeAlert", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdStopLongTimeAlertRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdStopLongTimeAlertRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Parameters of CmdStopLongTimeAlert, in the same order and with the same types as the low-speed
''' alert body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdStopLongTimeAlertRequestBody
    
    ''' <summary>
    ''' Always serialized.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Dropped from the XML only when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public cmdSrc As EnumUserLoginMode
    
    ''' <summary>
    ''' Always emitted; an unset value sends 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public stopTime As Integer
    
    ''' <summary>
    ''' Written at Order 4, after stopTime.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public oprMode As EnumSetModePara
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the arguments as given.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal stopTime As Integer, ByVal oprMode As EnumSetModePara)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.stopTime = stopTime
        Me.oprMode = oprMode
    End Sub
End Class

''' <summary>
''' Response message for CmdStopLongTimeAlert. Its body type is declared elsewhere.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdStopLongTimeAlertResponse
    
    ''' <summary>
    ''' Reply element name that the response must carry.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdStopLongTimeAlertResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdStopLongTimeAlertResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdStopLongTimeAlertResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request message for CmdSleep, wrapping CmdSleepRequestBody.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdSleepRequest
    
    ''' <summary>
    ''' Element name and namespace of the CmdSleep request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdSleep", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdSleepRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdSleepRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Parameters of CmdSleep. After the three common fields, the only setting is an EnumSleepMode
''' value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdSleepRequestBody
    
    ''' <summary>
    ''' Always serialized, 0 if unset.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted only when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public cmdSrc As EnumUserLoginMode
    
    ''' <summary>
    ''' Of type EnumSleepMode, not the EnumSetModePara used by the alert bodies, even though the
    ''' field name is the same.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public oprMode As EnumSleepMode
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the four arguments unchanged.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal oprMode As EnumSleepMode)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.oprMode = oprMode
    End Sub
End Class

''' <summary>
''' Response message for CmdSleep. Its body type is declared elsewhere.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdSleepResponse
    
    ''' <summary>
    ''' Reply element name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdSleepResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdSleepResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdSleepResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request message for CmdDriveLongTimeAlert.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdDriveLongTimeAlertRequest
    
    ''' <summary>
    ''' The element name must match this operation's request element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdDriveLongTimeAlert", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdDriveLongTimeAlertRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdDriveLongTimeAlertRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Parameters of CmdDriveLongTimeAlert. Here oprMode comes before the two time values, so the order
''' is csn, tidList, cmdSrc, oprMode, workTime, restTime.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdDriveLongTimeAlertRequestBody
    
    ''' <summary>
    ''' Always written.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public cmdSrc As EnumUserLoginMode
    
    ''' <summary>
    ''' Comes at Order 3, ahead of workTime and restTime, unlike the alert bodies where oprMode is
    ''' last.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public oprMode As EnumDriveLongTimeAlertOprMode
    
    ''' <summary>
    ''' Always emitted; 0 when not set.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public workTime As Integer
    
    ''' <summary>
    ''' Last element of this body. It is always emitted.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
    Public restTime As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies all six arguments. Both time values are sent even when only the mode matters, since
    ''' integers are never omitted.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal oprMode As EnumDriveLongTimeAlertOprMode, ByVal workTime As Integer, ByVal restTime As Integer)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.oprMode = oprMode
        Me.workTime = workTime
        Me.restTime = restTime
    End Sub
End Class

''' <summary>
''' Response message for CmdDriveLongTimeAlert. Its body type is declared elsewhere.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdDriveLongTimeAlertResponse
    
    ''' <summary>
    ''' Reply element name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdDriveLongTimeAlertResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdDriveLongTimeAlertResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdDriveLongTimeAlertResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request message for CmdWeiYiAlert.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdWeiYiAlertRequest
    
    ''' <summary>
    ''' Element name and namespace of the request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdWeiYiAlert", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdWeiYiAlertRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdWeiYiAlertRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Parameters of CmdWeiYiAlert: the common fields plus one integer distance.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdWeiYiAlertRequestBody
    
    ''' <summary>
    ''' Always serialized.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Left out only when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public cmdSrc As EnumUserLoginMode
    
    ''' <summary>
    ''' Always written, at Order 3; an unset value sends 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public distance As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the four arguments unchanged.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal distance As Integer)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.distance = distance
    End Sub
End Class

''' <summary>
''' Response message for CmdWeiYiAlert.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdWeiYiAlertResponse
    
    ''' <summary>
    ''' Reply element name. A mismatch leaves Body as Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdWeiYiAlertResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdWeiYiAlertResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdWeiYiAlertResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the string result of CmdWeiYiAlert.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdWeiYiAlertResponseBody
    
    ''' <summary>
    ''' Omitted when Nothing, and Nothing if the reply lacks it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdWeiYiAlertResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CmdWeiYiAlertResult As String)
        MyBase.New
        Me.CmdWeiYiAlertResult = CmdWeiYiAlertResult
    End Sub
End Class

''' <summary>
''' Request message for CmdCompressMode.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdCompressModeRequest
    
    ''' <summary>
    ''' The element name must match the operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdCompressMode", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdCompressModeRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdCompressModeRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Parameters of CmdCompressMode, with an EnumCompressMode value at Order 3.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdCompressModeRequestBody
    
    ''' <summary>
    ''' Always written.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public cmdSrc As EnumUserLoginMode
    
    ''' <summary>
    ''' Enum setting sent last.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public compressMode As EnumCompressMode
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the arguments without checks.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal compressMode As EnumCompressMode)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.compressMode = compressMode
    End Sub
End Class

''' <summary>
''' Response message for CmdCompressMode. Its body type is declared elsewhere.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdCompressModeResponse
    
    ''' <summary>
    ''' Reply element name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdCompressModeResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdCompressModeResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdCompressModeResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Parameters for a seal-alert command. Its setting is a free-form string, cmdStr, not a typed
''' value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdSealAlertRequestBody
    
    ''' <summary>
    ''' Always serialized, 0 if unset.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public cmdSrc As EnumUserLoginMode
    
    ''' <summary>
    ''' Like tidList, it is left out entirely when Nothing. Any non-Nothing string is sent as is.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public cmdStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns csn, tidList, cmdSrc and cmdStr directly.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal cmdStr As String)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.cmdStr = cmdStr
    End Sub
End Class

''' <summary>
''' Message and data contracts for the device-command operations that WCFService implements. Each
''' Request class holds a single Body member that is written unwrapped under the operation's name,
''' and its RequestBody carries the command arguments. Each Response/ResponseBody pair carries one
''' result string. Every request body shown starts with csn, tidList and cmdSrc at orders 0 to 2,
''' and command-specific members follow from order 3. The service methods read these request.Body
''' fields and pass them on to VoiceBoxProxy calls for each resolved tid.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class CmdVoiceModifyLockStatusRequestBody

    ''' <summary>
    ''' Written at order 0 and always sent, even as 0, because it keeps the default
    ''' EmitDefaultValue. The service passes it unchanged to the proxy call for each tid.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
    Public csn As Integer

    ''' <summary>
    ''' A single string rather than a list. The service hands it, with cmdSrc, to
    ''' OperateLangCommon.GetVoiceBoxWithUnLockTidList, which returns the tids actually commanded.
    ''' With EmitDefaultValue False, a Nothing value is left out of the XML and arrives as Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)> _
    Public tidList As String

    ''' <summary>
    ''' DataContractSerializer writes enum values by member name, so client and service must agree
    ''' on the members of EnumUserLoginMode. The service uses this value only to resolve the tid
    ''' list.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)> _
    Public cmdSrc As EnumUserLoginMode

    ''' <summary>
    ''' The service inverts this flag before sending: True reaches Call_CmdVoiceModifyLockStatus as
    ''' False, and False reaches it as True. A False value is still written, since booleans here
    ''' keep the default EmitDefaultValue.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)> _
    Public isLockIt As Boolean

    ''' <summary>
    ''' Leaves csn at 0, tidList at Nothing, cmdSrc at its zero value and isLockIt at False.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Copies each argument into the same-named field without checks, so a Nothing tidList stays
    ''' Nothing and is then omitted on the wire.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal isLockIt As Boolean)
        MyBase.New()
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.isLockIt = isLockIt
    End Sub
End Class

''' <summary>
''' Reply payload for the lock-status operation, with the same single-string shape as every other
''' response body here.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class CmdVoiceModifyLockStatusResponseBody

    ''' <summary>
    ''' EmitDefaultValue False means a Nothing result is not written at all, and the client then
    ''' reads Nothing rather than an empty string.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)> _
    Public CmdVoiceModifyLockStatusResult As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Stores the given text as the result without checking it.
    ''' </summary>
    Public Sub New(ByVal CmdVoiceModifyLockStatusResult As String)
        MyBase.New()
        Me.CmdVoiceModifyLockStatusResult = CmdVoiceModifyLockStatusResult
    End Sub
End Class

''' <summary>
''' Arguments for CmdVoiceMoidfySpkChannel: the three shared members plus spkChn at order 3. The
''' misspelled name is part of the contract and must match the client as it stands.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
Public Class CmdVoiceMoidfySpkChannelRequestBody

    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
    Public csn As Integer

    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)> _
    Public tidList As String

    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)> _
    Public cmdSrc As EnumUserLoginMode

    ''' <summary>
    ''' Forwarded unchanged to Call_CmdVoiceMoidfySpkChannel for every resolved tid. The service
    ''' applies no range check, and 0 is always written.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)> _
    Public spkChn As Integer

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Argument order matches member order; each value is copied as given.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal spkChn As Integer)
        MyBase.New()
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.spkChn = spkChn
    End Sub
End Class

''' <summary>
''' Reply payload for CmdVoiceMoidfySpkChannel, holding one result string.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class CmdVoiceMoidfySpkChannelResponseBody

    ''' <summary>
    ''' Left out of the XML when Nothing, like the other result strings.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)> _
    Public CmdVoiceMoidfySpkChannelResult As String

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal CmdVoiceMoidfySpkChannelResult As String)
        MyBase.New()
        Me.CmdVoiceMoidfySpkChannelResult = CmdVoiceMoidfySpkChannelResult
    End Sub
End Class

''' <summary>
''' With IsWrapped False, no extra wrapper element is added: the Body is written directly into the
''' SOAP body as an element named CmdVoiceAdv in the tempuri.org namespace.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class CmdVoiceAdvRequest

    ''' <summary>
    ''' The Name and Namespace here fix the element on the wire. Renaming the field leaves the
    ''' message unchanged, but changing Name breaks clients that expect CmdVoiceAdv.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdVoiceAdv", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As CmdVoiceAdvRequestBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As CmdVoiceAdvRequestBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The largest command body: it adds advType, advContent and advProperty at orders 3 to 5 after the
''' shared members.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class CmdVoiceAdvRequestBody

    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
    Public csn As Integer

    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)> _
    Public tidList As String

    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)> _
    Public cmdSrc As EnumUserLoginMode

    ''' <summary>
    ''' CmdVoiceAdv compares this integer against AdvType members. Two values are refused outright,
    ''' and AdvType.主板功能下载 makes advProperty mandatory and shapes csn.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)> _
    Public advType As Integer

    ''' <summary>
    ''' Passed through to CmdVoiceAdvLst without inspection. It is omitted from the XML when
    ''' Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=4)> _
    Public advContent As String

    ''' <summary>
    ''' For AdvType.主板功能下载 this must read like SOS-12 or CH-3, prefix case ignored. The number after
    ''' the first dash replaces csn, so sos-12 sends csn 12 whatever csn the client gave. For other
    ''' types it is forwarded unread.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=5)> _
    Public advProperty As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Copies all six arguments as given. A Nothing advProperty is only safe when advType is not
    ''' AdvType.主板功能下载.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal advType As Integer, ByVal advContent As String, ByVal advProperty As String)
        MyBase.New()
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.advType = advType
        Me.advContent = advContent
        Me.advProperty = advProperty
    End Sub
End Class

''' <summary>
''' Unwrapped reply whose body element is named CmdVoiceAdvResponse in the tempuri.org namespace.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class CmdVoiceAdvResponse

    ''' <summary>
    ''' The element name must match what the client expects for this operation's reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdVoiceAdvResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As CmdVoiceAdvResponseBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As CmdVoiceAdvResponseBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the text the service returns for CmdVoiceAdv: a refusal, a not-available message, or
''' Tip.OK.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class CmdVoiceAdvResponseBody

    ''' <summary>
    ''' Omitted from the XML when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)> _
    Public CmdVoiceAdvResult As String

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal CmdVoiceAdvResult As String)
        MyBase.New()
        Me.CmdVoiceAdvResult = CmdVoiceAdvResult
    End Sub
End Class

''' <summary>
''' Unwrapped request whose body element is named CmdVoiceOpenClose.
''' </summary>
<System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class CmdVoiceOpenCloseRequest

    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdVoiceOpenClose", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As CmdVoiceOpenCloseRequestBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As CmdVoiceOpenCloseRequestBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The shared members plus voiceOpenMode. The service routes this body to Call_CmdVoicePowerCtrl,
''' not to a method named after the operation.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class CmdVoiceOpenCloseRequestBody

    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
    Public csn As Integer

    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)> _
    Public tidList As String

    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)> _
    Public cmdSrc As EnumUserLoginMode

    ''' <summary>
    ''' A Short forwarded unchanged for every resolved tid. The service does not test its value, and
    ''' 0 is always written.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)> _
    Public voiceOpenMode As Short

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Argument order matches member order; each value is copied as given.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal voiceOpenMode As Short)
        MyBase.New()
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.voiceOpenMode = voiceOpenMode
    End Sub
End Class

''' <summary>
''' Unwrapped reply whose body element is named CmdVoiceOpenCloseResponse.
''' </summary>
<System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class CmdVoiceOpenCloseResponse

    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdVoiceOpenCloseResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As CmdVoiceOpenCloseResponseBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As CmdVoiceOpenCloseResponseBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Unwrapped request whose body element is named CmdCancelAlert.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class CmdCancelAlertRequest

    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdCancelAlert", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As CmdCancelAlertRequestBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As CmdCancelAlertRequestBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Only the three shared members. The service sends just csn and each tid's channel to
''' Call_CmdCancelAlert.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class CmdCancelAlertRequestBody

    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
    Public csn As Integer

    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)> _
    Public tidList As String

    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)> _
    Public cmdSrc As EnumUserLoginMode

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Stores csn, tidList and cmdSrc as given, with no validation.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode)
        MyBase.New()
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
    End Sub
End Class

''' <summary>
''' Unwrapped reply whose body element is named CmdCancelAlertResponse.
''' </summary>
<System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class CmdCancelAlertResponse

    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdCancelAlertResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As CmdCancelAlertResponseBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As CmdCancelAlertResponseBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds one result string at order 0.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class CmdCancelAlertResponseBody

    ''' <summary>
    ''' Omitted from the XML when Nothing, so the client then sees Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)> _
    Public CmdCancelAlertResult As String

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal CmdCancelAlertResult As String)
        MyBase.New()
        Me.CmdCancelAlertResult = CmdCancelAlertResult
    End Sub
End Class

''' <summary>
''' Six Double thresholds at orders 3 to 8: the three alert values for x, y and z, then the three
''' warning values. The service passes them to Call_CmdSetShakeAlert in this same order.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class CmdSetShakeAlertRequestBody

    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
    Public csn As Integer

    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)> _
    Public tidList As String

    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)> _
    Public cmdSrc As EnumUserLoginMode

    ''' <summary>
    ''' None of the six thresholds sets EmitDefaultValue False, so 0.0 is always written and cannot
    ''' be told apart from a value the client never set.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)> _
    Public xAlert As Double

    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)> _
    Public yAlert As Double

    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)> _
    Public zAlert As Double

    ''' <summary>
    ''' The warning values follow all three alert values in the serialized order, not interleaved by
    ''' x, y and z.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=6)> _
    Public xWarning As Double

    <System.Runtime.Serialization.DataMemberAttribute(Order:=7)> _
    Public yWarning As Double

    <System.Runtime.Serialization.DataMemberAttribute(Order:=8)> _
    Public zWarning As Double

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The constructor takes the thresholds in member order (x, y, z alert, then x, y, z warning).
    ''' Swapping two arguments still compiles, since all six are Double.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal xAlert As Double, ByVal yAlert As Double, ByVal zAlert As Double, ByVal xWarning As Double, ByVal yWarning As Double, ByVal zWarning As Double)
        MyBase.New()
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.xAlert = xAlert
        Me.yAlert = yAlert
        Me.zAlert = zAlert
        Me.xWarning = xWarning
        Me.yWarning = yWarning
        Me.zWarning = zWarning
    End Sub
End Class

''' <summary>
''' Unwrapped reply whose body element is named CmdSetShakeAlertResponse.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class CmdSetShakeAlertResponse

    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdSetShakeAlertResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As CmdSetShakeAlertResponseBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As CmdSetShakeAlertResponseBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Carries one result string at order 0.
''' </summary>
<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class CmdSetShakeAlertResponseBody

    ''' <summary>
    ''' Omitted from the XML when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)> _
    Public CmdSetShakeAlertResult As String

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal CmdSetShakeAlertResult As String)
        MyBase.New()
        Me.CmdSetShakeAlertResult = CmdSetShakeAlertResult
    End Sub
End Class

''' <summary>
''' Unwrapped request whose body element is named CmdCtrlEquipmentForZALNOTOR.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class CmdCtrlEquipmentForZALNOTORRequest

    ''' <summary>
    ''' This is the only body member, so the message body holds just this one element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdCtrlEquipmentForZALNOTOR", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As CmdCtrlEquipmentForZALNOTORRequestBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As CmdCtrlEquipmentForZALNOTORRequestBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Adds openOrClose, workTime, tempUpper and tempLower at orders 3 to 6. All are value types and so
''' are always written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
Public Class CmdCtrlEquipmentForZALNOTORRequestBody

    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
    Public csn As Integer

    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)> _
    Public tidList As String

    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)> _
    Public cmdSrc As EnumUserLoginMode

    ''' <summary>
    ''' A False value is still sent, because the default EmitDefaultValue applies.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)> _
    Public openOrClose As Boolean

    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)> _
    Public workTime As Integer

    ''' <summary>
    ''' tempUpper and tempLower are forwarded exactly as given. Nothing in the service compares them
    ''' with each other.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)> _
    Public tempUpper As Integer

    <System.Runtime.Serialization.DataMemberAttribute(Order:=6)> _
    Public tempLower As Integer

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Argument order matches member order; each value is copied as given.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal openOrClose As Boolean, ByVal workTime As Integer, ByVal tempUpper As Integer, ByVal tempLower As Integer)
        MyBase.New()
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.openOrClose = openOrClose
        Me.workTime = workTime
        Me.tempUpper = tempUpper
        Me.tempLower = tempLower
    End Sub
End Class

''' <summary>
''' Unwrapped reply whose body element is named CmdCtrlEquipmentForZALNOTORResponse.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class CmdCtrlEquipmentForZALNOTORResponse

    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdCtrlEquipmentForZALNOTORResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As CmdCtrlEquipmentForZALNOTORResponseBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As CmdCtrlEquipmentForZALNOTORResponseBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds one result string at order 0.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class CmdCtrlEquipmentForZALNOTORResponseBody

    ''' <summary>
    ''' Omitted from the XML when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)> _
    Public CmdCtrlEquipmentForZALNOTORResult As String

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal CmdCtrlEquipmentForZALNOTORResult As String)
        MyBase.New()
        Me.CmdCtrlEquipmentForZALNOTORResult = CmdCtrlEquipmentForZALNOTORResult
    End Sub
End Class

''' <summary>
''' Unwrapped request whose body element is named CmdListen.
''' </summary>
<System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class CmdListenRequest

    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdListen", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As CmdListenRequestBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As CmdListenRequestBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The shared members plus phoneNo and subCmd, which CmdListen uses both for its trace name and for
''' the command.
''' </summary>
<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class CmdListenRequestBody

    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
    Public csn As Integer

    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)> _
    Public tidList As String

    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)> _
    Public cmdSrc As EnumUserLoginMode

    ''' <summary>
    ''' Passed both to Trace.SetTraceName and to Call_CmdListen. It is omitted from the XML when
    ''' Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=3)> _
    Public phoneNo As String

    ''' <summary>
    ''' In the service, EnumListenType.Stop only switches the trace folder to Stop/. The value is
    ''' forwarded to Call_CmdListen in every case.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)> _
    Public subCmd As EnumListenType

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Argument order matches member order; each value is copied as given.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal phoneNo As String, ByVal subCmd As EnumListenType)
        MyBase.New()
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.phoneNo = phoneNo
        Me.subCmd = subCmd
    End Sub
End Class

''' <summary>
''' Unwrapped reply whose body element is named CmdListenResponse.
''' </summary>
<System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class CmdListenResponse

    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdListenResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As CmdListenResponseBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As CmdListenResponseBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds one result string at order 0.
''' </summary>
<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
Public Class CmdListenResponseBody

    ''' <summary>
    ''' Omitted from the XML when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)> _
    Public CmdListenResult As String

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal CmdListenResult As String)
        MyBase.New()
        Me.CmdListenResult = CmdListenResult
    End Sub
End Class

''' <summary>
''' Unwrapped request whose body element is named CmdReset.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class CmdResetRequest

    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdReset", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As CmdResetRequestBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As CmdResetRequestBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Only the three shared members. The service sends csn and each tid's channel to Call_CmdReset.
''' </summary>
<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class CmdResetRequestBody

    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
    Public csn As Integer

    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)> _
    Public tidList As String

    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)> _
    Public cmdSrc As EnumUserLoginMode

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Stores csn, tidList and cmdSrc as given, with no validation.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode)
        MyBase.New()
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
    End Sub
End Class

''' <summary>
''' Unwrapped reply whose body element is named CmdResetResponse.
''' </summary>
<System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class CmdResetResponse

    ''' <summary>
    ''' Name fixes the reply element on the wire, regardless of the field name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdResetResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As CmdResetResponseBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As CmdResetResponseBody)
        MyBase.New()
        Me.Body = Body
    End Sub
End Class

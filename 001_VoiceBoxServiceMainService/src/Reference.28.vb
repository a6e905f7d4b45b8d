' Declares the request and reply message types that a client proxy sends and receives for a set of
' SOAP command operations. Each operation uses two layers: an outer unwrapped message contract
' with a single Body field, and an inner data contract that holds the ordered parameters. A caller
' fills a body object, passes it to the outer class's constructor, and the proxy serializes the
' result. A reply comes back through Body as a single string result field. Every request body here
' opens with csn, tidList and cmdSrc at orders 0 to 2, and the command-specific fields follow from
' order 3.
Option Strict On
Option Explicit On



''' <summary>
''' IsWrapped false means no extra wrapper element is written around the contract's members, so the
''' Body element named CmdTakePhoto sits directly inside the SOAP body. The service expects that
''' element name and namespace, so editing the Name argument breaks the call even though the VB
''' field is still called Body. DebuggerStepThrough makes the debugger step over these members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdTakePhotoRequest
    
    ''' <summary>
    ''' Order has effect only when a contract has several body members; they are written in
    ''' ascending order. This class has just this one.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdTakePhoto", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.CmdTakePhotoRequestBody
    
    ''' <summary>
    ''' Leaves Body as Nothing until the caller assigns it, for code that builds the request in
    ''' steps.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given reference without copying or checking it. Changes made to that body object
    ''' before the call is sent therefore appear in the message.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.CmdTakePhotoRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The serializer writes members in ascending Order, so the element sequence is csn, tidList,
''' cmdSrc, photoType, photoResolution, camera. Each element takes its field's name, so renaming or
''' reordering a field changes the XML the service has to read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdTakePhotoRequestBody
    
    ''' <summary>
    ''' csn is a value type with the default emit setting, so it is always written, even when it is
    ''' 0. A receiver cannot tell an unset csn from an explicit 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' With EmitDefaultValue false, a tidList of Nothing produces no element at all. The body then
    ''' reads csn followed directly by cmdSrc, and the receiver sees tidList as absent rather than
    ''' as nil.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    ''' <summary>
    ''' The serializer writes enum fields by member name rather than by number.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public photoType As VoiceBoxService.MainService.EnumMultiMediaEnCodeType2
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public photoResolution As VoiceBoxService.MainService.EnumPhotoResolution
    
    ''' <summary>
    ''' camera is a plain Integer with no range enforced here, so any value reaches the service
    ''' unchanged.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
    Public camera As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies each argument into the field of the same name. Me is required because the parameters
    ''' shadow the fields; without it, each line would assign a parameter to itself and leave the
    ''' fields at their defaults.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal photoType As VoiceBoxService.MainService.EnumMultiMediaEnCodeType2, ByVal photoResolution As VoiceBoxService.MainService.EnumPhotoResolution, ByVal camera As Integer)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.photoType = photoType
        Me.photoResolution = photoResolution
        Me.camera = camera
    End Sub
End Class

''' <summary>
''' Reply side of the photo command. The Name on Body must match the element the service sends back
''' for the reply to fill Body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdTakePhotoResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdTakePhotoResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.CmdTakePhotoResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.CmdTakePhotoResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The whole reply is one string. Any structure inside it is left to the caller to interpret.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdTakePhotoResponseBody
    
    ''' <summary>
    ''' Because EmitDefaultValue is false, a Nothing result travels as a missing element. On
    ''' reading, a missing element leaves CmdTakePhotoResult as Nothing, so callers should test for
    ''' Nothing before parsing it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdTakePhotoResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CmdTakePhotoResult As String)
        MyBase.New
        Me.CmdTakePhotoResult = CmdTakePhotoResult
    End Sub
End Class

''' <summary>
''' Same unwrapped shape as the photo request; the element written for Body is named CmdPosition.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdPositionRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdPosition", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.CmdPositionRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.CmdPositionRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds only the three shared fields. With tidList set to Nothing, the serialized body contains
''' just csn and cmdSrc.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdPositionRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Argument order follows the field Order values 0 to 2.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
    End Sub
End Class

''' <summary>
''' The reply element is expected under the name CmdPositionResponse in the same namespace as the
''' request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdPositionResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdPositionResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.CmdPositionResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.CmdPositionResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request envelope for CmdTransMsg. The caller builds the body first and wraps it here before the
''' proxy sends it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdTransMsgRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdTransMsg", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.CmdTransMsgRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.CmdTransMsgRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Adds one flag after the shared fields, so the element sequence is csn, tidList, cmdSrc, isTrans.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdTransMsgRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode
    
    ''' <summary>
    ''' A Boolean with the default emit setting, so False is written explicitly rather than omitted.
    ''' The receiver always gets a value for isTrans.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public isTrans As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Each argument is stored as given. No field is checked, including tidList, which may be
    ''' Nothing.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal isTrans As Boolean)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.isTrans = isTrans
    End Sub
End Class

''' <summary>
''' The reply element is expected under the name CmdTransMsgResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdTransMsgResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdTransMsgResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.CmdTransMsgResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.CmdTransMsgResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request envelope for CmdAutoTakePhoto. Body becomes the single CmdAutoTakePhoto element in the
''' SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdAutoTakePhotoRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdAutoTakePhoto", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.CmdAutoTakePhotoRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.CmdAutoTakePhotoRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The largest request in this set, with nine members at orders 0 to 8. Only tidList can be left
''' out of the XML, because every other member is a value type written even at its default.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdAutoTakePhotoRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode
    
    ''' <summary>
    ''' subCmd is written by enum member name at order 3, directly after the shared fields.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public subCmd As VoiceBoxService.MainService.EnumSetModePara
    
    ''' <summary>
    ''' Date is a value type, so an unset startTime is Date.MinValue and is still sent. The
    ''' serializer records the value's Kind: a UTC time ends in Z, a Local time carries the
    ''' machine's offset, and an Unspecified time carries neither. How the service reads the time
    ''' therefore depends on how the Date was created.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public startTime As Date
    
    ''' <summary>
    ''' This class keeps no relation between startTime and endTime, so whatever pair is assigned is
    ''' sent as given.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
    Public endTime As Date
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
    Public camera As Integer
    
    ''' <summary>
    ''' interval is an Integer with no unit or range fixed in this code, so 0 and negative values
    ''' are sent unchanged.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
    Public interval As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
    Public resolution As VoiceBoxService.MainService.EnumPhotoResolution
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow field order 0 to 8. camera and interval are both Integer, so swapping them
    ''' in a positional call still compiles under Option Strict; named arguments avoid that mistake.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal subCmd As VoiceBoxService.MainService.EnumSetModePara, ByVal startTime As Date, ByVal endTime As Date, ByVal camera As Integer, ByVal interval As Integer, ByVal resolution As VoiceBoxService.MainService.EnumPhotoResolution)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.subCmd = subCmd
        Me.startTime = startTime
        Me.endTime = endTime
        Me.camera = camera
        Me.interval = interval
        Me.resolution = resolution
    End Sub
End Class

''' <summary>
''' Reply body for the scheduled photo command, again a single string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdAutoTakePhotoResponseBody
    
    ''' <summary>
    ''' Omitted from the XML when it is Nothing, and left as Nothing when the reply lacks the
    ''' element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdAutoTakePhotoResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CmdAutoTakePhotoResult As String)
        MyBase.New
        Me.CmdAutoTakePhotoResult = CmdAutoTakePhotoResult
    End Sub
End Class

''' <summary>
''' Request envelope for CmdAccAlert, following the same single-Body pattern.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdAccAlertRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdAccAlert", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.CmdAccAlertRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.CmdAccAlertRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Element sequence is csn, tidList, cmdSrc, open.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdAccAlertRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode
    
    ''' <summary>
    ''' open is always written, so a request built with the parameterless constructor and never
    ''' assigned sends false.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public open As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the four arguments in field order; nothing is validated.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal open As Boolean)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.open = open
    End Sub
End Class

''' <summary>
''' The reply element is expected under the name CmdAccAlertResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdAccAlertResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdAccAlertResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.CmdAccAlertResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.CmdAccAlertResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Parameter body for the interval command: the three shared fields, then three Integers at orders
''' 3 to 5.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdSetLTIntervalRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode
    
    ''' <summary>
    ''' isValide is an Integer rather than a Boolean, so any integer is accepted here and its
    ''' meaning is left to the service.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public isValide As Integer
    
    ''' <summary>
    ''' All three trailing Integers are always written, so an unassigned setInterval or count
    ''' reaches the service as 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public setInterval As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
    Public count As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' setInterval and count are both Integer and sit next to each other, so a positional call can
    ''' swap them without a compile error.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal isValide As Integer, ByVal setInterval As Integer, ByVal count As Integer)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.isValide = isValide
        Me.setInterval = setInterval
        Me.count = count
    End Sub
End Class

''' <summary>
''' The reply element is expected under the name CmdSetLTIntervalResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdSetLTIntervalResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdSetLTIntervalResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.CmdSetLTIntervalResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.CmdSetLTIntervalResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The interval command's reply carries a single string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdSetLTIntervalResponseBody
    
    ''' <summary>
    ''' Reads as Nothing when the service sends no result element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdSetLTIntervalResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CmdSetLTIntervalResult As String)
        MyBase.New
        Me.CmdSetLTIntervalResult = CmdSetLTIntervalResult
    End Sub
End Class

''' <summary>
''' Request envelope for CmdTransModeSelect. Body is written as the CmdTransModeSelect element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdTransModeSelectRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdTransModeSelect", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.CmdTransModeSelectRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.CmdTransModeSelectRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Adds two Integers after the shared fields, giving the sequence csn, tidList, cmdSrc, transMode,
''' deviceModel.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdTransModeSelectRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode
    
    ''' <summary>
    ''' transMode is a raw Integer rather than an enum, so this class places no limit on its values.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public transMode As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public deviceModel As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' transMode comes before deviceModel, matching orders 3 and 4. Both are Integer, so a
    ''' positional swap still compiles.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal transMode As Integer, ByVal deviceModel As Integer)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.transMode = transMode
        Me.deviceModel = deviceModel
    End Sub
End Class

''' <summary>
''' The reply element is expected under the name CmdTransModeSelectResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdTransModeSelectResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdTransModeSelectResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.CmdTransModeSelectResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.CmdTransModeSelectResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The reply holds only a string result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdTransModeSelectResponseBody
    
    ''' <summary>
    ''' Nothing on the sending side omits the element, and a missing element on the reading side
    ''' leaves this field as Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdTransModeSelectResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CmdTransModeSelectResult As String)
        MyBase.New
        Me.CmdTransModeSelectResult = CmdTransModeSelectResult
    End Sub
End Class

''' <summary>
''' Parameter body for the distance command: the shared fields, then an enum mode at order 3 and an
''' Integer distance at order 4.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdSetDistanceRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode
    
    ''' <summary>
    ''' Written by enum member name, as the other enum fields are.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public modeSelect As VoiceBoxService.MainService.EnumDistanceMode
    
    ''' <summary>
    ''' The distance travels as a raw Integer with no unit or range fixed here, so 0 and negative
    ''' values are sent as given.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public distanceToSet As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments are stored in field order; modeSelect and distanceToSet are not checked against
    ''' each other.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal modeSelect As VoiceBoxService.MainService.EnumDistanceMode, ByVal distanceToSet As Integer)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.modeSelect = modeSelect
        Me.distanceToSet = distanceToSet
    End Sub
End Class

''' <summary>
''' The reply element is expected under the name CmdSetDistanceResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdSetDistanceResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdSetDistanceResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.CmdSetDistanceResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.CmdSetDistanceResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Reply body for the distance command.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdSetDistanceResponseBody
    
    ''' <summary>
    ''' Callers should treat Nothing as "no result element received".
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdSetDistanceResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CmdSetDistanceResult As String)
        MyBase.New
        Me.CmdSetDistanceResult = CmdSetDistanceResult
    End Sub
End Class

''' <summary>
''' Request envelope for CmdUpdate. Its body carries only the shared fields.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdUpdateRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdUpdate", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.CmdUpdateRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.CmdUpdateRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Like the position request, this body has just csn, tidList and cmdSrc, so the data that
''' distinguishes it travels only in the element name CmdUpdate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdUpdateRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the three arguments. A Nothing tidList is left out of the XML.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
    End Sub
End Class

''' <summary>
''' The reply element is expected under the name CmdUpdateResponse in the request's namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdUpdateResponse
    
    ''' <summary>
    ''' The reply only fills Body when the element name and namespace match this attribute.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdUpdateResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.CmdUpdateResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.CmdUpdateResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

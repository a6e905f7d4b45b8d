' Defines the SOAP message shapes that a WCF client proxy uses to call vehicle query and report
' operations in the tempuri.org namespace. Each operation has two classes: an unwrapped message
' contract whose single Body member names the operation element, and a data contract body class
' whose public fields become that element's children in a fixed Order. Request bodies carry
' Integer keys, ULong time bounds, delimited strings and Boolean switches. Each response body
' carries one string result. A caller fills a body, puts it in the matching request message, and
' reads the result string from the Body of the response message; the classes share no state beyond
' these references. String fields marked EmitDefaultValue false are left out of the XML when
' Nothing, while every numeric and Boolean field is always written, even at 0 or False.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization


''' <summary>
''' DebuggerStepThrough makes the debugger step over these members, and EditorBrowsable Advanced can
''' hide the type from IntelliSense lists; neither attribute changes what is sent on the wire.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class QueryVehicleByCenterSnTerminalidRequestBody
    
    ''' <summary>
    ''' No EmitDefaultValue is set here, so a centerSn of 0 is still sent as an element with value 0
    ''' rather than dropped; the field name itself becomes the XML element name, so renaming the
    ''' field changes the contract.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centerSn As Integer
    
    ''' <summary>
    ''' When terminalID is Nothing the element is left out entirely, but an empty string is still
    ''' sent as an empty element, so the service sees these two cases differently.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public terminalID As String
    
    ''' <summary>
    ''' Order 2 places isTidLogin after terminalID; the serializer writes members by Order, and
    ''' reading expects the same sequence, so Order values must not be reshuffled.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public isTidLogin As Boolean
    
    ''' <summary>
    ''' Leaves centerSn 0, terminalID Nothing and isTidLogin False, which serialize as 0, no
    ''' element, and false.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal centerSn As Integer, ByVal terminalID As String, ByVal isTidLogin As Boolean)
        MyBase.New
        ' Me. is required because each parameter has the same name as its field, and VB names are
        ' case-insensitive; without it the parameter would be assigned to itself and the field
        ' would keep its default.
        Me.centerSn = centerSn
        Me.terminalID = terminalID
        Me.isTidLogin = isTidLogin
    End Sub
End Class

''' <summary>
''' The message is not wrapped, so WCF adds no extra wrapper element, and the Body member's own
''' element, named below, sits directly inside the SOAP body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class QueryVehicleByCenterSnTerminalidResponse
    
    ''' <summary>
    ''' The element name and namespace given here must match the reply element for Body to be read
    ''' from it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="QueryVehicleByCenterSnTerminalidResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As QueryVehicleByCenterSnTerminalidResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the reference it is given; passing Nothing leaves the message without a body object.
    ''' </summary>
    Public Sub New(ByVal Body As QueryVehicleByCenterSnTerminalidResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the reply of the QueryVehicleByCenterSnTerminalid operation as one string; any structure
''' inside that string comes from the service.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class QueryVehicleByCenterSnTerminalidResponseBody
    
    ''' <summary>
    ''' If the reply has no result element, this field stays Nothing, so callers must tell Nothing
    ''' apart from an empty string.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public QueryVehicleByCenterSnTerminalidResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Useful for building a reply by hand, for example in a test, without going through
    ''' deserialization.
    ''' </summary>
    Public Sub New(ByVal QueryVehicleByCenterSnTerminalidResult As String)
        MyBase.New
        Me.QueryVehicleByCenterSnTerminalidResult = QueryVehicleByCenterSnTerminalidResult
    End Sub
End Class

''' <summary>
''' Unlike the other requests, this operation's body carries no centersn or isTidLogin, only two
''' strings.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class QueryVehicleByTerminalidForZenriRenRequest
    
    ''' <summary>
    ''' Name sets the element, QueryVehicleByTerminalidForZenriRen, that wraps the two body fields
    ''' inside the SOAP body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="QueryVehicleByTerminalidForZenriRen", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As QueryVehicleByTerminalidForZenriRenRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As QueryVehicleByTerminalidForZenriRenRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Fields are written in the order terminalID then loginPwd; if both are Nothing, the operation
''' element is sent with no children.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class QueryVehicleByTerminalidForZenriRenRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public terminalID As String
    
    ''' <summary>
    ''' loginPwd is written as plain element text in the message body; whether it is protected in
    ''' transit depends on the binding's transport or message security settings.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public loginPwd As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments follow the element order, so New("A1", "x") sends terminalID A1 first and loginPwd
    ''' x second.
    ''' </summary>
    Public Sub New(ByVal terminalID As String, ByVal loginPwd As String)
        MyBase.New
        Me.terminalID = terminalID
        Me.loginPwd = loginPwd
    End Sub
End Class

''' <summary>
''' Its five members, their types and their Order values are identical to
''' CmdVehicleDistanceReportRequestBody, so the two bodies differ only in type name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CmdNormalReportRequestBody
    
    ''' <summary>
    ''' The field here is centersn in lower case, unlike centerSn in the query body; XML element
    ''' names are case-sensitive, so each spelling must be kept as it stands.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    ''' <summary>
    ''' startTime and endTime are ULong, so negative values cannot be expressed and they serialize
    ''' as unsigned 64-bit numbers; nothing here checks that startTime is not after endTime.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public startTime As ULong
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public endTime As ULong
    
    ''' <summary>
    ''' vsnGroup is a single string, not a list type, so several values have to be joined into it by
    ''' the caller in whatever format the service reads.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public vsnGroup As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters mirror Order 0 to 4, so New(7, 100UL, 200UL, Nothing, True) sends centersn 7,
    ''' startTime 100, endTime 200, no vsnGroup element, and isTidLogin true.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnGroup As String, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.centersn = centersn
        Me.startTime = startTime
        Me.endTime = endTime
        Me.vsnGroup = vsnGroup
        Me.isTidLogin = isTidLogin
    End Sub
End Class

''' <summary>
''' Reply message for CmdNormalReport; the result is read through Body, which stays Nothing if no
''' matching element arrives.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CmdNormalReportResponse
    
    ''' <summary>
    ''' The reply element is expected to be named CmdNormalReportResponse in the tempuri.org
    ''' namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdNormalReportResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdNormalReportResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdNormalReportResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request message whose SOAP body holds a CmdVehicleDistanceReport element built from the body
''' fields.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CmdVehicleDistanceReportRequest
    
    ''' <summary>
    ''' Because the message is unwrapped, this Name is the outermost element the service sees inside
    ''' the SOAP body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdVehicleDistanceReport", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdVehicleDistanceReportRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdVehicleDistanceReportRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Same layout as CmdNormalReportRequestBody: centersn, the two ULong bounds, vsnGroup, then
''' isTidLogin.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CmdVehicleDistanceReportRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public startTime As ULong
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public endTime As ULong
    
    ''' <summary>
    ''' A Nothing vsnGroup leaves the element out, so the service receives only the four value-type
    ''' members.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public vsnGroup As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Five positional arguments; startTime and endTime share a type, so swapping them compiles
    ''' without any warning.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnGroup As String, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.centersn = centersn
        Me.startTime = startTime
        Me.endTime = endTime
        Me.vsnGroup = vsnGroup
        Me.isTidLogin = isTidLogin
    End Sub
End Class

''' <summary>
''' Reply message for CmdVehicleDistanceReport, built when the proxy reads the service's answer.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CmdVehicleDistanceReportResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdVehicleDistanceReportResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdVehicleDistanceReportResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdVehicleDistanceReportResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Carries the distance report result as one string rather than typed fields, so any parsing
''' happens in the caller.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CmdVehicleDistanceReportResponseBody
    
    ''' <summary>
    ''' Missing in the reply means Nothing here, which differs from a returned empty string.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdVehicleDistanceReportResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CmdVehicleDistanceReportResult As String)
        MyBase.New
        Me.CmdVehicleDistanceReportResult = CmdVehicleDistanceReportResult
    End Sub
End Class

''' <summary>
''' Request message for CmdOilReportExtend; its body is the largest in this file.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CmdOilReportExtendRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdOilReportExtend", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdOilReportExtendRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdOilReportExtendRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Orders 0 to 4 repeat the common report prefix with vsnStrList in place of vsnGroup, and Orders 5
''' to 7 add filterPercent, isNeedFilter and viewMode.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CmdOilReportExtendRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public startTime As ULong
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public endTime As ULong
    
    ''' <summary>
    ''' Named vsnStrList rather than vsnGroup; since the element name follows the field name, the
    ''' two are not interchangeable on the wire.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public vsnStrList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public isTidLogin As Boolean
    
    ''' <summary>
    ''' filterPercent is a Double that is sent even when it is 0.0; nothing here limits its range,
    ''' so the scale the service expects is the caller's concern.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
    Public filterPercent As Double
    
    ''' <summary>
    ''' isNeedFilter and filterPercent travel as separate elements; the body does not tie them
    ''' together, so filterPercent is still sent when isNeedFilter is False.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
    Public isNeedFilter As Boolean
    
    ''' <summary>
    ''' viewMode is a plain Integer with no enum behind it here, so the accepted values are whatever
    ''' the service recognises.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
    Public viewMode As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Eight positional arguments in Order sequence; isTidLogin and isNeedFilter are both Boolean,
    ''' so swapping them compiles without error, and named arguments make calls easier to check.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnStrList As String, ByVal isTidLogin As Boolean, ByVal filterPercent As Double, ByVal isNeedFilter As Boolean, ByVal viewMode As Integer)
        MyBase.New
        Me.centersn = centersn
        Me.startTime = startTime
        Me.endTime = endTime
        Me.vsnStrList = vsnStrList
        Me.isTidLogin = isTidLogin
        Me.filterPercent = filterPercent
        Me.isNeedFilter = isNeedFilter
        Me.viewMode = viewMode
    End Sub
End Class

''' <summary>
''' Reply message paired with CmdOilReportExtendRequest.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CmdOilReportExtendResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdOilReportExtendResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdOilReportExtendResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdOilReportExtendResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' One string result for the extended oil report; a typed view of it has to be built by the caller.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CmdOilReportExtendResponseBody
    
    ''' <summary>
    ''' Stays Nothing when the reply omits this element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdOilReportExtendResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CmdOilReportExtendResult As String)
        MyBase.New
        Me.CmdOilReportExtendResult = CmdOilReportExtendResult
    End Sub
End Class

''' <summary>
''' Request message for CmdOilReportExtendOil, whose body element is named below.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CmdOilReportExtendOilRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdOilReportExtendOil", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdOilReportExtendOilRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdOilReportExtendOilRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Uses the same first six members and Order values as CmdOilReportExtendRequestBody, but has no
''' isNeedFilter or viewMode.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CmdOilReportExtendOilRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public startTime As ULong
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public endTime As ULong
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public vsnStrList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public isTidLogin As Boolean
    
    ''' <summary>
    ''' filterPercent is the last member at Order 5; any new member needs a higher Order so the
    ''' existing positions stay where the service expects them.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
    Public filterPercent As Double
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Six arguments in Order sequence, for example New(3, 0UL, 10UL, "a,b", False, 0.5) sends
    ''' every member, including startTime 0 and isTidLogin false.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnStrList As String, ByVal isTidLogin As Boolean, ByVal filterPercent As Double)
        MyBase.New
        Me.centersn = centersn
        Me.startTime = startTime
        Me.endTime = endTime
        Me.vsnStrList = vsnStrList
        Me.isTidLogin = isTidLogin
        Me.filterPercent = filterPercent
    End Sub
End Class

''' <summary>
''' Reply message for CmdOilReportExtendOil.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CmdOilReportExtendOilResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdOilReportExtendOilResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdOilReportExtendOilResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdOilReportExtendOilResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the oil result as a single string, read from the CmdOilReportExtendOilResult element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CmdOilReportExtendOilResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdOilReportExtendOilResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CmdOilReportExtendOilResult As String)
        MyBase.New
        Me.CmdOilReportExtendOilResult = CmdOilReportExtendOilResult
    End Sub
End Class

''' <summary>
''' Request message whose body becomes the CmdDailyReport element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CmdDailyReportRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdDailyReport", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdDailyReportRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdDailyReportRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Uses vsnStrList like the oil bodies but only the five common members, in the same order as the
''' normal report body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CmdDailyReportRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public startTime As ULong
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public endTime As ULong
    
    ''' <summary>
    ''' A Nothing vsnStrList is omitted, while an empty string is sent as an empty element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public vsnStrList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnStrList As String, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.centersn = centersn
        Me.startTime = startTime
        Me.endTime = endTime
        Me.vsnStrList = vsnStrList
        Me.isTidLogin = isTidLogin
    End Sub
End Class

''' <summary>
''' Reply message for CmdDailyReport.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CmdDailyReportResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdDailyReportResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdDailyReportResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdDailyReportResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The daily report result arrives as one string with no further structure defined here.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CmdDailyReportResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdDailyReportResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CmdDailyReportResult As String)
        MyBase.New
        Me.CmdDailyReportResult = CmdDailyReportResult
    End Sub
End Class

''' <summary>
''' Request message whose body becomes the CmdPhotoReport element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CmdPhotoReportRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdPhotoReport", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdPhotoReportRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdPhotoReportRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' cameraNum is inserted at Order 4, which moves isTidLogin to Order 5, unlike the other report
''' bodies, where isTidLogin sits at Order 4.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CmdPhotoReportRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public startTime As ULong
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public endTime As ULong
    
    ''' <summary>
    ''' Same single-string vsnGroup as the normal and distance bodies; Nothing drops the element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public vsnGroup As String
    
    ''' <summary>
    ''' cameraNum is always sent, so 0 reaches the service as an explicit value rather than as a
    ''' missing element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public cameraNum As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' cameraNum comes before isTidLogin in the argument list, matching their Order values, so
    ''' New(1, 0UL, 5UL, "g", 2, True) sends cameraNum 2 then isTidLogin true.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vsnGroup As String, ByVal cameraNum As Integer, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.centersn = centersn
        Me.startTime = startTime
        Me.endTime = endTime
        Me.vsnGroup = vsnGroup
        Me.cameraNum = cameraNum
        Me.isTidLogin = isTidLogin
    End Sub
End Class

''' <summary>
''' Reply message for CmdPhotoReport; its body type is referenced through Body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CmdPhotoReportResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdPhotoReportResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdPhotoReportResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdPhotoReportResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request message for CmdPhotoDelete, which sends no time range, only the items named in its body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CmdPhotoDeleteRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdPhotoDelete", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdPhotoDeleteRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdPhotoDeleteRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Three members in Order: centersn, photoDeleteStr, then isTidLogin.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CmdPhotoDeleteRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    ''' <summary>
    ''' photoDeleteStr carries the delete targets as one string; when it is Nothing the element is
    ''' omitted and the service receives only centersn and isTidLogin.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public photoDeleteStr As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Fields are assigned through Me. because each parameter shares its field's name.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal photoDeleteStr As String, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.centersn = centersn
        Me.photoDeleteStr = photoDeleteStr
        Me.isTidLogin = isTidLogin
    End Sub
End Class

''' <summary>
''' Reply message for CmdPhotoDelete, expected under the CmdPhotoDeleteResponse element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CmdPhotoDeleteResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdPhotoDeleteResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdPhotoDeleteResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the given body reference; the proxy fills Body when it reads the service's reply.
    ''' </summary>
    Public Sub New(ByVal Body As CmdPhotoDeleteResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

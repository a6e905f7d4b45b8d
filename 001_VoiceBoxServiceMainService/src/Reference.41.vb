Option Strict On
Option Explicit On


''' <summary>
''' Request envelope for the GetPlanetDataByTerminalidNoZip call. The message contract is unwrapped,
''' so the single Body member is written directly as the SOAP body's child element. It is not nested
''' inside an element named after this class, so the element name comes only from the
''' MessageBodyMemberAttribute below.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetPlanetDataByTerminalidNoZipRequest
    
    ''' <summary>
    ''' The Name and Namespace here, not the field name Body, appear on the wire, and the service
    ''' matches them to pick the operation. Renaming the field is harmless, but changing Name or
    ''' Namespace stops the call from reaching GetPlanetDataByTerminalidNoZip. Order 0 is the only
    ''' body part.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetPlanetDataByTerminalidNoZip", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetPlanetDataByTerminalidNoZipRequestBody
    
    ''' <summary>
    ''' Leaves Body as Nothing. Callers must assign a body before the request is sent, because this
    ''' constructor does no setup of its own.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given reference as is, with no check or copy. Later changes to that body object
    ''' show through this request, and Nothing is accepted without complaint.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetPlanetDataByTerminalidNoZipRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Parameter block for GetPlanetDataByTerminalidNoZip. No DataMember sets a Name, so each field
''' name is its XML element name and must keep the exact spelling and case the service expects.
''' Order 0 through 6 fixes the element sequence, so new members need higher Order values to avoid
''' reshuffling the existing ones.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetPlanetDataByTerminalidNoZipRequestBody
    
    ''' <summary>
    ''' EmitDefaultValue false means a Nothing terminalid is left out of the message entirely rather
    ''' than sent as a nil element. An empty string is still written, so the service can tell the
    ''' two cases apart.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public terminalid As String
    
    ''' <summary>
    ''' Unsigned 64-bit, so a start time can never be negative. Nothing here compares it with
    ''' endTime, so a range with statTime greater than endTime is passed to the service unchanged.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public statTime As ULong
    
    ''' <summary>
    ''' Uses the same encoding as statTime. Value types keep the default EmitDefaultValue of True,
    ''' so 0 is written as an element rather than dropped.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public endTime As ULong
    
    ''' <summary>
    ''' Booleans are always serialized, including False. An unset flag and an explicit False
    ''' therefore look identical to the service.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public downloadZero As Boolean
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public isReal As Boolean
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
    Public isTidLogin As Boolean
    
    ''' <summary>
    ''' Last member at Order 6. Reordering any of these attributes changes the XML element sequence
    ''' the receiver reads.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
    Public isContainsInvalid As Boolean
    
    ''' <summary>
    ''' Leaves terminalid as Nothing, so it is omitted when sent. Both times start at 0 and all four
    ''' flags start False, and the public fields can be filled in afterwards.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies each argument into the field of the same name, with no validation. For example,
    ''' New("T1", 100UL, 200UL, False, True, False, False) produces elements terminalid, statTime,
    ''' endTime, downloadZero, isReal, isTidLogin, isContainsInvalid in that order, carrying those
    ''' values.
    ''' </summary>
    Public Sub New(ByVal terminalid As String, ByVal statTime As ULong, ByVal endTime As ULong, ByVal downloadZero As Boolean, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean)
        MyBase.New
        Me.terminalid = terminalid
        Me.statTime = statTime
        Me.endTime = endTime
        Me.downloadZero = downloadZero
        Me.isReal = isReal
        Me.isTidLogin = isTidLogin
        Me.isContainsInvalid = isContainsInvalid
    End Sub
End Class

''' <summary>
''' Response envelope for GetPlanetDataByTerminalidNoZip. It is unwrapped like the request, so its
''' one body member is read straight from the element named in the attribute below.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetPlanetDataByTerminalidNoZipResponse
    
    ''' <summary>
    ''' An incoming body element must carry this Name and Namespace to be bound to Body. The
    ''' Response suffix is what distinguishes it from the request element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetPlanetDataByTerminalidNoZipResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetPlanetDataByTerminalidNoZipResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps an existing response body by reference without copying it.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetPlanetDataByTerminalidNoZipResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Result body for GetPlanetDataByTerminalidNoZip, holding a single string with no structure
''' imposed by this class.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetPlanetDataByTerminalidNoZipResponseBody
    
    ''' <summary>
    ''' With EmitDefaultValue false, a Nothing result is not written. When reading, the member is
    ''' not marked IsRequired, so an absent element leaves it Nothing, and callers should test for
    ''' Nothing before using it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetPlanetDataByTerminalidNoZipResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the result directly; useful when building a response by hand, for example in tests.
    ''' </summary>
    Public Sub New(ByVal GetPlanetDataByTerminalidNoZipResult As String)
        MyBase.New
        Me.GetPlanetDataByTerminalidNoZipResult = GetPlanetDataByTerminalidNoZipResult
    End Sub
End Class

''' <summary>
''' Request envelope for GetPlanetDataByTerminalid. Its layout matches the NoZip request, and the
''' two differ only in the body element name, which alone decides which operation the service runs.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetPlanetDataByTerminalidRequest
    
    ''' <summary>
    ''' Keep this Name distinct from GetPlanetDataByTerminalidNoZip. The two bodies are identical in
    ''' shape, so the element name is the only thing separating the calls.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetPlanetDataByTerminalid", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetPlanetDataByTerminalidRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetPlanetDataByTerminalidRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Same members, types and Order values as GetPlanetDataByTerminalidNoZipRequestBody. The classes
''' are unrelated types, though, so a value of one cannot be passed where the other is expected, and
''' its fields must be copied across.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetPlanetDataByTerminalidRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public terminalid As String
    
    ''' <summary>
    ''' Both times travel as unsigned 64-bit values. The units are not set here and must agree with
    ''' what the service reads.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public statTime As ULong
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public endTime As ULong
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public downloadZero As Boolean
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public isReal As Boolean
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
    Public isTidLogin As Boolean
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
    Public isContainsInvalid As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the seven arguments positionally, so swapping statTime and endTime or two of the
    ''' Boolean flags compiles silently and sends the wrong values.
    ''' </summary>
    Public Sub New(ByVal terminalid As String, ByVal statTime As ULong, ByVal endTime As ULong, ByVal downloadZero As Boolean, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean)
        MyBase.New
        Me.terminalid = terminalid
        Me.statTime = statTime
        Me.endTime = endTime
        Me.downloadZero = downloadZero
        Me.isReal = isReal
        Me.isTidLogin = isTidLogin
        Me.isContainsInvalid = isContainsInvalid
    End Sub
End Class

''' <summary>
''' Response envelope for GetPlanetDataByTerminalid, unwrapped so Body maps directly to the named
''' result element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetPlanetDataByTerminalidResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetPlanetDataByTerminalidResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetPlanetDataByTerminalidResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetPlanetDataByTerminalidResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Single-string result body for GetPlanetDataByTerminalid. A missing element leaves the result
''' Nothing.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetPlanetDataByTerminalidResponseBody
    
    ''' <summary>
    ''' The element name equals the field name, so renaming this field would stop incoming results
    ''' from binding.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetPlanetDataByTerminalidResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetPlanetDataByTerminalidResult As String)
        MyBase.New
        Me.GetPlanetDataByTerminalidResult = GetPlanetDataByTerminalidResult
    End Sub
End Class

''' <summary>
''' Request envelope for GetPlanetDataByCenterSNVehicleSN. The body element name selects the
''' operation, as with the terminalid variants.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetPlanetDataByCenterSNVehicleSNRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetPlanetDataByCenterSNVehicleSN", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetPlanetDataByCenterSNVehicleSNRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetPlanetDataByCenterSNVehicleSNRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Identifies the target by two integers instead of a terminalid string. This shifts the shared
''' time and flag members to Order 2 through 7, so the element order is centersn, vehicleSn,
''' statTime, endTime, then the four flags.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetPlanetDataByCenterSNVehicleSNRequestBody
    
    ''' <summary>
    ''' An Integer with the default EmitDefaultValue, so 0 is always sent rather than omitted. The
    ''' service cannot tell an unset centersn from an explicit zero.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    ''' <summary>
    ''' The casing differs between centersn and vehicleSn. XML element names are case-sensitive, so
    ''' each must keep its exact spelling to match the service.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public vehicleSn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public statTime As ULong
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public endTime As ULong
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public downloadZero As Boolean
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
    Public isReal As Boolean
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
    Public isTidLogin As Boolean
    
    ''' <summary>
    ''' The last of the four flags shared with the terminalid requests. Here it sits at Order 7
    ''' because of the two leading integer members.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
    Public isContainsInvalid As Boolean
    
    ''' <summary>
    ''' Both identifiers start at 0 and every flag at False. Since none of these members is ever
    ''' omitted, sending this unchanged transmits zeros for everything.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Positional copy of eight arguments with no range or ordering checks. For example, New(3, 17,
    ''' 0UL, 0UL, False, False, False, False) sends centersn 3, vehicleSn 17 and an all-zero time
    ''' range.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal vehicleSn As Integer, ByVal statTime As ULong, ByVal endTime As ULong, ByVal downloadZero As Boolean, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean)
        MyBase.New
        Me.centersn = centersn
        Me.vehicleSn = vehicleSn
        Me.statTime = statTime
        Me.endTime = endTime
        Me.downloadZero = downloadZero
        Me.isReal = isReal
        Me.isTidLogin = isTidLogin
        Me.isContainsInvalid = isContainsInvalid
    End Sub
End Class

''' <summary>
''' Response envelope for GetPlanetDataByCenterSNVehicleSN.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetPlanetDataByCenterSNVehicleSNResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetPlanetDataByCenterSNVehicleSNResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetPlanetDataByCenterSNVehicleSNResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetPlanetDataByCenterSNVehicleSNResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the string result of GetPlanetDataByCenterSNVehicleSN. An absent element leaves it
''' Nothing, so test it before parsing.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetPlanetDataByCenterSNVehicleSNResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetPlanetDataByCenterSNVehicleSNResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetPlanetDataByCenterSNVehicleSNResult As String)
        MyBase.New
        Me.GetPlanetDataByCenterSNVehicleSNResult = GetPlanetDataByCenterSNVehicleSNResult
    End Sub
End Class

''' <summary>
''' Request envelope for GetPlanetDataWithReport. Its body carries the same eight members as the
''' CenterSNVehicleSN request, so only the element name GetPlanetDataWithReport tells the service
''' which operation to run.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetPlanetDataWithReportRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetPlanetDataWithReport", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetPlanetDataWithReportRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetPlanetDataWithReportRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Mirrors GetPlanetDataByCenterSNVehicleSNRequestBody member for member, including names, case and
''' Order. Any change to one that should apply to both must be made in each class separately.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetPlanetDataWithReportRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public vehicleSn As Integer
    
    ''' <summary>
    ''' Order 2 places the time range after the two integer identifiers. The receiver reads the
    ''' elements in this sequence.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public statTime As ULong
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public endTime As ULong
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public downloadZero As Boolean
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
    Public isReal As Boolean
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
    Public isTidLogin As Boolean
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
    Public isContainsInvalid As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Same positional assignment as the CenterSNVehicleSN body, with no validation of identifiers
    ''' or time range.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal vehicleSn As Integer, ByVal statTime As ULong, ByVal endTime As ULong, ByVal downloadZero As Boolean, ByVal isReal As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean)
        MyBase.New
        Me.centersn = centersn
        Me.vehicleSn = vehicleSn
        Me.statTime = statTime
        Me.endTime = endTime
        Me.downloadZero = downloadZero
        Me.isReal = isReal
        Me.isTidLogin = isTidLogin
        Me.isContainsInvalid = isContainsInvalid
    End Sub
End Class

''' <summary>
''' Response envelope for GetPlanetDataWithReport.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetPlanetDataWithReportResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetPlanetDataWithReportResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetPlanetDataWithReportResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetPlanetDataWithReportResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' String result body for GetPlanetDataWithReport.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetPlanetDataWithReportResponseBody
    
    ''' <summary>
    ''' Omitted on write when Nothing, and left Nothing on read when the element is missing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetPlanetDataWithReportResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetPlanetDataWithReportResult As String)
        MyBase.New
        Me.GetPlanetDataWithReportResult = GetPlanetDataWithReportResult
    End Sub
End Class

''' <summary>
''' Request envelope for GetStopPointsReport, unwrapped so the body element GetStopPointsReport
''' holds the parameters directly.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetStopPointsReportRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetStopPointsReport", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetStopPointsReportRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetStopPointsReportRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Parameters for GetStopPointsReport: one integer, one string and a time range, with none of the
''' Boolean flags the planet-data requests carry.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetStopPointsReportRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    ''' <summary>
    ''' A single string, omitted when Nothing. This class imposes no format on its contents, so the
    ''' caller must build it in whatever layout the service parses.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    ''' <summary>
    ''' The time range here sits at Order 2 and 3, after centersn and tidList.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public statTime As ULong
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public endTime As ULong
    
    ''' <summary>
    ''' Leaves tidList Nothing, so the serialized body carries only centersn and the two times, all
    ''' zero.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the four arguments in declaration order without checks, so an empty tidList is sent
    ''' as an empty element rather than omitted.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal tidList As String, ByVal statTime As ULong, ByVal endTime As ULong)
        MyBase.New
        Me.centersn = centersn
        Me.tidList = tidList
        Me.statTime = statTime
        Me.endTime = endTime
    End Sub
End Class

''' <summary>
''' Response envelope for GetStopPointsReport.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetStopPointsReportResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetStopPointsReportResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetStopPointsReportResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetStopPointsReportResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' String result body for GetStopPointsReport.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetStopPointsReportResponseBody
    
    ''' <summary>
    ''' This field name is the element the service must return. Missing means Nothing here.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetStopPointsReportResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetStopPointsReportResult As String)
        MyBase.New
        Me.GetStopPointsReportResult = GetStopPointsReportResult
    End Sub
End Class

''' <summary>
''' Request envelope for UpdateGroupByCenterSnGroupSn.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class UpdateGroupByCenterSnGroupSnRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateGroupByCenterSnGroupSn", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.UpdateGroupByCenterSnGroupSnRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.UpdateGroupByCenterSnGroupSnRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Parameters for UpdateGroupByCenterSnGroupSn. This body spells its first member centerSn with a
''' capital S, unlike the centersn used in the planet-data bodies, and the wire names follow that
''' spelling.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class UpdateGroupByCenterSnGroupSnRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centerSn As Integer
    
    ''' <summary>
    ''' The updated group data travels as one string and is dropped from the message when Nothing.
    ''' Its layout is not defined in this class.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public newGroupStr As String
    
    ''' <summary>
    ''' Always written, even when False, because Booleans keep the default EmitDefaultValue.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Direct field assignment. Nothing checks newGroupStr for Nothing or emptiness before sending.
    ''' </summary>
    Public Sub New(ByVal centerSn As Integer, ByVal newGroupStr As String, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.centerSn = centerSn
        Me.newGroupStr = newGroupStr
        Me.isTidLogin = isTidLogin
    End Sub
End Class

''' <summary>
''' Response envelope for UpdateGroupByCenterSnGroupSn.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class UpdateGroupByCenterSnGroupSnResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateGroupByCenterSnGroupSnResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.UpdateGroupByCenterSnGroupSnResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.UpdateGroupByCenterSnGroupSnResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' String result body for UpdateGroupByCenterSnGroupSn.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class UpdateGroupByCenterSnGroupSnResponseBody
    
    ''' <summary>
    ''' Absent or Nothing results both surface as Nothing to the caller.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public UpdateGroupByCenterSnGroupSnResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal UpdateGroupByCenterSnGroupSnResult As String)
        MyBase.New
        Me.UpdateGroupByCenterSnGroupSnResult = UpdateGroupByCenterSnGroupSnResult
    End Sub
End Class

''' <summary>
''' Request envelope for AddGroupByCenterSnGroupSn. Its Body type carries the parameters, and the
''' body element name AddGroupByCenterSnGroupSn selects the operation.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class AddGroupByCenterSnGroupSnRequest
    
    ''' <summary>
    ''' The element name must match the service operation exactly, including case.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddGroupByCenterSnGroupSn", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.AddGroupByCenterSnGroupSnRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.AddGroupByCenterSnGroupSnRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Result body returned by DeleteGroupByCenterSnGroupSn, a single string like the other group
''' operations.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DeleteGroupByCenterSnGroupSnResponseBody
    
    ''' <summary>
    ''' Omitted when Nothing. Callers must handle a missing result as Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public DeleteGroupByCenterSnGroupSnResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DeleteGroupByCenterSnGroupSnResult As String)
        MyBase.New
        Me.DeleteGroupByCenterSnGroupSnResult = DeleteGroupByCenterSnGroupSnResult
    End Sub
End Class

''' <summary>
''' Parameters for AddIMEIVehicleByCenterSnForZenriRen. All four members are strings with
''' EmitDefaultValue false, so any left Nothing is dropped from the message rather than sent as nil.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AddIMEIVehicleByCenterSnForZenriRenRequestBody
    
    ''' <summary>
    ''' The imei is sent as text, so leading zeros or other formatting are kept exactly as supplied.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public imei As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public username As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public phone As String
    
    ''' <summary>
    ''' Copied verbatim into the message like the other strings. This class applies no
    ''' transformation to it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public loginPwd As String
    
    ''' <summary>
    ''' Leaves every member Nothing, which would produce a body element with no children at all.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the four strings positionally. They share one type, so passing username and phone in
    ''' swapped order compiles without warning.
    ''' </summary>
    Public Sub New(ByVal imei As String, ByVal username As String, ByVal phone As String, ByVal loginPwd As String)
        MyBase.New
        Me.imei = imei
        Me.username = username
        Me.phone = phone
        Me.loginPwd = loginPwd
    End Sub
End Class

''' <summary>
''' String result body for AddIMEIVehicleByCenterSnForZenriRen.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AddIMEIVehicleByCenterSnForZenriRenResponseBody
    
    ''' <summary>
    ''' Nothing when the service sends no result element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public AddIMEIVehicleByCenterSnForZenriRenResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal AddIMEIVehicleByCenterSnForZenriRenResult As String)
        MyBase.New
        Me.AddIMEIVehicleByCenterSnForZenriRenResult = AddIMEIVehicleByCenterSnForZenriRenResult
    End Sub
End Class

''' <summary>
''' Request envelope for DeleteVehicleByCenterSnVehicleSn. The body element name routes it to that
''' operation.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DeleteVehicleByCenterSnVehicleSnRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteVehicleByCenterSnVehicleSn", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.DeleteVehicleByCenterSnVehicleSnRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.DeleteVehicleByCenterSnVehicleSnRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Parameters for QueryVehicleByCenterSnVehicleNo: an integer centerSn, a vehicle number string and
''' the isTidLogin flag, serialized in that order.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class QueryVehicleByCenterSnVehicleNoRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centerSn As Integer
    
    ''' <summary>
    ''' The vehicle number is a string, omitted when Nothing. An empty string is still sent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public vehicleNo As String
    
    ''' <summary>
    ''' Always serialized, so False is transmitted explicitly.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Positional copy of the three arguments with no validation.
    ''' </summary>
    Public Sub New(ByVal centerSn As Integer, ByVal vehicleNo As String, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.centerSn = centerSn
        Me.vehicleNo = vehicleNo
        Me.isTidLogin = isTidLogin
    End Sub
End Class

''' <summary>
''' Response envelope for QueryVehicleByTerminalidForZenriRen.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class QueryVehicleByTerminalidForZenriRenResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="QueryVehicleByTerminalidForZenriRenResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.QueryVehicleByTerminalidForZenriRenResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.QueryVehicleByTerminalidForZenriRenResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' String result body for QueryVehicleByTerminalidForZenriRen.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class QueryVehicleByTerminalidForZenriRenResponseBody
    
    ''' <summary>
    ''' The element name must match this field exactly for the result to bind. Otherwise it stays
    ''' Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public QueryVehicleByTerminalidForZenriRenResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal QueryVehicleByTerminalidForZenriRenResult As String)
        MyBase.New
        Me.QueryVehicleByTerminalidForZenriRenResult = QueryVehicleByTerminalidForZenriRenResult
    End Sub
End Class

''' <summary>
''' Request envelope for CmdNormalReport. The body element name CmdNormalReport picks the operation.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdNormalReportRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdNormalReport", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.CmdNormalReportRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.CmdNormalReportRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Result body for CmdNormalReport. Unlike the other results in this file, its member is typed
''' Object rather than String.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdNormalReportResponseBody
    
    ''' <summary>
    ''' Declared as Object, so the serializer records the runtime type of the value. On reading,
    ''' that type must be one the serializer can resolve, or deserialization fails. Callers need to
    ''' check and cast the result before use.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdNormalReportResult As Object
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Accepts any object, including Nothing, which is then omitted when written.
    ''' </summary>
    Public Sub New(ByVal CmdNormalReportResult As Object)
        MyBase.New
        Me.CmdNormalReportResult = CmdNormalReportResult
    End Sub
End Class

''' <summary>
''' String result body for CmdPhotoReport.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdPhotoReportResponseBody
    
    ''' <summary>
    ''' Omitted when Nothing. A missing element reads back as Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdPhotoReportResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CmdPhotoReportResult As String)
        MyBase.New
        Me.CmdPhotoReportResult = CmdPhotoReportResult
    End Sub
End Class

''' <summary>
''' Request envelope for GetLastPlanetDataByCenterSNMultiVsn.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetLastPlanetDataByCenterSNMultiVsnRequest
    
    ''' <summary>
    ''' The service must receive exactly this element name and namespace to dispatch the call.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetLastPlanetDataByCenterSNMultiVsn", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetLastPlanetDataByCenterSNMultiVsnRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetLastPlanetDataByCenterSNMultiVsnRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Parameters for GetAllNextLevelSubUsersByCenterSN. The two strings are omitted when Nothing,
''' while the Boolean and both integers are always sent, even at their defaults.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetAllNextLevelSubUsersByCenterSNRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public userName As String
    
    ''' <summary>
    ''' Sent as plain element text when set, and left out of the message when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public pass As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public isTidLogin As Boolean
    
    ''' <summary>
    ''' An integer code passed through unchanged. Its accepted values are not defined in this class,
    ''' and 0 is sent when it is left unset.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public serviceType As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns five arguments positionally. userName and pass are both strings, so swapping them
    ''' compiles without error.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal serviceType As Integer)
        MyBase.New
        Me.centersn = centersn
        Me.userName = userName
        Me.pass = pass
        Me.isTidLogin = isTidLogin
        Me.serviceType = serviceType
    End Sub
End Class

''' <summary>
''' Request envelope for GetAllSubObjectByCenterSN, unwrapped like the others so Body maps straight
''' to the GetAllSubObjectByCenterSN element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetAllSubObjectByCenterSNRequest
    
    ''' <summary>
    ''' The Name on this attribute, not the Body field name, determines the SOAP body element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAllSubObjectByCenterSN", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetAllSubObjectByCenterSNRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the given body by reference. Later edits to that object change what this request
    ''' sends.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetAllSubObjectByCenterSNRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

Imports System.Runtime.Serialization
Imports System.ServiceModel


''' <summary>
''' Unwrapped message contract: with IsWrapped false no element named after this class is written,
''' so the Body field's "DeleteMapAddtionalsPoint" element becomes the direct child of the SOAP
''' body. The other attributes mark the type as tool-generated, hide it from ordinary IntelliSense
''' listings and let the debugger step over its members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DeleteMapAddtionalsPointRequest
    
    ''' <summary>
    ''' The Name and Namespace in this attribute, not the field or type name, decide which XML
    ''' element carries the body, so renaming the field is harmless while changing Name changes the
    ''' element that is sent.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteMapAddtionalsPoint", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.DeleteMapAddtionalsPointRequestBody
    
    ''' <summary>
    ''' Leaves Body as Nothing until the caller assigns it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given body reference without copying or checking it, so edits made to that body
    ''' object before the message is sent still reach the wire.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.DeleteMapAddtionalsPointRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Data contract for the point-deletion body: with no Name on the members, each field is written as
''' an element named exactly like the field, in tempuri.org, sorted by Order as csn, mmlStr,
''' isTidLogin.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DeleteMapAddtionalsPointRequestBody
    
    ''' <summary>
    ''' Uses the default EmitDefaultValue, so a csn of 0 is still written out rather than dropped.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' EmitDefaultValue false means a Nothing string produces no mmlStr element at all instead of
    ''' an explicit nil element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public mmlStr As String
    
    ''' <summary>
    ''' Always serialized, so False is sent explicitly and cannot be confused with an absent value.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns all three members in one step; for example New
    ''' DeleteMapAddtionalsPointRequestBody(12, Nothing, True) serializes csn as 12 and isTidLogin
    ''' as true, with no mmlStr element.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.csn = csn
        Me.mmlStr = mmlStr
        Me.isTidLogin = isTidLogin
    End Sub
End Class

''' <summary>
''' Response side of the point deletion: because it is unwrapped, the
''' "DeleteMapAddtionalsPointResponse" element read from the SOAP body is deserialized straight into
''' Body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DeleteMapAddtionalsPointResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteMapAddtionalsPointResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.DeleteMapAddtionalsPointResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the supplied response body reference as is.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.DeleteMapAddtionalsPointResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the single string result of the point deletion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DeleteMapAddtionalsPointResponseBody
    
    ''' <summary>
    ''' With EmitDefaultValue false, a Nothing result is never written, and a reply that lacks the
    ''' element leaves this field Nothing, so code that reads it has to handle Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public DeleteMapAddtionalsPointResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DeleteMapAddtionalsPointResult As String)
        MyBase.New
        Me.DeleteMapAddtionalsPointResult = DeleteMapAddtionalsPointResult
    End Sub
End Class

''' <summary>
''' Request message for deleting lines; the body travels under the element
''' "DeleteMapAddtionalsLine".
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DeleteMapAddtionalsLineRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteMapAddtionalsLine", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.DeleteMapAddtionalsLineRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.DeleteMapAddtionalsLineRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Same three-member layout as the point and region bodies, with the string member's element named
''' differently.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DeleteMapAddtionalsLineRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' The element is named mmlZipStr, unlike mmlStr in the point and region bodies; since the
    ''' field name is the wire name, renaming it to match would change what the service receives.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public mmlZipStr As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Example: New DeleteMapAddtionalsLineRequestBody(7, Nothing, False) sends csn 7 and
    ''' isTidLogin false, and omits mmlZipStr because it is Nothing.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal mmlZipStr As String, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.csn = csn
        Me.mmlZipStr = mmlZipStr
        Me.isTidLogin = isTidLogin
    End Sub
End Class

''' <summary>
''' Reply message for the line deletion, read from the unwrapped "DeleteMapAddtionalsLineResponse"
''' element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DeleteMapAddtionalsLineResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteMapAddtionalsLineResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.DeleteMapAddtionalsLineResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.DeleteMapAddtionalsLineResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request message for the Android update file operation; its body is written under the
''' "GetAndroidUpdateFile" element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetAndroidUpdateFileRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAndroidUpdateFile", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetAndroidUpdateFileRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetAndroidUpdateFileRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Reply message for the Android update file operation, filled from the
''' "GetAndroidUpdateFileResponse" element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetAndroidUpdateFileResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAndroidUpdateFileResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetAndroidUpdateFileResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetAndroidUpdateFileResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request message for deleting regions, unwrapped like the others so the
''' "DeleteMapAddtionalsRegion" element is the SOAP body's child.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DeleteMapAddtionalsRegionRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteMapAddtionalsRegion", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.DeleteMapAddtionalsRegionRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.DeleteMapAddtionalsRegionRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Member for member the same layout as the point body, but a separate type because it is bound to
''' a different operation element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DeleteMapAddtionalsRegionRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' A Nothing value is omitted from the XML, matching the rule on the point body's mmlStr.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public mmlStr As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Example: New DeleteMapAddtionalsRegionRequestBody(4, Nothing, True) produces csn 4 and
    ''' isTidLogin true only.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.csn = csn
        Me.mmlStr = mmlStr
        Me.isTidLogin = isTidLogin
    End Sub
End Class

''' <summary>
''' Reply message for the region deletion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DeleteMapAddtionalsRegionResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteMapAddtionalsRegionResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.DeleteMapAddtionalsRegionResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.DeleteMapAddtionalsRegionResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the single string result of the region deletion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DeleteMapAddtionalsRegionResponseBody
    
    ''' <summary>
    ''' Left Nothing when the reply carries no result element, because EmitDefaultValue is false.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public DeleteMapAddtionalsRegionResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DeleteMapAddtionalsRegionResult As String)
        MyBase.New
        Me.DeleteMapAddtionalsRegionResult = DeleteMapAddtionalsRegionResult
    End Sub
End Class

''' <summary>
''' Request message for the online vehicle report, carried under "GetOnlineVehicleReportByCentersn".
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetOnlineVehicleReportByCentersnRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetOnlineVehicleReportByCentersn", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetOnlineVehicleReportByCentersnRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetOnlineVehicleReportByCentersnRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Smaller body than the deletion bodies: only csn at Order 0 and isTidLogin at Order 1, both
''' always serialized.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetOnlineVehicleReportByCentersnRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Example: New GetOnlineVehicleReportByCentersnRequestBody(0, False) still writes both
    ''' elements, csn as 0 and isTidLogin as false, because neither member suppresses default
    ''' values.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.csn = csn
        Me.isTidLogin = isTidLogin
    End Sub
End Class

''' <summary>
''' Reply message for the online vehicle report.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetOnlineVehicleReportByCentersnResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetOnlineVehicleReportByCentersnResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetOnlineVehicleReportByCentersnResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetOnlineVehicleReportByCentersnResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the report result as one string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetOnlineVehicleReportByCentersnResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetOnlineVehicleReportByCentersnResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetOnlineVehicleReportByCentersnResult As String)
        MyBase.New
        Me.GetOnlineVehicleReportByCentersnResult = GetOnlineVehicleReportByCentersnResult
    End Sub
End Class

''' <summary>
''' Request message for the work-state report, carried under "GetWorkStateReport".
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetWorkStateReportRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetWorkStateReport", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetWorkStateReportRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetWorkStateReportRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Body with five members written in Order 0 to 4: csn, tidListStr, startDateNum, endDateNum,
''' isTidLogin; changing an Order value changes the element sequence on the wire.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetWorkStateReportRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted from the message when Nothing, because EmitDefaultValue is false.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidListStr As String
    
    ''' <summary>
    ''' ULong is unsigned 64-bit, so it holds 0 to 18446744073709551615 and cannot carry a negative
    ''' value; it is always serialized, 0 included.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public startDateNum As ULong
    
    ''' <summary>
    ''' Same type and serialization rules as startDateNum; nothing in this class checks that it is
    ''' not less than startDateNum.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public endDateNum As ULong
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Example: New GetWorkStateReportRequestBody(3, Nothing, 0UL, 0UL, False) sends csn 3,
    ''' startDateNum 0, endDateNum 0 and isTidLogin false, and leaves out tidListStr.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidListStr As String, ByVal startDateNum As ULong, ByVal endDateNum As ULong, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.csn = csn
        Me.tidListStr = tidListStr
        Me.startDateNum = startDateNum
        Me.endDateNum = endDateNum
        Me.isTidLogin = isTidLogin
    End Sub
End Class

''' <summary>
''' Reply message for the work-state report.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetWorkStateReportResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetWorkStateReportResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetWorkStateReportResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetWorkStateReportResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the work-state report as one string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetWorkStateReportResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetWorkStateReportResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetWorkStateReportResult As String)
        MyBase.New
        Me.GetWorkStateReportResult = GetWorkStateReportResult
    End Sub
End Class

''' <summary>
''' Request message for the offline vehicle report, carried under
''' "GetOfflineVehicleReportByCentersn".
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetOfflineVehicleReportByCentersnRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetOfflineVehicleReportByCentersn", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetOfflineVehicleReportByCentersnRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetOfflineVehicleReportByCentersnRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the offline report result as one string, left Nothing when the reply omits it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetOfflineVehicleReportByCentersnResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetOfflineVehicleReportByCentersnResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetOfflineVehicleReportByCentersnResult As String)
        MyBase.New
        Me.GetOfflineVehicleReportByCentersnResult = GetOfflineVehicleReportByCentersnResult
    End Sub
End Class

''' <summary>
''' Request message for the ConvertIp2Coor operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ConvertIp2CoorRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="ConvertIp2Coor", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.ConvertIp2CoorRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.ConvertIp2CoorRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The smallest body here: a single csn member, always serialized even when 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ConvertIp2CoorRequestBody
    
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
''' Reply message for ConvertIp2Coor, read from the "ConvertIp2CoorResponse" element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ConvertIp2CoorResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="ConvertIp2CoorResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.ConvertIp2CoorResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.ConvertIp2CoorResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the ConvertIp2Coor result as one string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ConvertIp2CoorResponseBody
    
    ''' <summary>
    ''' Nothing whenever the reply omits the element, since EmitDefaultValue is false.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public ConvertIp2CoorResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ConvertIp2CoorResult As String)
        MyBase.New
        Me.ConvertIp2CoorResult = ConvertIp2CoorResult
    End Sub
End Class

''' <summary>
''' Request message for the query command, carried under "CmdQuery".
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdQueryRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdQuery", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.CmdQueryRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.CmdQueryRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Command body combining the csn, an optional tidList string and two enum members, serialized in
''' that order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdQueryRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Plain string sent as is; no splitting or validation of its contents happens in this class,
    ''' and Nothing omits the element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    ''' <summary>
    ''' Enum member; the data contract serializer writes enum values as their member names, so
    ''' renaming a member of EnumUserLoginMode changes the text sent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public cmdSrc As EnumUserLoginMode
    
    ''' <summary>
    ''' Sits at Order 3 like subCmd in the cut body, but is typed EnumQueryCommand, so the two
    ''' command bodies accept different sub-command values.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public subCmd As EnumQueryCommand
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the four members in their serialization order; no member is checked.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal subCmd As EnumQueryCommand)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.subCmd = subCmd
    End Sub
End Class

''' <summary>
''' Reply message for the query command.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdQueryResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdQueryResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.CmdQueryResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.CmdQueryResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the query command's result as one string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdQueryResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdQueryResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CmdQueryResult As String)
        MyBase.New
        Me.CmdQueryResult = CmdQueryResult
    End Sub
End Class

''' <summary>
''' Request message for the cut command, carried under "CmdCut".
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdCutRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdCut", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.CmdCutRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.CmdCutRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Same member names and Order values as the query command body; only the subCmd type differs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdCutRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    ''' <summary>
    ''' Written as the EnumUserLoginMode member name, as in the query body.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public cmdSrc As EnumUserLoginMode
    
    ''' <summary>
    ''' Typed EnumCmdCutMode, so only that enum's values can be placed here.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public subCmd As EnumCmdCutMode
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the four arguments directly, with the same optional handling of a Nothing tidList as
    ''' the query body.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As EnumUserLoginMode, ByVal subCmd As EnumCmdCutMode)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.subCmd = subCmd
    End Sub
End Class

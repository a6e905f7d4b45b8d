Option Strict On
Option Explicit On

Imports System.ServiceModel

''' <summary>
''' Reply wrapper for HistoryRoadinfoUpdateIsBest; its element name is the operation name with
''' Response appended, the reply naming that every wrapper in this file follows.
''' </summary>
<MessageContract(IsWrapped:=False), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class HistoryRoadinfoUpdateIsBestResponse

    ''' <summary>
    ''' Order 0 on the single body member; any further MessageBodyMember would become a sibling
    ''' element directly in the SOAP body, since IsWrapped is False.
    ''' </summary>
    <MessageBodyMember(Name:="HistoryRoadinfoUpdateIsBestResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.HistoryRoadinfoUpdateIsBestResponseBody

    ''' <summary>
    ''' Explicit call to the Object constructor; Body stays Nothing until assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Stores the given reference, so changes made to that body object before the message is sent
    ''' appear in the message.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.HistoryRoadinfoUpdateIsBestResponseBody)
        MyBase.New()
        Me.Body = Body
    End Sub

End Class

''' <summary>
''' Request wrapper for ZipCodeQuery; for example, a body of (1, "a", "b", "c") is sent as a
''' ZipCodeQuery element holding zipType, provinceName, cityName and regionName in that order.
''' </summary>
<MessageContract(IsWrapped:=False), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class ZipCodeQueryRequest

    <MessageBodyMember(Name:="ZipCodeQuery", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.ZipCodeQueryRequestBody

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Takes the body built by the caller; the wrapper adds no fields of its own.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.ZipCodeQueryRequestBody)
        MyBase.New()
        Me.Body = Body
    End Sub

End Class

''' <summary>
''' The ZipCodeQueryResponse element carries ZipCodeQueryResult as its only child, or no child when
''' that result is Nothing.
''' </summary>
<MessageContract(IsWrapped:=False), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class ZipCodeQueryResponse

    <MessageBodyMember(Name:="ZipCodeQueryResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.ZipCodeQueryResponseBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As VoiceBoxService.MainService.ZipCodeQueryResponseBody)
        MyBase.New()
        Me.Body = Body
    End Sub

End Class

''' <summary>
''' UserAdviseAdd reply wrapper; like every Body here, its type is resolved in
''' VoiceBoxService.MainService.
''' </summary>
<MessageContract(IsWrapped:=False), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class UserAdviseAddResponse

    ''' <summary>
    ''' Element name UserAdviseAddResponse must match what the sender writes, or Body is left unset
    ''' on receipt.
    ''' </summary>
    <MessageBodyMember(Name:="UserAdviseAddResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.UserAdviseAddResponseBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As VoiceBoxService.MainService.UserAdviseAddResponseBody)
        MyBase.New()
        Me.Body = Body
    End Sub

End Class

''' <summary>
''' Request wrapper whose element UserAdviseQueryByUsername holds the single userName child.
''' </summary>
<MessageContract(IsWrapped:=False), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class UserAdviseQueryByUsernameRequest

    <MessageBodyMember(Name:="UserAdviseQueryByUsername", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.UserAdviseQueryByUsernameRequestBody

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' A body with a Nothing userName still produces the outer element, only without its child.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.UserAdviseQueryByUsernameRequestBody)
        MyBase.New()
        Me.Body = Body
    End Sub

End Class

''' <summary>
''' Reply wrapper for the username query, using the same Response naming as the other replies.
''' </summary>
<MessageContract(IsWrapped:=False), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class UserAdviseQueryByUsernameResponse

    <MessageBodyMember(Name:="UserAdviseQueryByUsernameResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.UserAdviseQueryByUsernameResponseBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As VoiceBoxService.MainService.UserAdviseQueryByUsernameResponseBody)
        MyBase.New()
        Me.Body = Body
    End Sub

End Class

''' <summary>
''' Date-range query wrapper; the element holds stStr, etStr and src in that order, with src always
''' present.
''' </summary>
<MessageContract(IsWrapped:=False), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class UserAdviseQueryByDateRequest

    <MessageBodyMember(Name:="UserAdviseQueryByDate", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.UserAdviseQueryByDateRequestBody

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Passing Nothing leaves Body unset, so the operation receives no arguments.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.UserAdviseQueryByDateRequestBody)
        MyBase.New()
        Me.Body = Body
    End Sub

End Class

''' <summary>
''' Reply wrapper whose body holds the date query result string.
''' </summary>
<MessageContract(IsWrapped:=False), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class UserAdviseQueryByDateResponse

    <MessageBodyMember(Name:="UserAdviseQueryByDateResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.UserAdviseQueryByDateResponseBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As VoiceBoxService.MainService.UserAdviseQueryByDateResponseBody)
        MyBase.New()
        Me.Body = Body
    End Sub

End Class

''' <summary>
''' Export request wrapper; the GetPlanetDataExport2Excel element holds seven children, including
''' the ULong time bounds and three Boolean flags.
''' </summary>
<MessageContract(IsWrapped:=False), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class GetPlanetDataExport2ExcelRequest

    <MessageBodyMember(Name:="GetPlanetDataExport2Excel", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.GetPlanetDataExport2ExcelRequestBody

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The body is stored as given; the values are not checked here, so statTime above endTime
    ''' passes through unchanged.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetPlanetDataExport2ExcelRequestBody)
        MyBase.New()
        Me.Body = Body
    End Sub

End Class

''' <summary>
''' Reply wrapper whose body carries the export outcome as one string.
''' </summary>
<MessageContract(IsWrapped:=False), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class GetPlanetDataExport2ExcelResponse

    <MessageBodyMember(Name:="GetPlanetDataExport2ExcelResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.GetPlanetDataExport2ExcelResponseBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetPlanetDataExport2ExcelResponseBody)
        MyBase.New()
        Me.Body = Body
    End Sub

End Class

''' <summary>
''' Wrapper for ExportOnlineFiveDataReportForZenriRen; its body holds only centersn.
''' </summary>
<MessageContract(IsWrapped:=False), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class ExportOnlineFiveDataReportForZenriRenRequest

    <MessageBodyMember(Name:="ExportOnlineFiveDataReportForZenriRen", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.ExportOnlineFiveDataReportForZenriRenRequestBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As VoiceBoxService.MainService.ExportOnlineFiveDataReportForZenriRenRequestBody)
        MyBase.New()
        Me.Body = Body
    End Sub

End Class

''' <summary>
''' Reply wrapper named with the same operation name plus Response.
''' </summary>
<MessageContract(IsWrapped:=False), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class ExportOnlineFiveDataReportForZenriRenResponse

    <MessageBodyMember(Name:="ExportOnlineFiveDataReportForZenriRenResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.ExportOnlineFiveDataReportForZenriRenResponseBody

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Wraps the reply body for the five-data report export unchanged.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.ExportOnlineFiveDataReportForZenriRenResponseBody)
        MyBase.New()
        Me.Body = Body
    End Sub

End Class

''' <summary>
''' Request wrapper for GetDriverListFromVehicle; the element name differs from GetDriverList only
''' by the FromVehicle suffix, which is what separates the two requests.
''' </summary>
<MessageContract(IsWrapped:=False), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class GetDriverListFromVehicleRequest

    <MessageBodyMember(Name:="GetDriverListFromVehicle", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.GetDriverListFromVehicleRequestBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetDriverListFromVehicleRequestBody)
        MyBase.New()
        Me.Body = Body
    End Sub

End Class

''' <summary>
''' GetDriverList request wrapper; the element name GetDriverList is the only thing that tells it
''' apart on the wire.
''' </summary>
<MessageContract(IsWrapped:=False), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class GetDriverListRequest

    <MessageBodyMember(Name:="GetDriverList", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.GetDriverListRequestBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetDriverListRequestBody)
        MyBase.New()
        Me.Body = Body
    End Sub

End Class

''' <summary>
''' Reply wrapper for GetDriverList whose body holds the GetDriverListResult string.
''' </summary>
<MessageContract(IsWrapped:=False), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class GetDriverListResponse

    <MessageBodyMember(Name:="GetDriverListResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.GetDriverListResponseBody

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetDriverListResponseBody)
        MyBase.New()
        Me.Body = Body
    End Sub

End Class

''' <summary>
''' UpdateDriver request wrapper; the element holds csn followed by cdStr, or csn alone when cdStr
''' is Nothing.
''' </summary>
<MessageContract(IsWrapped:=False), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class UpdateDriverRequest

    <MessageBodyMember(Name:="UpdateDriver", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.UpdateDriverRequestBody

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The caller fills csn and cdStr in the body before wrapping it here.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.UpdateDriverRequestBody)
        MyBase.New()
        Me.Body = Body
    End Sub

End Class

''' <summary>
''' Reply wrapper for UpdateDriver, the last of the operation pairs in this file.
''' </summary>
<MessageContract(IsWrapped:=False), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class UpdateDriverResponse

    <MessageBodyMember(Name:="UpdateDriverResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As VoiceBoxService.MainService.UpdateDriverResponseBody

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Wraps the UpdateDriver reply body as given; an operation reads its result back through Body.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.UpdateDriverResponseBody)
        MyBase.New()
        Me.Body = Body
    End Sub

End Class

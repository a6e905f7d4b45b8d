Imports System.Runtime.Serialization

''' <summary>
''' Reply payload for HistoryRoadinfoUpdateIsBest; the DataContract namespace equals the
''' MessageBodyMember namespace of its wrapper, so the outer element and its children share one XML
''' namespace. DebuggerStepThrough makes the debugger step over these constructors.
''' </summary>
<DataContract([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class HistoryRoadinfoUpdateIsBestResponseBody
    ''' <summary>
    ''' The element name comes from the field name because DataMember sets no Name, so renaming the
    ''' field renames the element on the wire. With EmitDefaultValue False, a Nothing result is
    ''' omitted and arrives as Nothing.
    ''' </summary>
    <DataMember(EmitDefaultValue:=False, Order:=0)> Public HistoryRoadinfoUpdateIsBestResult As String
    ''' <summary>
    ''' Leaves every field at its default so a caller can assign fields one at a time before
    ''' sending.
    ''' </summary>
    Sub New()
    End Sub
    ''' <summary>
    ''' The parameter shadows the field of the same name, which is why the assignment needs the Me
    ''' qualifier.
    ''' </summary>
    Sub New(ByVal HistoryRoadinfoUpdateIsBestResult As String)
        Me.HistoryRoadinfoUpdateIsBestResult = HistoryRoadinfoUpdateIsBestResult
    End Sub
End Class

''' <summary>
''' Arguments of a postal code lookup; the four Order values fix the element sequence that the peer
''' must match.
''' </summary>
<DataContract([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ZipCodeQueryRequestBody
    ''' <summary>
    ''' Integer without EmitDefaultValue False, so a zipType of 0 is still written as an element
    ''' rather than dropped.
    ''' </summary>
    <DataMember(Order:=0)> Public zipType As Integer
    ''' <summary>
    ''' Orders 1 to 3 place province, city and region after zipType; changing an Order changes the
    ''' wire sequence.
    ''' </summary>
    <DataMember(EmitDefaultValue:=False, Order:=1)> Public provinceName As String
    <DataMember(EmitDefaultValue:=False, Order:=2)> Public cityName As String
    ''' <summary>
    ''' For example, New ZipCodeQueryRequestBody(1, "a", "b", Nothing) sends zipType, provinceName
    ''' and cityName elements and no regionName element.
    ''' </summary>
    <DataMember(EmitDefaultValue:=False, Order:=3)> Public regionName As String
    Sub New()
    End Sub
    ''' <summary>
    ''' Arguments map one to one onto the fields in the same sequence as their Order values.
    ''' </summary>
    Sub New(ByVal zipType As Integer, ByVal provinceName As String, ByVal cityName As String, ByVal regionName As String)
        Me.zipType = zipType
        Me.provinceName = provinceName
        Me.cityName = cityName
        Me.regionName = regionName
    End Sub
End Class

''' <summary>
''' ZipCodeQuery reply; the whole result travels as one string, so any structure inside it is parsed
''' by the caller, not by the serializer.
''' </summary>
<DataContract([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ZipCodeQueryResponseBody
    <DataMember(EmitDefaultValue:=False, Order:=0)> Public ZipCodeQueryResult As String
    Sub New()
    End Sub
    Sub New(ByVal ZipCodeQueryResult As String)
        Me.ZipCodeQueryResult = ZipCodeQueryResult
    End Sub
End Class

''' <summary>
''' Single-argument body; a Nothing userName sends an empty UserAdviseQueryByUsername element with
''' no child.
''' </summary>
<DataContract([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class UserAdviseQueryByUsernameRequestBody
    <DataMember(EmitDefaultValue:=False, Order:=0)> Public userName As String
    Sub New()
    End Sub
    Sub New(ByVal userName As String)
        Me.userName = userName
    End Sub
End Class

''' <summary>
''' Date-range query whose bounds travel as strings, so this class checks neither their format nor
''' that stStr comes before etStr.
''' </summary>
<DataContract([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class UserAdviseQueryByDateRequestBody
    <DataMember(EmitDefaultValue:=False, Order:=0)> Public stStr As String
    <DataMember(EmitDefaultValue:=False, Order:=1)> Public etStr As String
    ''' <summary>
    ''' src is always sent, including 0, because only the string members here omit default values.
    ''' </summary>
    <DataMember(Order:=2)> Public src As Integer
    Sub New()
    End Sub
    Sub New(ByVal stStr As String, ByVal etStr As String, ByVal src As Integer)
        Me.stStr = stStr
        Me.etStr = etStr
        Me.src = src
    End Sub
End Class

<DataContract([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class UserAdviseQueryByDateResponseBody
    ''' <summary>
    ''' A Nothing result is omitted, leaving the UserAdviseQueryByDateResponse element empty.
    ''' </summary>
    <DataMember(EmitDefaultValue:=False, Order:=0)> Public UserAdviseQueryByDateResult As String
    Sub New()
    End Sub
    Sub New(ByVal UserAdviseQueryByDateResult As String)
        Me.UserAdviseQueryByDateResult = UserAdviseQueryByDateResult
    End Sub
End Class

''' <summary>
''' Export request serialized as seven elements in Order 0 through 6, starting with centersn and
''' ending with isContainsInvalid.
''' </summary>
<DataContract([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class GetPlanetDataExport2ExcelRequestBody
    <DataMember(Order:=0)> Public centersn As Integer
    <DataMember(EmitDefaultValue:=False, Order:=1)> Public vsnListStr As String
    ''' <summary>
    ''' statTime and endTime are ULong, so negative values cannot be expressed, and 0 is still
    ''' written because EmitDefaultValue stays at its default.
    ''' </summary>
    <DataMember(Order:=2)> Public statTime As ULong
    <DataMember(Order:=3)> Public endTime As ULong
    ''' <summary>
    ''' The three Boolean flags are always written as true or false, so none of them can be missing
    ''' on arrival.
    ''' </summary>
    <DataMember(Order:=4)> Public downloadZero As Boolean
    <DataMember(Order:=5)> Public isTidLogin As Boolean
    <DataMember(Order:=6)> Public isContainsInvalid As Boolean
    Sub New()
    End Sub
    ''' <summary>
    ''' The signature continues onto the next line through implicit line continuation after the
    ''' comma.
    ''' </summary>
    Sub New(ByVal centersn As Integer, ByVal vsnListStr As String, ByVal statTime As ULong,
      ByVal endTime As ULong, ByVal downloadZero As Boolean, ByVal isTidLogin As Boolean, ByVal isContainsInvalid As Boolean)
        Me.centersn = centersn
        Me.vsnListStr = vsnListStr
        Me.statTime = statTime
        Me.endTime = endTime
        Me.downloadZero = downloadZero
        Me.isTidLogin = isTidLogin
        Me.isContainsInvalid = isContainsInvalid
    End Sub
End Class

<DataContract([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class GetPlanetDataExport2ExcelResponseBody
    ''' <summary>
    ''' Export outcome as a single string; Nothing is omitted from the reply element.
    ''' </summary>
    <DataMember(EmitDefaultValue:=False, Order:=0)> Public GetPlanetDataExport2ExcelResult As String
    Sub New()
    End Sub
    Sub New(ByVal GetPlanetDataExport2ExcelResult As String)
        Me.GetPlanetDataExport2ExcelResult = GetPlanetDataExport2ExcelResult
    End Sub
End Class

''' <summary>
''' Its only member is an Integer that is always written, so this body is never serialized without a
''' child, even when centersn is 0.
''' </summary>
<DataContract([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ExportOnlineFiveDataReportForZenriRenRequestBody
    <DataMember(Order:=0)> Public centersn As Integer
    Sub New()
    End Sub
    Sub New(ByVal centersn As Integer)
        Me.centersn = centersn
    End Sub
End Class

<DataContract([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class GetDriverListFromVehicleResponseBody
    ''' <summary>
    ''' Result element named GetDriverListFromVehicleResult, omitted when the field is Nothing.
    ''' </summary>
    <DataMember(EmitDefaultValue:=False, Order:=0)> Public GetDriverListFromVehicleResult As String
    Sub New()
    End Sub
    Sub New(ByVal GetDriverListFromVehicleResult As String)
        Me.GetDriverListFromVehicleResult = GetDriverListFromVehicleResult
    End Sub
End Class

<DataContract([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class GetDriverListResponseBody
    ''' <summary>
    ''' Same pattern as the vehicle variant; only the element name differs, so the two replies are
    ''' told apart by name alone.
    ''' </summary>
    <DataMember(EmitDefaultValue:=False, Order:=0)> Public GetDriverListResult As String
    Sub New()
    End Sub
    Sub New(ByVal GetDriverListResult As String)
        Me.GetDriverListResult = GetDriverListResult
    End Sub
End Class

''' <summary>
''' UpdateDriver arguments: an Integer csn that is always written, followed by the string cdStr.
''' </summary>
<DataContract([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class UpdateDriverRequestBody
    <DataMember(Order:=0)> Public csn As Integer
    ''' <summary>
    ''' When cdStr is Nothing the request carries only the csn element.
    ''' </summary>
    <DataMember(EmitDefaultValue:=False, Order:=1)> Public cdStr As String
    Sub New()
    End Sub
    Sub New(ByVal csn As Integer, ByVal cdStr As String)
        Me.csn = csn
        Me.cdStr = cdStr
    End Sub
End Class

''' <summary>
''' Server side of the nine terminal commands that WCFService answers. Same contract namespace,
''' SOAP actions and message contracts as MainServiceSoap, so MainServiceSoapClient reaches it.
''' </summary>
<System.ServiceModel.ServiceContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Interface IMainService

    ''' <summary>
    ''' WCF routes an incoming message to this method by matching its SOAP action header against
    ''' this Action value, so changing the string stops clients that send the old action from
    ''' reaching it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdListen", ReplyAction:="*")> _
    Function CmdListen(ByVal request As CmdListenRequest) As CmdListenResponse

    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdSetShakeAlert", ReplyAction:="*")> _
    Function CmdSetShakeAlert(ByVal request As CmdSetShakeAlertRequest) As CmdSetShakeAlertResponse

    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdCancelAlert", ReplyAction:="*")> _
    Function CmdCancelAlert(ByVal request As CmdCancelAlertRequest) As CmdCancelAlertResponse

    ''' <summary>
    ''' The Action repeats the method name exactly, including letter case; a client sending a
    ''' different case is not dispatched here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdCtrlEquipmentForZALNOTOR", ReplyAction:="*")> _
    Function CmdCtrlEquipmentForZALNOTOR(ByVal request As CmdCtrlEquipmentForZALNOTORRequest) As CmdCtrlEquipmentForZALNOTORResponse

    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdVoiceOpenClose", ReplyAction:="*")> _
    Function CmdVoiceOpenClose(ByVal request As CmdVoiceOpenCloseRequest) As CmdVoiceOpenCloseResponse

    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdVoiceAdv", ReplyAction:="*")> _
    Function CmdVoiceAdv(ByVal request As CmdVoiceAdvRequest) As CmdVoiceAdvResponse

    ''' <summary>
    ''' Like the other eight commands, the request and response are whole message contracts, so
    ''' their layout is set by those types rather than by parameter names.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdReset", ReplyAction:="*")> _
    Function CmdReset(ByVal request As CmdResetRequest) As CmdResetResponse

    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdVoiceModifyLockStatus", ReplyAction:="*")> _
    Function CmdVoiceModifyLockStatus(ByVal request As CmdVoiceModifyLockStatusRequest) As CmdVoiceModifyLockStatusResponse

    ''' <summary>
    ''' The Action and method name share one spelling; both must stay identical to what the client
    ''' sends.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CmdVoiceMoidfySpkChannel", ReplyAction:="*")> _
    Function CmdVoiceMoidfySpkChannel(ByVal request As CmdVoiceMoidfySpkChannelRequest) As CmdVoiceMoidfySpkChannelResponse
End Interface

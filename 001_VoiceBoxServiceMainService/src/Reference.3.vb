' Defines the SOAP message shapes a client uses to call the service: each request or response
' class holds a single Body field, and each body class carries that operation's parameters or its
' one result value. A caller fills a body class, puts it into the matching request class, and the
' channel writes that Body as the only element of the SOAP body, named after the operation; the
' reply is read back into the matching response class, whose Body exposes the result. What must
' match the service is the element names and namespace in the attributes, plus the data-member
' field names and their order. The classes do nothing beyond storing what their constructors
' receive.
Option Strict On
Option Explicit On



''' <summary>
''' With IsWrapped set to false no extra wrapper element is written around the body, so the Body
''' element named below is itself the outermost element of the reply body that gets matched.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SearchVehicleListByRoadRectResponse
    
    ''' <summary>
    ''' The Name given here, not the VB field name, is the element matched on the wire, so the field
    ''' can be renamed freely but the Name and Namespace must stay as they are or replies will no
    ''' longer bind.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SearchVehicleListByRoadRectResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.SearchVehicleListByRoadRectResponseBody
    
    ''' <summary>
    ''' A parameterless constructor lets the message be created empty and have Body assigned later;
    ''' Body stays Nothing until then.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given body reference as is, with no check; passing Nothing yields a message with
    ''' no body content.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.SearchVehicleListByRoadRectResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Data-contract class: members are written as child elements in the shared namespace, in ascending
''' Order, each named after its VB field.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class SearchVehicleListByRoadRectResponseBody
    
    ''' <summary>
    ''' Typed as Object, so the result can hold any value the serializer knows how to read; callers
    ''' have to test and cast its runtime type before use. EmitDefaultValue false means a Nothing
    ''' result is left out of the XML altogether instead of being sent as an empty element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public SearchVehicleListByRoadRectResult As Object
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets a response body be built with its result in one step, as when constructing replies for
    ''' tests.
    ''' </summary>
    Public Sub New(ByVal SearchVehicleListByRoadRectResult As Object)
        MyBase.New
        Me.SearchVehicleListByRoadRectResult = SearchVehicleListByRoadRectResult
    End Sub
End Class

''' <summary>
''' Request wrapper for the daily sample import: its single Body element, named after the operation,
''' is what the service uses to pick the operation, because the message is not wrapped.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class BatchZenriRenDailyReportSampleImportRequest
    
    ''' <summary>
    ''' Changing this Name or Namespace would send an element the service does not expect, so the
    ''' call would fail to dispatch or arrive with empty parameters.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="BatchZenriRenDailyReportSampleImport", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.BatchZenriRenDailyReportSampleImportRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.BatchZenriRenDailyReportSampleImportRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Response counterpart of the daily sample import request; the client reads the outcome only
''' through its Body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class BatchZenriRenDailyReportSampleImportResponse
    
    ''' <summary>
    ''' The element name adds the Response suffix to the operation name, and the reply element must
    ''' carry exactly this name to be bound to Body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="BatchZenriRenDailyReportSampleImportResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.BatchZenriRenDailyReportSampleImportResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.BatchZenriRenDailyReportSampleImportResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request wrapper for the year report import; it follows the same one-Body, unwrapped layout as
''' every other wrapper here.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class BatchZenriRenYearReportImportRequest
    
    ''' <summary>
    ''' Body is written as an element with the operation's own name, holding the parameters from the
    ''' body class that follows.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="BatchZenriRenYearReportImport", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.BatchZenriRenYearReportImportRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.BatchZenriRenYearReportImportRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Parameters of the year report import: an Integer csn followed by the string urlStr.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class BatchZenriRenYearReportImportRequestBody
    
    ''' <summary>
    ''' No EmitDefaultValue setting, so csn is always written, even when it is 0; the service
    ''' therefore gets an explicit 0 rather than a missing element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' EmitDefaultValue false: when urlStr is Nothing the element is left out, so the service sees
    ''' the parameter as absent instead of as an empty string. An empty string "" is not the default
    ''' and is still sent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public urlStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameter order matches the Order values, csn then urlStr, though the wire order comes from
    ''' the attributes and not from this signature.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal urlStr As String)
        MyBase.New
        Me.csn = csn
        Me.urlStr = urlStr
    End Sub
End Class

''' <summary>
''' Response wrapper for the year report import; its Body type declares whatever result field the
''' service returns.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class BatchZenriRenYearReportImportResponse
    
    ''' <summary>
    ''' Must match the reply element exactly, including the Response suffix, for the body to
    ''' deserialize.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="BatchZenriRenYearReportImportResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.BatchZenriRenYearReportImportResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.BatchZenriRenYearReportImportResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request wrapper for the month report import, shaped like the year report request.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class BatchZenriRenMonthReportImportRequest
    
    ''' <summary>
    ''' The element name is the operation name; only this and the namespace tell it apart from the
    ''' year and entire report requests on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="BatchZenriRenMonthReportImport", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.BatchZenriRenMonthReportImportRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.BatchZenriRenMonthReportImportRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Same two members as the year report body, csn and urlStr, in the same order; the two classes are
''' separate types only because each belongs to a different operation.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class BatchZenriRenMonthReportImportRequestBody
    
    ''' <summary>
    ''' Always serialized, so leaving csn unset sends 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted from the message when Nothing, because of EmitDefaultValue false.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public urlStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal csn As Integer, ByVal urlStr As String)
        MyBase.New
        Me.csn = csn
        Me.urlStr = urlStr
    End Sub
End Class

''' <summary>
''' Response wrapper for the month report import.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class BatchZenriRenMonthReportImportResponse
    
    ''' <summary>
    ''' The reply element's name must be exactly this for Body to be filled; if it differs, Body is
    ''' left Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="BatchZenriRenMonthReportImportResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.BatchZenriRenMonthReportImportResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.BatchZenriRenMonthReportImportResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request wrapper for the entire report import; its body type is declared elsewhere in this
''' namespace.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class BatchZenriRenEntireReportImportRequest
    
    ''' <summary>
    ''' Operation element name the service matches on; keep it in step with the service contract.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="BatchZenriRenEntireReportImport", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.BatchZenriRenEntireReportImportRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.BatchZenriRenEntireReportImportRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Response wrapper for the entire report import; the result string is reached through Body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class BatchZenriRenEntireReportImportResponse
    
    ''' <summary>
    ''' Bound to the reply element of this exact name and namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="BatchZenriRenEntireReportImportResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.BatchZenriRenEntireReportImportResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.BatchZenriRenEntireReportImportResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Carries the single string result of the entire report import.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class BatchZenriRenEntireReportImportResponseBody
    
    ''' <summary>
    ''' Because the default is not emitted, a Nothing result and a result element missing from the
    ''' reply both reach the caller as Nothing, so the two cases cannot be told apart here.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public BatchZenriRenEntireReportImportResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BatchZenriRenEntireReportImportResult As String)
        MyBase.New
        Me.BatchZenriRenEntireReportImportResult = BatchZenriRenEntireReportImportResult
    End Sub
End Class

''' <summary>
''' Request wrapper for fetching call records for a csn within a time range.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetTaxiCallRecordByCsnDateRequest
    
    ''' <summary>
    ''' The operation element name; the three parameters of the body below become its children.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetTaxiCallRecordByCsnDate", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetTaxiCallRecordByCsnDateRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetTaxiCallRecordByCsnDateRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Query parameters: csn plus a start and an end time, written in that order.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class GetTaxiCallRecordByCsnDateRequestBody
    
    ''' <summary>
    ''' Always emitted, with 0 sent explicitly.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' ULong makes the range bound unsigned 64-bit, so negative values cannot be expressed, and
    ''' converting a negative Long into it under Option Strict needs an explicit conversion that
    ''' throws on overflow. Always emitted, so 0 is sent when left unset.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public startTime As ULong
    
    ''' <summary>
    ''' Same type and emission rule as startTime; nothing here checks that endTime is not before
    ''' startTime, so any such check happens on the service side if it happens at all.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public endTime As ULong
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the three values directly; the wire order comes from the Order attributes, not from
    ''' the order of the arguments.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong)
        MyBase.New
        Me.csn = csn
        Me.startTime = startTime
        Me.endTime = endTime
    End Sub
End Class

''' <summary>
''' Response wrapper for the csn and date call-record query.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetTaxiCallRecordByCsnDateResponse
    
    ''' <summary>
    ''' Reply element name the client expects; a different name leaves Body as Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetTaxiCallRecordByCsnDateResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetTaxiCallRecordByCsnDateResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetTaxiCallRecordByCsnDateResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Parameters for deleting a call record: csn and the string ctcrStr, the same shape as the add and
''' update bodies.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class DeleteTaxiCallRecordBySnRequestBody
    
    ''' <summary>
    ''' Written even when 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Dropped from the message when Nothing; an empty string is still sent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public ctcrStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal csn As Integer, ByVal ctcrStr As String)
        MyBase.New
        Me.csn = csn
        Me.ctcrStr = ctcrStr
    End Sub
End Class

''' <summary>
''' Response wrapper for the delete operation.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DeleteTaxiCallRecordBySnResponse
    
    ''' <summary>
    ''' Must equal the reply element's name, with the Response suffix, for deserialization to
    ''' succeed.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteTaxiCallRecordBySnResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.DeleteTaxiCallRecordBySnResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.DeleteTaxiCallRecordBySnResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request wrapper for the update operation; its Body carries csn and ctcrStr.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class UpdateTaxiCallRecordBySnRequest
    
    ''' <summary>
    ''' Operation element name that the service matches on.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateTaxiCallRecordBySn", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.UpdateTaxiCallRecordBySnRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.UpdateTaxiCallRecordBySnRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Update parameters, identical in layout to the delete and add bodies: csn at Order 0 and ctcrStr
''' at Order 1.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class UpdateTaxiCallRecordBySnRequestBody
    
    ''' <summary>
    ''' Always serialized, including 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Left out when Nothing because EmitDefaultValue is false.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public ctcrStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal csn As Integer, ByVal ctcrStr As String)
        MyBase.New
        Me.csn = csn
        Me.ctcrStr = ctcrStr
    End Sub
End Class

''' <summary>
''' Response wrapper for the update; the result string is in Body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class UpdateTaxiCallRecordBySnResponse
    
    ''' <summary>
    ''' Binds to the reply element of this name in the shared namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateTaxiCallRecordBySnResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.UpdateTaxiCallRecordBySnResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.UpdateTaxiCallRecordBySnResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the single string result of the update.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class UpdateTaxiCallRecordBySnResponseBody
    
    ''' <summary>
    ''' A Nothing value is not written, and a missing element reads back as Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public UpdateTaxiCallRecordBySnResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal UpdateTaxiCallRecordBySnResult As String)
        MyBase.New
        Me.UpdateTaxiCallRecordBySnResult = UpdateTaxiCallRecordBySnResult
    End Sub
End Class

''' <summary>
''' Request wrapper for adding a call record.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class AddTaxiCallRecordRequest
    
    ''' <summary>
    ''' The element name identifies the add operation, since the body is not wrapped again.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddTaxiCallRecord", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.AddTaxiCallRecordRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.AddTaxiCallRecordRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Add parameters: csn, then ctcrStr.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class AddTaxiCallRecordRequestBody
    
    ''' <summary>
    ''' Always emitted, so a default 0 is sent explicitly.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted when Nothing, so the service cannot tell an unset value from an absent parameter.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public ctcrStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Plain assignment with no validation; the values go out exactly as given.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal ctcrStr As String)
        MyBase.New
        Me.csn = csn
        Me.ctcrStr = ctcrStr
    End Sub
End Class

''' <summary>
''' Response wrapper for the add operation.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class AddTaxiCallRecordResponse
    
    ''' <summary>
    ''' Reply element name that must match for Body to be filled.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddTaxiCallRecordResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.AddTaxiCallRecordResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.AddTaxiCallRecordResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the add operation's single string result.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class AddTaxiCallRecordResponseBody
    
    ''' <summary>
    ''' Nothing is not emitted; a reply that leaves the element out also yields Nothing here.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public AddTaxiCallRecordResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal AddTaxiCallRecordResult As String)
        MyBase.New
        Me.AddTaxiCallRecordResult = AddTaxiCallRecordResult
    End Sub
End Class

''' <summary>
''' Request wrapper for the voice call-record query by time range and vnoList.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetTaxiVoiceCallRecordByDateVnoRequest
    
    ''' <summary>
    ''' Operation element name; the four body members become its children.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetTaxiVoiceCallRecordByDateVno", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateVnoRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateVnoRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Query parameters in wire order: csn, startTime, endTime and vnoList.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class GetTaxiVoiceCallRecordByDateVnoRequestBody
    
    ''' <summary>
    ''' Always emitted.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Unsigned 64-bit bound, always emitted, so leaving it unset sends 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public startTime As ULong
    
    ''' <summary>
    ''' Same rules as startTime; the ordering of the two bounds is not checked in this class.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public endTime As ULong
    
    ''' <summary>
    ''' A single String, not a collection, so any list it holds is inside the text rather than in
    ''' the XML structure; it is omitted when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public vnoList As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns all four members in the same order as their Order values.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal vnoList As String)
        MyBase.New
        Me.csn = csn
        Me.startTime = startTime
        Me.endTime = endTime
        Me.vnoList = vnoList
    End Sub
End Class

''' <summary>
''' Response wrapper for the voice call-record query.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetTaxiVoiceCallRecordByDateVnoResponse
    
    ''' <summary>
    ''' The reply element must have exactly this name and namespace, or Body stays Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetTaxiVoiceCallRecordByDateVnoResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateVnoResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateVnoResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

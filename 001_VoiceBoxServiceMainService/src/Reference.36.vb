Option Strict On
Option Explicit On


''' <summary>
''' Request body with a single string member, serialized by the data contract serializer in the XML
''' namespace named on the attribute. That namespace matches the one the message contract wrappers
''' below give their body elements. DebuggerStepThrough makes the debugger step over these
''' constructors, and EditorBrowsable Advanced can hide the type from code completion.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiDriverAckRecordQueryByVnoRequestBody
    
    ''' <summary>
    ''' EmitDefaultValue is false, so a Nothing vno writes no element at all. An empty string is not
    ''' the default and is still written as an empty element, so the receiver sees a missing value
    ''' and an empty one differently.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public vno As String
    
    ''' <summary>
    ''' Leaves vno as Nothing, so a body built this way and sent unchanged carries no vno element.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as given, with no trimming or checks. Passing Nothing gives the same
    ''' wire result as the parameterless constructor.
    ''' </summary>
    Public Sub New(ByVal vno As String)
        MyBase.New
        Me.vno = vno
    End Sub
End Class

''' <summary>
''' Response body whose whole payload is one string. Any structure in the reply has to be read out
''' of that string by the caller.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiCallTTSRecordAddResponseBody
    
    ''' <summary>
    ''' If the sender's value was Nothing, EmitDefaultValue false drops the element, and after
    ''' deserialization this field is left Nothing. Callers must therefore handle Nothing apart from
    ''' an empty string.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TaxiCallTTSRecordAddResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the result directly without validation, so a response object built by hand holds
    ''' exactly the string passed in.
    ''' </summary>
    Public Sub New(ByVal TaxiCallTTSRecordAddResult As String)
        MyBase.New
        Me.TaxiCallTTSRecordAddResult = TaxiCallTTSRecordAddResult
    End Sub
End Class

''' <summary>
''' Message contract with IsWrapped false, so no extra wrapper element is written around its
''' members. The Body field's element, named by its MessageBodyMember Name, sits directly in the
''' SOAP body and acts as the operation element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiCallUserinfoQueryByPhoneRequest
    
    ''' <summary>
    ''' Name overrides the field name on the wire, so the element carries the operation name rather
    ''' than "Body". Renaming this field in code leaves the message unchanged, but changing Name,
    ''' Namespace or Order changes what the service receives.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiCallUserinfoQueryByPhone", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiCallUserinfoQueryByPhoneRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiCallUserinfoQueryByPhoneRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Update request body carrying one string. The contract treats its content as plain text; nothing
''' here parses or checks it, so malformed content is only found by whoever reads it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TaxiCallUserinfoUpdateRequestBody
    
    ''' <summary>
    ''' Omitted from the message when Nothing; an empty string is still sent as an empty element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public jsonStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal jsonStr As String)
        MyBase.New
        Me.jsonStr = jsonStr
    End Sub
End Class

''' <summary>
''' Import request body with two members in a fixed sequence set by Order: the integer csn first,
''' then the string urlStr.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class BatchZenriRenDailyReportSampleImportRequestBody
    
    ''' <summary>
    ''' This Integer member has no EmitDefaultValue setting, so it is always written. A body made
    ''' with New() sends csn as 0 rather than leaving it out, and the receiver cannot tell an unset
    ''' csn from a real 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Order 1 places urlStr after csn. Unlike csn, it is dropped from the message when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public urlStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow the Order values, csn then urlStr, so positional calls line up with the
    ''' wire sequence.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal urlStr As String)
        MyBase.New
        Me.csn = csn
        Me.urlStr = urlStr
    End Sub
End Class

''' <summary>
''' Response body for the daily sample import; the single result string is the only data returned.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class BatchZenriRenDailyReportSampleImportResponseBody
    
    ''' <summary>
    ''' Nothing when the element is absent from the reply, so check for Nothing before using string
    ''' members on it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public BatchZenriRenDailyReportSampleImportResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BatchZenriRenDailyReportSampleImportResult As String)
        MyBase.New
        Me.BatchZenriRenDailyReportSampleImportResult = BatchZenriRenDailyReportSampleImportResult
    End Sub
End Class

''' <summary>
''' Response body for the year report import, shaped like the other import responses with one
''' optional result string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class BatchZenriRenYearReportImportResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public BatchZenriRenYearReportImportResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BatchZenriRenYearReportImportResult As String)
        MyBase.New
        Me.BatchZenriRenYearReportImportResult = BatchZenriRenYearReportImportResult
    End Sub
End Class

''' <summary>
''' Response body for the month report import; it differs from the year and daily ones only in its
''' type and member name. The member name is the element name on the wire, so the three are not
''' interchangeable.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class BatchZenriRenMonthReportImportResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public BatchZenriRenMonthReportImportResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BatchZenriRenMonthReportImportResult As String)
        MyBase.New
        Me.BatchZenriRenMonthReportImportResult = BatchZenriRenMonthReportImportResult
    End Sub
End Class

''' <summary>
''' Same member layout as BatchZenriRenDailyReportSampleImportRequestBody (csn, then urlStr), but a
''' distinct type. One cannot be assigned where the other is declared, even though the XML shapes
''' match.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class BatchZenriRenEntireReportImportRequestBody
    
    ''' <summary>
    ''' Always written, including 0, because EmitDefaultValue is left at its default.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Written only when not Nothing, after csn.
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
''' Response body for the csn-and-date call record query; the records come back packed in one
''' string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetTaxiCallRecordByCsnDateResponseBody
    
    ''' <summary>
    ''' Omitted from the reply when Nothing and then left Nothing on this side. An empty string, by
    ''' contrast, arrives as an empty string.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetTaxiCallRecordByCsnDateResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetTaxiCallRecordByCsnDateResult As String)
        MyBase.New
        Me.GetTaxiCallRecordByCsnDateResult = GetTaxiCallRecordByCsnDateResult
    End Sub
End Class

''' <summary>
''' Unwrapped request message whose Body element is named DeleteTaxiCallRecordBySn. The service
''' reads the operation from that element's name and namespace.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DeleteTaxiCallRecordBySnRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteTaxiCallRecordBySn", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.DeleteTaxiCallRecordBySnRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.DeleteTaxiCallRecordBySnRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Response body for the delete call; the outcome is reported only through the result string, not
''' through a typed status.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DeleteTaxiCallRecordBySnResponseBody
    
    ''' <summary>
    ''' Any success or failure text has to be read from this string. When the element is missing it
    ''' is Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public DeleteTaxiCallRecordBySnResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DeleteTaxiCallRecordBySnResult As String)
        MyBase.New
        Me.DeleteTaxiCallRecordBySnResult = DeleteTaxiCallRecordBySnResult
    End Sub
End Class

''' <summary>
''' Unwrapped request for the tips lookup, whose Body element is named GetGaoDeTipsinfo.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetGaoDeTipsinfoRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetGaoDeTipsinfo", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetGaoDeTipsinfoRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps a reference to the given GetGaoDeTipsinfoRequestBody instance, since it is a class.
    ''' Changing keyword on that instance before the request is sent changes the sent message.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetGaoDeTipsinfoRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Body for the tips lookup with one keyword member.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetGaoDeTipsinfoRequestBody
    
    ''' <summary>
    ''' A Nothing keyword sends no element; an empty string sends an empty one. The two can lead to
    ''' different handling by the receiver.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public keyword As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal keyword As String)
        MyBase.New
        Me.keyword = keyword
    End Sub
End Class

''' <summary>
''' Unwrapped response whose Body element is named GetGaoDeTipsinfoResponse. Reading the answer
''' takes two steps, Body and then its GetGaoDeTipsinfoResult field, and the string may be Nothing.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetGaoDeTipsinfoResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetGaoDeTipsinfoResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetGaoDeTipsinfoResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetGaoDeTipsinfoResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Response body holding the tips result as a single string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetGaoDeTipsinfoResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetGaoDeTipsinfoResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetGaoDeTipsinfoResult As String)
        MyBase.New
        Me.GetGaoDeTipsinfoResult = GetGaoDeTipsinfoResult
    End Sub
End Class

''' <summary>
''' Unwrapped request for the address-by-coordinates call; its Body element carries lng and lat.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetGaoDeAddrByLngLatRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetGaoDeAddrByLngLat", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetGaoDeAddrByLngLatRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetGaoDeAddrByLngLatRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request body with two Decimal coordinates in a fixed sequence, lng first and lat second.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetGaoDeAddrByLngLatRequestBody
    
    ''' <summary>
    ''' Decimal keeps exact decimal digits rather than binary floating point, so 120.123456 goes out
    ''' exactly as entered. With no EmitDefaultValue setting, 0 is written rather than omitted;
    ''' New() therefore sends lng 0 and lat 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public lng As Decimal
    
    ''' <summary>
    ''' Order 1 places lat after lng in the XML, and reordering these values changes the sequence
    ''' the serializer writes.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public lat As Decimal
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameter order is lng then lat. Both are Decimal, so swapped arguments compile and silently
    ''' swap the values on the wire.
    ''' </summary>
    Public Sub New(ByVal lng As Decimal, ByVal lat As Decimal)
        MyBase.New
        Me.lng = lng
        Me.lat = lat
    End Sub
End Class

''' <summary>
''' Unwrapped response whose Body element is named GetGaoDeAddrByLngLatResponse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetGaoDeAddrByLngLatResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetGaoDeAddrByLngLatResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetGaoDeAddrByLngLatResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetGaoDeAddrByLngLatResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Response body holding the address result as one string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetGaoDeAddrByLngLatResponseBody
    
    ''' <summary>
    ''' Nothing when the reply leaves the element out, so test for Nothing before use.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetGaoDeAddrByLngLatResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetGaoDeAddrByLngLatResult As String)
        MyBase.New
        Me.GetGaoDeAddrByLngLatResult = GetGaoDeAddrByLngLatResult
    End Sub
End Class

''' <summary>
''' Unwrapped request for the vehicle-in-zones query; its Body element is named
''' GetVehicleListInZones.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetVehicleListInZonesRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVehicleListInZones", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetVehicleListInZonesRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetVehicleListInZonesRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request body with five members written in Order sequence: csn, startTime, endTime, zoneNameList,
''' isInAllAccount. Only zoneNameList can be left out of the message; the other four are value types
''' written even at their defaults.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetVehicleListInZonesRequestBody
    
    ''' <summary>
    ''' Written even when 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' ULong cannot hold negative values. Under Option Strict On, assigning from a signed type such
    ''' as Long needs an explicit conversion.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public startTime As ULong
    
    ''' <summary>
    ''' Nothing here checks that endTime is at least startTime. A reversed range is sent as given,
    ''' and both fields are written even when 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public endTime As ULong
    
    ''' <summary>
    ''' A single string rather than a collection, so several zone names must be packed into it. The
    ''' separator is not defined by this contract.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public zoneNameList As String
    
    ''' <summary>
    ''' A Boolean without EmitDefaultValue false is always written, so False appears explicitly in
    ''' the message instead of being omitted.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public isInAllAccount As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments follow the Order sequence. startTime and endTime share a type, so swapping them
    ''' compiles without complaint.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal zoneNameList As String, ByVal isInAllAccount As Boolean)
        MyBase.New
        Me.csn = csn
        Me.startTime = startTime
        Me.endTime = endTime
        Me.zoneNameList = zoneNameList
        Me.isInAllAccount = isInAllAccount
    End Sub
End Class

''' <summary>
''' Unwrapped response whose Body element is named GetVehicleListInZonesResponse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetVehicleListInZonesResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVehicleListInZonesResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetVehicleListInZonesResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetVehicleListInZonesResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Response body with the vehicle list packed into one string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetVehicleListInZonesResponseBody
    
    ''' <summary>
    ''' Left Nothing if the reply omits the element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetVehicleListInZonesResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetVehicleListInZonesResult As String)
        MyBase.New
        Me.GetVehicleListInZonesResult = GetVehicleListInZonesResult
    End Sub
End Class

''' <summary>
''' Unwrapped request for GetCurrentUrl. Its Body is still required to produce the operation element
''' even though it carries no data.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetCurrentUrlRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetCurrentUrl", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetCurrentUrlRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetCurrentUrlRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Has no data members, so it serializes to an empty element named by the wrapper's Body attribute.
''' The operation therefore takes no parameters.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetCurrentUrlRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' Unwrapped response whose Body element is named GetCurrentUrlResponse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetCurrentUrlResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetCurrentUrlResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetCurrentUrlResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetCurrentUrlResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Response body holding the current URL as a string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetCurrentUrlResponseBody
    
    ''' <summary>
    ''' Nothing when the element is missing from the reply; an empty URL string, by contrast,
    ''' arrives as empty.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetCurrentUrlResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetCurrentUrlResult As String)
        MyBase.New
        Me.GetCurrentUrlResult = GetCurrentUrlResult
    End Sub
End Class

''' <summary>
''' Unwrapped request for the road transport report; its Body element is named GetRoadTransReport.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetRoadTransReportRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetRoadTransReport", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetRoadTransReportRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetRoadTransReportRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request body with csn, a packed tid list string and two ULong bounds, written in that order.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetRoadTransReportRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' One string holding the whole list. When Nothing, the element is dropped and only csn and the
    ''' two bounds are sent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidListStr As String
    
    ''' <summary>
    ''' Unsigned and always written, so 0 goes out as 0. stUlong and etUlong are not compared
    ''' anywhere in this class.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public stUlong As ULong
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public etUlong As ULong
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters match the Order sequence. stUlong and etUlong are both ULong, so passing them in
    ''' swapped positions compiles.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidListStr As String, ByVal stUlong As ULong, ByVal etUlong As ULong)
        MyBase.New
        Me.csn = csn
        Me.tidListStr = tidListStr
        Me.stUlong = stUlong
        Me.etUlong = etUlong
    End Sub
End Class

''' <summary>
''' Unwrapped response whose Body element is named GetRoadTransReportResponse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetRoadTransReportResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetRoadTransReportResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetRoadTransReportResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetRoadTransReportResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Response body carrying the report as one string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetRoadTransReportResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetRoadTransReportResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetRoadTransReportResult As String)
        MyBase.New
        Me.GetRoadTransReportResult = GetRoadTransReportResult
    End Sub
End Class

''' <summary>
''' Unwrapped request for saving road orders; its Body element is named RoadOrdersSave.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class RoadOrdersSaveRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="RoadOrdersSave", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.RoadOrdersSaveRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.RoadOrdersSaveRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Save request body: the integer csn followed by three optional strings in Order sequence
''' orderName, zoneSnList, avoideSnList.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class RoadOrdersSaveRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Dropped when Nothing. An empty orderName is still sent and so reaches the service as an
    ''' empty value.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public orderName As String
    
    ''' <summary>
    ''' A packed list in one string; Nothing omits it, while an empty string sends an empty element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public zoneSnList As String
    
    ''' <summary>
    ''' Same omission rule as zoneSnList. Leaving only this one Nothing sends csn, orderName and
    ''' zoneSnList without it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public avoideSnList As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments follow the Order sequence. The three string parameters can be swapped by mistake
    ''' without a compile error.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal orderName As String, ByVal zoneSnList As String, ByVal avoideSnList As String)
        MyBase.New
        Me.csn = csn
        Me.orderName = orderName
        Me.zoneSnList = zoneSnList
        Me.avoideSnList = avoideSnList
    End Sub
End Class

''' <summary>
''' Unwrapped response whose Body element is named RoadOrdersSaveResponse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class RoadOrdersSaveResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="RoadOrdersSaveResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.RoadOrdersSaveResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.RoadOrdersSaveResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Response body for the save call, reporting its outcome only as a string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class RoadOrdersSaveResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public RoadOrdersSaveResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal RoadOrdersSaveResult As String)
        MyBase.New
        Me.RoadOrdersSaveResult = RoadOrdersSaveResult
    End Sub
End Class

''' <summary>
''' Unwrapped request for querying road orders; its Body element is named RoadOrdersQuery.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class RoadOrdersQueryRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="RoadOrdersQuery", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.RoadOrdersQueryRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.RoadOrdersQueryRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Query body whose only member is csn.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class RoadOrdersQueryRequestBody
    
    ''' <summary>
    ''' Always written, so a body from New() queries with csn 0.
    ''' </summary>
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
''' Unwrapped response whose Body element is named RoadOrdersQueryResponse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class RoadOrdersQueryResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="RoadOrdersQueryResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.RoadOrdersQueryResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.RoadOrdersQueryResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Response body with the queried orders packed into one string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class RoadOrdersQueryResponseBody
    
    ''' <summary>
    ''' Nothing when absent from the reply.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public RoadOrdersQueryResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal RoadOrdersQueryResult As String)
        MyBase.New
        Me.RoadOrdersQueryResult = RoadOrdersQueryResult
    End Sub
End Class

''' <summary>
''' Unwrapped request for TangCiInfoQuery; its Body element carries only csn.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TangCiInfoQueryRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TangCiInfoQuery", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TangCiInfoQueryRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TangCiInfoQueryRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request body with the single integer csn.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TangCiInfoQueryRequestBody
    
    ''' <summary>
    ''' Written even when 0, since EmitDefaultValue keeps its default.
    ''' </summary>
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
''' Unwrapped response whose Body element is named TangCiInfoQueryResponse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TangCiInfoQueryResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TangCiInfoQueryResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TangCiInfoQueryResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TangCiInfoQueryResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Response body holding the query result as one string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TangCiInfoQueryResponseBody
    
    ''' <summary>
    ''' Omitted from the reply when Nothing and then left Nothing here.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TangCiInfoQueryResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TangCiInfoQueryResult As String)
        MyBase.New
        Me.TangCiInfoQueryResult = TangCiInfoQueryResult
    End Sub
End Class

''' <summary>
''' Unwrapped request for ending transport orders; its Body element is named TransOrdersEnd.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TransOrdersEndRequest
    
    ''' <summary>
    ''' Name and Namespace decide the operation element the service matches. The field name Body
    ''' never appears on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TransOrdersEnd", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TransOrdersEndRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given body as the message content, so whatever that object holds when the request
    ''' is sent is what gets serialized.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TransOrdersEndRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

' Defines the SOAP message shapes a WCF client uses to exchange report data with a service. For
' each operation there is a message class marked IsWrapped:=False that holds one Body field, and
' that Body is a data contract whose fields are written in a fixed Order. A call builds a body
' from an integer csn plus one or more strings, puts it in the matching request message, and reads
' a single result string from the response message's Body. Because the messages are unwrapped, the
' Name given in MessageBodyMemberAttribute becomes the top element inside the SOAP body, so it
' must be the name the service expects. String fields marked EmitDefaultValue:=False are left off
' the wire when Nothing, while csn is always written, even when it is zero.
Option Strict On
Option Explicit On



''' <summary>
''' Payload of the add response: one result string in the shared service namespace.
''' DebuggerStepThrough makes the debugger step over its members, and EditorBrowsable Advanced lets
''' the editor hide the type from default member lists.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class FiveDataContractAddResponseBody
    
    ''' <summary>
    ''' With EmitDefaultValue:=False a Nothing result produces no element. On reading, a missing
    ''' element leaves this field Nothing, so callers must allow for Nothing as well as for an empty
    ''' string.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public FiveDataContractAddResult As String
    
    ''' <summary>
    ''' Leaves the result Nothing, which would serialize as no element at all.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Fills the only field in one step, for code that builds a reply directly.
    ''' </summary>
    Public Sub New(ByVal FiveDataContractAddResult As String)
        MyBase.New
        Me.FiveDataContractAddResult = FiveDataContractAddResult
    End Sub
End Class

''' <summary>
''' Request message for the year report search. IsWrapped:=False adds no wrapper element of its own,
''' so the Body below is the outermost element of the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataYearReportSearchRequest
    
    ''' <summary>
    ''' The Name and Namespace set the XML element on the wire, not the field name. Renaming the
    ''' field is harmless, but changing Name or Namespace changes what the service receives.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataYearReportSearch", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As FiveDataYearReportSearchRequestBody
    
    ''' <summary>
    ''' Body stays Nothing until it is assigned, so set it before the message is sent.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As FiveDataYearReportSearchRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Search criteria for the year report, written in Order 0 to 3. For example, New
''' FiveDataYearReportSearchRequestBody(7, "P1", Nothing, "Y") writes csn 7, then projName P1, skips
''' bladeModel, and ends with yearStr Y.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class FiveDataYearReportSearchRequestBody
    
    ''' <summary>
    ''' This field has no EmitDefaultValue setting, so csn is always serialized. A csn of 0 still
    ''' goes out as 0 rather than being dropped.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted when Nothing. An empty string is still written, because only Nothing is the default
    ''' value for a String.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public projName As String
    
    ''' <summary>
    ''' Follows the same rule as projName: Nothing drops the element, while an empty string is still
    ''' sent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public bladeModel As String
    
    ''' <summary>
    ''' Last in the Order sequence, so it follows bladeModel, or projName when bladeModel is left
    ''' out.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public yearStr As String
    
    ''' <summary>
    ''' Leaves csn at 0 and all three strings Nothing. If no fields are set afterward, only csn is
    ''' sent.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameter order matches the serialization Order of the fields, so a positional call
    ''' reads in wire order.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal projName As String, ByVal bladeModel As String, ByVal yearStr As String)
        MyBase.New
        Me.csn = csn
        Me.projName = projName
        Me.bladeModel = bladeModel
        Me.yearStr = yearStr
    End Sub
End Class

''' <summary>
''' Response message for the year report search. It is unwrapped like its request, so the body
''' element named below is read straight from the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataYearReportSearchResponse
    
    ''' <summary>
    ''' The element name must match what the service returns; if it does not, Body is left Nothing
    ''' after the call.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataYearReportSearchResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As FiveDataYearReportSearchResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As FiveDataYearReportSearchResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Carries the search outcome as a single string. This class neither checks nor parses its content.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class FiveDataYearReportSearchResponseBody
    
    ''' <summary>
    ''' Nothing when the reply omits the element, because EmitDefaultValue:=False lets the sender
    ''' skip a Nothing value.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public FiveDataYearReportSearchResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal FiveDataYearReportSearchResult As String)
        MyBase.New
        Me.FiveDataYearReportSearchResult = FiveDataYearReportSearchResult
    End Sub
End Class

''' <summary>
''' Request message for deleting a year report, with the same unwrapped layout as the search
''' request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataYearReportDeleteRequest
    
    ''' <summary>
    ''' The element name FiveDataYearReportDelete goes out as the top element of the SOAP body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataYearReportDelete", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As FiveDataYearReportDeleteRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As FiveDataYearReportDeleteRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Delete input: the integer csn plus one string holding the year report text. No field is
''' validated here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class FiveDataYearReportDeleteRequestBody
    
    ''' <summary>
    ''' Always written, since EmitDefaultValue is not turned off for this integer.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Dropped from the message when Nothing, so a body built with the parameterless constructor
    ''' sends only csn.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public yearReportStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets both members in their Order sequence, csn first.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal yearReportStr As String)
        MyBase.New
        Me.csn = csn
        Me.yearReportStr = yearReportStr
    End Sub
End Class

''' <summary>
''' Response message for the delete call. Its Body holds the one result string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataYearReportDeleteResponse
    
    ''' <summary>
    ''' The reply must use this element name for Body to be filled in.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataYearReportDeleteResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As FiveDataYearReportDeleteResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As FiveDataYearReportDeleteResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Delete result wrapper. A missing result element leaves the string Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class FiveDataYearReportDeleteResponseBody
    
    ''' <summary>
    ''' Order 0 is the only position in this contract.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public FiveDataYearReportDeleteResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal FiveDataYearReportDeleteResult As String)
        MyBase.New
        Me.FiveDataYearReportDeleteResult = FiveDataYearReportDeleteResult
    End Sub
End Class

''' <summary>
''' Request message for modifying a year report. The Body layout matches the delete request: csn
''' plus a report string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataYearReportModifyRequest
    
    ''' <summary>
    ''' Sent as the FiveDataYearReportModify element in the service namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataYearReportModify", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As FiveDataYearReportModifyRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As FiveDataYearReportModifyRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Modify input. It has the same members and Order as the delete body but is a separate contract,
''' so changing one does not change the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class FiveDataYearReportModifyRequestBody
    
    ''' <summary>
    ''' Serialized even when 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Left out of the XML when Nothing; an empty string is kept.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public yearReportStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments go in wire order: csn, then the report string.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal yearReportStr As String)
        MyBase.New
        Me.csn = csn
        Me.yearReportStr = yearReportStr
    End Sub
End Class

''' <summary>
''' Response message for the modify call, unwrapped like the others.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataYearReportModifyResponse
    
    ''' <summary>
    ''' Body stays Nothing if the reply's element name does not match.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataYearReportModifyResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As FiveDataYearReportModifyResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As FiveDataYearReportModifyResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Modify result as a single string, which may be Nothing when the reply omits it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class FiveDataYearReportModifyResponseBody
    
    ''' <summary>
    ''' EmitDefaultValue:=False means Nothing and absent look the same to the reader.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public FiveDataYearReportModifyResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal FiveDataYearReportModifyResult As String)
        MyBase.New
        Me.FiveDataYearReportModifyResult = FiveDataYearReportModifyResult
    End Sub
End Class

''' <summary>
''' Request message for adding a year report. Its Body type is FiveDataYearReportAddRequestBody.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataYearReportAddRequest
    
    ''' <summary>
    ''' Sent as the FiveDataYearReportAdd element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataYearReportAdd", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As FiveDataYearReportAddRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As FiveDataYearReportAddRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Response message for the add call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataYearReportAddResponse
    
    ''' <summary>
    ''' Maps the FiveDataYearReportAddResponse element onto Body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataYearReportAddResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As FiveDataYearReportAddResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As FiveDataYearReportAddResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Search criteria for the month report. It has the same shape as the year search body, except that
''' monthStr replaces yearStr at Order 3.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class FiveDataMonthReportSearchRequestBody
    
    ''' <summary>
    ''' Always written, including 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public projName As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public bladeModel As String
    
    ''' <summary>
    ''' The final field; when it is Nothing, the message ends after bladeModel or projName.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public monthStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Positional order matches the Order values 0 to 3.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal projName As String, ByVal bladeModel As String, ByVal monthStr As String)
        MyBase.New
        Me.csn = csn
        Me.projName = projName
        Me.bladeModel = bladeModel
        Me.monthStr = monthStr
    End Sub
End Class

''' <summary>
''' Response message for the month report search.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataMonthReportSearchResponse
    
    ''' <summary>
    ''' The element name must match the service reply for Body to be filled in.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataMonthReportSearchResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As FiveDataMonthReportSearchResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As FiveDataMonthReportSearchResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Month search outcome as a single string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class FiveDataMonthReportSearchResponseBody
    
    ''' <summary>
    ''' Nothing when the element is absent from the reply.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public FiveDataMonthReportSearchResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal FiveDataMonthReportSearchResult As String)
        MyBase.New
        Me.FiveDataMonthReportSearchResult = FiveDataMonthReportSearchResult
    End Sub
End Class

''' <summary>
''' Request message for deleting a month report.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataMonthReportDeleteRequest
    
    ''' <summary>
    ''' Sent as the FiveDataMonthReportDelete element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataMonthReportDelete", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As FiveDataMonthReportDeleteRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As FiveDataMonthReportDeleteRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Delete input for a month report: csn plus one report string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class FiveDataMonthReportDeleteRequestBody
    
    ''' <summary>
    ''' Written even when 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' A Nothing value drops this element, so the message then carries csn alone.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public monthReportStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets csn first and the report string second, matching their Order.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal monthReportStr As String)
        MyBase.New
        Me.csn = csn
        Me.monthReportStr = monthReportStr
    End Sub
End Class

''' <summary>
''' Response message for the month delete call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataMonthReportDeleteResponse
    
    ''' <summary>
    ''' Filled from the FiveDataMonthReportDeleteResponse element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataMonthReportDeleteResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As FiveDataMonthReportDeleteResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As FiveDataMonthReportDeleteResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Month delete result as a single string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class FiveDataMonthReportDeleteResponseBody
    
    ''' <summary>
    ''' Nothing when the reply leaves the element out.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public FiveDataMonthReportDeleteResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal FiveDataMonthReportDeleteResult As String)
        MyBase.New
        Me.FiveDataMonthReportDeleteResult = FiveDataMonthReportDeleteResult
    End Sub
End Class

''' <summary>
''' Request message for updating a month report. Its Body type is
''' FiveDataMonthReportUpdateRequestBody.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataMonthReportUpdateRequest
    
    ''' <summary>
    ''' Sent as the FiveDataMonthReportUpdate element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataMonthReportUpdate", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As FiveDataMonthReportUpdateRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As FiveDataMonthReportUpdateRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Response message for the month update call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataMonthReportUpdateResponse
    
    ''' <summary>
    ''' Reads the FiveDataMonthReportUpdateResponse element into Body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataMonthReportUpdateResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As FiveDataMonthReportUpdateResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As FiveDataMonthReportUpdateResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Month update result as a single string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class FiveDataMonthReportUpdateResponseBody
    
    ''' <summary>
    ''' May be Nothing if the reply omits it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public FiveDataMonthReportUpdateResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal FiveDataMonthReportUpdateResult As String)
        MyBase.New
        Me.FiveDataMonthReportUpdateResult = FiveDataMonthReportUpdateResult
    End Sub
End Class

''' <summary>
''' Request message for adding a month report.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataMonthReportAddRequest
    
    ''' <summary>
    ''' Sent as the FiveDataMonthReportAdd element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataMonthReportAdd", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As FiveDataMonthReportAddRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As FiveDataMonthReportAddRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Add input for a month report, laid out like the month delete body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class FiveDataMonthReportAddRequestBody
    
    ''' <summary>
    ''' Always serialized, even as 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted when Nothing; an empty string is still sent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public monthReportStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments follow the wire order.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal monthReportStr As String)
        MyBase.New
        Me.csn = csn
        Me.monthReportStr = monthReportStr
    End Sub
End Class

''' <summary>
''' Response message for the month add call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataMonthReportAddResponse
    
    ''' <summary>
    ''' Body is filled from the FiveDataMonthReportAddResponse element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataMonthReportAddResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As FiveDataMonthReportAddResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As FiveDataMonthReportAddResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request message for modifying a daily report.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataDailyReportModifyRequest
    
    ''' <summary>
    ''' Sent as the FiveDataDailyReportModify element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataDailyReportModify", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As FiveDataDailyReportModifyRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As FiveDataDailyReportModifyRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Modify input for a daily report: csn plus one daily report string, with no checks on either.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class FiveDataDailyReportModifyRequestBody
    
    ''' <summary>
    ''' Written even when 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Dropped when Nothing, leaving csn as the only element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public dailyReportStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets both members in Order sequence.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal dailyReportStr As String)
        MyBase.New
        Me.csn = csn
        Me.dailyReportStr = dailyReportStr
    End Sub
End Class

''' <summary>
''' Response message for the daily modify call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataDailyReportModifyResponse
    
    ''' <summary>
    ''' The element name must match the reply for Body to be set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataDailyReportModifyResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As FiveDataDailyReportModifyResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As FiveDataDailyReportModifyResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Daily modify result as a single string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class FiveDataDailyReportModifyResponseBody
    
    ''' <summary>
    ''' Nothing when the element is absent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public FiveDataDailyReportModifyResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal FiveDataDailyReportModifyResult As String)
        MyBase.New
        Me.FiveDataDailyReportModifyResult = FiveDataDailyReportModifyResult
    End Sub
End Class

''' <summary>
''' Request message for the count report. Its Body type is FiveDataCountReportRequestBody.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataCountReportRequest
    
    ''' <summary>
    ''' Sent as the FiveDataCountReport element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataCountReport", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As FiveDataCountReportRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps an already built body. Passing Nothing leaves Body unset, just as the parameterless
    ''' constructor does.
    ''' </summary>
    Public Sub New(ByVal Body As FiveDataCountReportRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

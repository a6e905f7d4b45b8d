' Declares the SOAP message contracts and data-contract bodies for a group of service operations
' in the tempuri.org namespace: report lists, a signed result, a taxi running-info report, group
' removal, HelloWorld, Login, LogOut, and the Weixin login and logout calls. A client call puts
' its parameters in a ...RequestBody and wraps that in a ...Request. Because every message
' contract here is unwrapped, its single Body member becomes the operation element inside the SOAP
' body. The reply comes back as a ...Response whose Body holds one Result member. Element names,
' namespaces and Order values must match the service description exactly. An element the
' serializer does not recognise is skipped and the field keeps its default value.
Imports System.Runtime.Serialization
Imports System.ServiceModel


''' <summary>
''' Holds the string result of GetZenriRenOnlineReportListByFiveDataID. The contract Name and
''' the tempuri.org namespace must match the service's reply element for deserialization to
''' succeed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="GetZenriRenOnlineReportListByFiveDataIDResponseBody", [Namespace]:="http://tempuri.org/")>  _
Public Class GetZenriRenOnlineReportListByFiveDataIDResponseBody
    
    ''' <summary>
    ''' EmitDefaultValue false means a Nothing result is left out when this type is written. When a
    ''' reply lacks the element, the field stays Nothing. Callers should check for Nothing before
    ''' using the string.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetZenriRenOnlineReportListByFiveDataIDResult As String
    
    ''' <summary>
    ''' The parameterless constructor leaves the result Nothing, the same state as a reply that
    ''' omits the element.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument exactly as given. Passing Nothing gives the same result as the
    ''' parameterless constructor.
    ''' </summary>
    Public Sub New(ByVal GetZenriRenOnlineReportListByFiveDataIDResult As String)
        MyBase.New
        Me.GetZenriRenOnlineReportListByFiveDataIDResult = GetZenriRenOnlineReportListByFiveDataIDResult
    End Sub
End Class

''' <summary>
''' Request envelope for GetZenriRenUnXieHuoFDListByOA. Its only member, Body, carries the
''' parameters.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetZenriRenUnXieHuoFDListByOARequest
    
    ''' <summary>
    ''' Name and Namespace set the element that appears directly under the SOAP body, because the
    ''' contract is unwrapped. Renaming either makes the request unrecognisable to the service's
    ''' operation dispatcher.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetZenriRenUnXieHuoFDListByOA", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetZenriRenUnXieHuoFDListByOARequestBody
    
    ''' <summary>
    ''' Body stays Nothing until it is assigned, so set it before the message is sent.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps a reference to the given body object rather than a copy. Changes made to that object
    ''' before sending appear in the message.
    ''' </summary>
    Public Sub New(ByVal Body As GetZenriRenUnXieHuoFDListByOARequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Parameters for GetZenriRenUnXieHuoFDListByOA: two integers that are always sent and one
''' string that is sent only when not Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="GetZenriRenUnXieHuoFDListByOARequestBody", [Namespace]:="http://tempuri.org/")>  _
Public Class GetZenriRenUnXieHuoFDListByOARequestBody
    
    ''' <summary>
    ''' This member has no EmitDefaultValue setting, so csn is always written, even when it is 0. A
    ''' zero is sent as an explicit value rather than left out.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Order 1 puts oa between csn (Order 0) and categoryType (Order 2). The serializer writes
    ''' elements in Order sequence, so changing these numbers changes the XML sequence the service
    ''' receives.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public oa As String
    
    ''' <summary>
    ''' Always written, like csn. Its value is 0 when the parameterless constructor was used and
    ''' nothing was assigned.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public categoryType As Integer
    
    ''' <summary>
    ''' After this constructor, csn and categoryType are 0 and oa is Nothing. A body sent unchanged
    ''' carries two zero elements and no oa element.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies the arguments into the fields without any range check. For example, New(5, Nothing,
    ''' 2) sends csn 5 and categoryType 2, with no oa element at all.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal oa As String, ByVal categoryType As Integer)
        MyBase.New
        Me.csn = csn
        Me.oa = oa
        Me.categoryType = categoryType
    End Sub
End Class

''' <summary>
''' Reply envelope for GetZenriRenUnXieHuoFDListByOA. Body is Nothing if the reply element is
''' missing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetZenriRenUnXieHuoFDListByOAResponse
    
    ''' <summary>
    ''' Body is filled only when the reply's body element has exactly this name and namespace.
    ''' Otherwise it stays Nothing, so callers should check Body before reading the result.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetZenriRenUnXieHuoFDListByOAResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetZenriRenUnXieHuoFDListByOAResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Used when a reply is built by hand, for example in a test. Stores the reference as given.
    ''' </summary>
    Public Sub New(ByVal Body As GetZenriRenUnXieHuoFDListByOAResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Carries the string result of GetZenriRenUnXieHuoFDListByOA.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="GetZenriRenUnXieHuoFDListByOAResponseBody", [Namespace]:="http://tempuri.org/")>  _
Public Class GetZenriRenUnXieHuoFDListByOAResponseBody
    
    ''' <summary>
    ''' Absent from the reply means Nothing. An empty element gives an empty string, so callers must
    ''' treat those two cases separately if the difference matters.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetZenriRenUnXieHuoFDListByOAResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetZenriRenUnXieHuoFDListByOAResult As String)
        MyBase.New
        Me.GetZenriRenUnXieHuoFDListByOAResult = GetZenriRenUnXieHuoFDListByOAResult
    End Sub
End Class

''' <summary>
''' Request envelope for GetZenriRenUnSignedFDListByOA.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetZenriRenUnSignedFDListByOARequest
    
    ''' <summary>
    ''' The operation element name is GetZenriRenUnSignedFDListByOA in tempuri.org. The body type
    ''' defines which parameters appear inside it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetZenriRenUnSignedFDListByOA", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetZenriRenUnSignedFDListByOARequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the given body reference, so later changes to that object are sent with the message.
    ''' </summary>
    Public Sub New(ByVal Body As GetZenriRenUnSignedFDListByOARequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Reply envelope for GetZenriRenUnSignedFDListByOA.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetZenriRenUnSignedFDListByOAResponse
    
    ''' <summary>
    ''' Must match the reply element name for Body to be set. On a mismatch Body stays Nothing
    ''' rather than raising an error here.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetZenriRenUnSignedFDListByOAResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetZenriRenUnSignedFDListByOAResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetZenriRenUnSignedFDListByOAResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Carries the string result of GetZenriRenUnSignedFDListByOA. It is Nothing when the element
''' is absent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="GetZenriRenUnSignedFDListByOAResponseBody", [Namespace]:="http://tempuri.org/")>  _
Public Class GetZenriRenUnSignedFDListByOAResponseBody
    
    ''' <summary>
    ''' EmitDefaultValue false only affects writing. When reading, a missing element simply leaves
    ''' the field Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetZenriRenUnSignedFDListByOAResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetZenriRenUnSignedFDListByOAResult As String)
        MyBase.New
        Me.GetZenriRenUnSignedFDListByOAResult = GetZenriRenUnSignedFDListByOAResult
    End Sub
End Class

''' <summary>
''' Parameters for GetZenriRenSignedResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="GetZenriRenSignedResultRequestBody", [Namespace]:="http://tempuri.org/")>  _
Public Class GetZenriRenSignedResultRequestBody
    
    ''' <summary>
    ''' Always written because EmitDefaultValue is not turned off. A default of 0 is sent as an
    ''' explicit value.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted from the request when Nothing. An empty string is not Nothing, so it is sent as an
    ''' empty lineId element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public lineId As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns both values without checks. For example, New(3, Nothing) sends only csn 3.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal lineId As String)
        MyBase.New
        Me.csn = csn
        Me.lineId = lineId
    End Sub
End Class

''' <summary>
''' Reply envelope for GetZenriRenSignedResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetZenriRenSignedResultResponse
    
    ''' <summary>
    ''' The reply element must be GetZenriRenSignedResultResponse in tempuri.org, otherwise Body
    ''' stays Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetZenriRenSignedResultResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetZenriRenSignedResultResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetZenriRenSignedResultResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Carries the string result of GetZenriRenSignedResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="GetZenriRenSignedResultResponseBody", [Namespace]:="http://tempuri.org/")>  _
Public Class GetZenriRenSignedResultResponseBody
    
    ''' <summary>
    ''' The result is Nothing when the reply omits the element. Check for this before parsing or
    ''' displaying it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetZenriRenSignedResultResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetZenriRenSignedResultResult As String)
        MyBase.New
        Me.GetZenriRenSignedResultResult = GetZenriRenSignedResultResult
    End Sub
End Class

''' <summary>
''' Parameters for CmdTaxiRunningInfoReport, written in the order centersn, startTime, endTime,
''' tidGroup, isTidLogin. Only tidGroup can be left out, and only when it is Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="CmdTaxiRunningInfoReportRequestBody", [Namespace]:="http://tempuri.org/")>  _
Public Class CmdTaxiRunningInfoReportRequestBody
    
    ''' <summary>
    ''' Always sent, including when it is 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    ''' <summary>
    ''' A ULong is unsigned, so it cannot hold negative values. Converting a negative Long with
    ''' CULng throws OverflowException before any request is built.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public startTime As ULong
    
    ''' <summary>
    ''' Nothing here checks that endTime is not earlier than startTime. Both values are sent exactly
    ''' as set.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public endTime As ULong
    
    ''' <summary>
    ''' Left out when Nothing. An empty string is still sent as an empty tidGroup element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public tidGroup As String
    
    ''' <summary>
    ''' Always written, so False is sent explicitly rather than omitted.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns all five fields in declaration order, with no validation of the values or the time
    ''' range.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal tidGroup As String, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.centersn = centersn
        Me.startTime = startTime
        Me.endTime = endTime
        Me.tidGroup = tidGroup
        Me.isTidLogin = isTidLogin
    End Sub
End Class

''' <summary>
''' Reply envelope for CmdTaxiRunningInfoReport. Its single Body is read from the
''' CmdTaxiRunningInfoReportResponse element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdTaxiRunningInfoReportResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdTaxiRunningInfoReportResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As CmdTaxiRunningInfoReportResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As CmdTaxiRunningInfoReportResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Reply body whose result is declared As Object instead of String, unlike the other response
''' bodies in this set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="CmdTaxiRunningInfoReportResponseBody", [Namespace]:="http://tempuri.org/")>  _
Public Class CmdTaxiRunningInfoReportResponseBody
    
    ''' <summary>
    ''' Because the type is Object, the runtime type depends on what the serializer builds from the
    ''' reply. Callers must test the actual type before casting, and must allow for Nothing when the
    ''' element is absent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdTaxiRunningInfoReportResult As Object
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CmdTaxiRunningInfoReportResult As Object)
        MyBase.New
        Me.CmdTaxiRunningInfoReportResult = CmdTaxiRunningInfoReportResult
    End Sub
End Class

''' <summary>
''' Request envelope for RemoveGroupsFromUser. Its only body element is named after the operation,
''' as with the other unwrapped contracts.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class RemoveGroupsFromUserRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="RemoveGroupsFromUser", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As RemoveGroupsFromUserRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the given body reference, so changes to that object before sending are included in the
    ''' message.
    ''' </summary>
    Public Sub New(ByVal Body As RemoveGroupsFromUserRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request envelope for HelloWorld. The body element name HelloWorld must match the service
''' operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class HelloWorldRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="HelloWorld", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As HelloWorldRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As HelloWorldRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Reply envelope for HelloWorld. Body is filled from the HelloWorldResponse element and stays
''' Nothing if that element is missing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class HelloWorldResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="HelloWorldResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As HelloWorldResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As HelloWorldResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request envelope for LogOut. It carries a LogOutRequestBody as its single body element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogOutRequest
    
    ''' <summary>
    ''' The element name LogOut in tempuri.org selects the operation on the service side.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogOut", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As LogOutRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As LogOutRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Parameters for LogOut. centersn is always sent, while weixin and server are each left out when
''' Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="LogOutRequestBody", [Namespace]:="http://tempuri.org/")>  _
Public Class LogOutRequestBody
    
    ''' <summary>
    ''' Always written, including a value of 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    ''' <summary>
    ''' Omitted when Nothing. An empty string is still written as an empty element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public weixin As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public server As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the three arguments as given. For example, New(1, Nothing, Nothing) sends only
    ''' centersn.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal weixin As String, ByVal server As String)
        MyBase.New
        Me.centersn = centersn
        Me.weixin = weixin
        Me.server = server
    End Sub
End Class

''' <summary>
''' Reply envelope for LogOut. Body stays Nothing unless the reply carries a LogOutResponse element
''' in tempuri.org.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogOutResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogOutResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As LogOutResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As LogOutResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request envelope for SaveWeixinLogout, wrapping a SaveWeixinLogoutRequestBody as the operation
''' element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SaveWeixinLogoutRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveWeixinLogout", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As SaveWeixinLogoutRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As SaveWeixinLogoutRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Parameters for SaveWeixinLogout: four strings, each written only when it is not Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="SaveWeixinLogoutRequestBody", [Namespace]:="http://tempuri.org/")>  _
Public Class SaveWeixinLogoutRequestBody
    
    ''' <summary>
    ''' Order 0 to 3 fixes the element sequence as userName, pass, weiXin, server.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public userName As String
    
    ''' <summary>
    ''' Serialized the same way as the other strings, as a plain element that is omitted when
    ''' Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public pass As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public weiXin As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public server As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the four strings as given. Any of them can be Nothing, and that member is then left
    ''' out of the request.
    ''' </summary>
    Public Sub New(ByVal userName As String, ByVal pass As String, ByVal weiXin As String, ByVal server As String)
        MyBase.New
        Me.userName = userName
        Me.pass = pass
        Me.weiXin = weiXin
        Me.server = server
    End Sub
End Class

''' <summary>
''' Reply envelope for SaveWeixinLogout, read from the SaveWeixinLogoutResponse element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SaveWeixinLogoutResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveWeixinLogoutResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As SaveWeixinLogoutResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As SaveWeixinLogoutResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Reply body for SaveWeixinLogout, holding a single string result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="SaveWeixinLogoutResponseBody", [Namespace]:="http://tempuri.org/")>  _
Public Class SaveWeixinLogoutResponseBody
    
    ''' <summary>
    ''' Nothing when the reply leaves out the element, so check it before comparing or parsing the
    ''' result.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public SaveWeixinLogoutResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SaveWeixinLogoutResult As String)
        MyBase.New
        Me.SaveWeixinLogoutResult = SaveWeixinLogoutResult
    End Sub
End Class

''' <summary>
''' Reply envelope for SaveWeixinLogin. Body stays Nothing if the SaveWeixinLoginResponse element is
''' missing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SaveWeixinLoginResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveWeixinLoginResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As SaveWeixinLoginResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As SaveWeixinLoginResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request envelope for Login, with LoginRequestBody as its single body element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LoginRequest
    
    ''' <summary>
    ''' The element name Login in tempuri.org must match the service operation for the request to be
    ''' dispatched.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="Login", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As LoginRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the given body reference rather than a copy, so later changes to that body before the
    ''' call are sent.
    ''' </summary>
    Public Sub New(ByVal Body As LoginRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

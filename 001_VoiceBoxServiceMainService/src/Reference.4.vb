
' Declares SOAP message and data contracts for a WCF client proxy; the first class, declared here,
' carries the string reply of the Vno lookup. For each remaining operation, a request message
' class holds one body object, and a matching response message class holds one reply body. The
' caller fills a RequestBody through its constructor and wraps it with the request's Body
' constructor; the channel then serializes Body as the only child of the SOAP body, named by its
' MessageBodyMember Name. The reply is read into the response's Body, which carries a single
' string result. Every request body in the file starts with csn at Order 0, so the members that
' follow it differ by operation.
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class GetTaxiVoiceCallRecordByDateVnoResponseBody
    
    ''' <summary>
    ''' Holds the whole reply as one string. With EmitDefaultValue false, a Nothing value writes no
    ''' element at all. When the reply XML has no such element, the field keeps its default of
    ''' Nothing, so callers should check for Nothing before parsing it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetTaxiVoiceCallRecordByDateVnoResult As String
    
    ''' <summary>
    ''' Leaves the result as Nothing. Serialized in that state, the body element is written with no
    ''' child element.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetTaxiVoiceCallRecordByDateVnoResult As String)
        MyBase.New
        ' The parameter has the same name as the field, so Me is needed here. A bare name would
        ' assign the parameter to itself and leave the field Nothing.
        Me.GetTaxiVoiceCallRecordByDateVnoResult = GetTaxiVoiceCallRecordByDateVnoResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetTaxiVoiceCallRecordByDateTidRequest
    
    '''<summary>
    '''Message body of the message
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetTaxiVoiceCallRecordByDateTid", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateTidRequestBody
    
    ''' <summary>
    ''' Because IsWrapped is false, WCF adds no wrapper of its own. The Body member's Name becomes
    ''' the outer element under the SOAP body, and csn, startTime, endTime and tid appear as its
    ''' children. This constructor leaves Body as Nothing, so assign it before the request is sent.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's body object by reference. Changes made to that object later, before
    ''' sending, show up in what is serialized.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateTidRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class GetTaxiVoiceCallRecordByDateTidRequestBody
    
    ''' <summary>
    ''' Has no EmitDefaultValue setting, so zero is still written. For example, csn = 0 goes on the
    ''' wire as 0 rather than being left out, and the receiver cannot tell it apart from an unset
    ''' value.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' The ULong type rules out negative values, with a range of 0 to 18446744073709551615, and it
    ''' maps to xs:unsignedLong. Order 1 puts it directly after csn in the XML.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public startTime As ULong
    
    ''' <summary>
    ''' Has no check against startTime. For example, startTime = 200 with endTime = 100 is
    ''' serialized unchanged, and how such a range is handled is left to the service.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public endTime As ULong
    
    ''' <summary>
    ''' Is the only optional member of this body. If it is Nothing, the tid element is omitted
    ''' entirely, and the service receives only csn, startTime and endTime.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public tid As String
    
    ''' <summary>
    ''' Leaves csn, startTime and endTime at 0 and tid at Nothing. Sent as is, this yields three
    ''' zero elements and no tid element.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Worked example: New GetTaxiVoiceCallRecordByDateTidRequestBody(5, 100, 200, Nothing)
    ''' serializes csn 5, startTime 100 and endTime 200, in that order, with no tid element. Passing
    ''' an empty string instead of Nothing would emit an empty tid element.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal tid As String)
        MyBase.New
        Me.csn = csn
        Me.startTime = startTime
        Me.endTime = endTime
        ' Each assignment qualifies with Me because every parameter shadows the field of the same
        ' name.
        Me.tid = tid
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetTaxiVoiceCallRecordByDateTidResponse
    
    '''<summary>
    '''Message body of the message
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetTaxiVoiceCallRecordByDateTidResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateTidResponseBody
    
    ''' <summary>
    ''' Mirrors the request wrapper. The reply element named in the Body attribute is read straight
    ''' into Body, so a reply whose element has a different name or namespace will not fill it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Used when a response is built in code rather than deserialized from a reply.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateTidResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class GetTaxiVoiceCallRecordByDateTidResponseBody
    
    ''' <summary>
    ''' Holds the Tid lookup's whole result as a single string. The format of its content is decided
    ''' by the service, not by this contract.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetTaxiVoiceCallRecordByDateTidResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the result at construction; passing Nothing here is the same as using the parameterless
    ''' constructor.
    ''' </summary>
    Public Sub New(ByVal GetTaxiVoiceCallRecordByDateTidResult As String)
        MyBase.New
        Me.GetTaxiVoiceCallRecordByDateTidResult = GetTaxiVoiceCallRecordByDateTidResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetTaxiVoiceCallRecordByDateCallPhoneRequest
    
    '''<summary>
    '''Message body of the message
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetTaxiVoiceCallRecordByDateCallPhone", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateCallPhoneRequestBody
    
    ''' <summary>
    ''' Has the same layout as the Tid request, except for the element name under the SOAP body,
    ''' which selects the CallPhone variant of the lookup.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateCallPhoneRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class GetTaxiVoiceCallRecordByDateCallPhoneRequestBody
    
    ''' <summary>
    ''' Comes first at Order 0 and is always written, including when it is 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Uses the same ULong range and Order positions as the Tid body, so the first three elements
    ''' of both requests line up identically.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public startTime As ULong
    
    ''' <summary>
    ''' This value is serialized exactly as given; nothing in the class relates it to startTime.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public endTime As ULong
    
    ''' <summary>
    ''' Takes the slot that tid holds in the Tid body, at Order 3. Nothing omits the element,
    ''' whereas an empty string sends an empty one.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public callPhone As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the four fields in declaration order. The Order values, not this order, decide the
    ''' XML sequence.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong, ByVal callPhone As String)
        MyBase.New
        Me.csn = csn
        Me.startTime = startTime
        Me.endTime = endTime
        Me.callPhone = callPhone
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetTaxiVoiceCallRecordByDateCallPhoneResponse
    
    '''<summary>
    '''Message body of the message
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetTaxiVoiceCallRecordByDateCallPhoneResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateCallPhoneResponseBody
    
    ''' <summary>
    ''' Leaves Body Nothing until a reply is deserialized into it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateCallPhoneResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class GetTaxiVoiceCallRecordByDateCallPhoneResponseBody
    
    ''' <summary>
    ''' Holds the CallPhone result string; it stays Nothing if the reply element is absent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetTaxiVoiceCallRecordByDateCallPhoneResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetTaxiVoiceCallRecordByDateCallPhoneResult As String)
        MyBase.New
        ' Me selects the field; the bare name would refer to the parameter.
        Me.GetTaxiVoiceCallRecordByDateCallPhoneResult = GetTaxiVoiceCallRecordByDateCallPhoneResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetTaxiVoiceCallRecordByDateRequest
    
    '''<summary>
    '''Message body of the message
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetTaxiVoiceCallRecordByDate", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateRequestBody
    
    ''' <summary>
    ''' Wraps the plain date-range query, whose body has only the three members shared with the Tid
    ''' and CallPhone bodies.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class GetTaxiVoiceCallRecordByDateRequestBody
    
    ''' <summary>
    ''' Order 0 here matches the other request bodies, so csn is the first child element in every
    ''' request in this file.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public startTime As ULong
    
    ''' <summary>
    ''' No filter member follows this one, so the request carries only csn and the range. Every
    ''' member is a value type, so all three elements are written even when zero.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public endTime As ULong
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Example: New GetTaxiVoiceCallRecordByDateRequestBody(7, 0, 0) still sends all three
    ''' elements, with startTime and endTime as 0.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal startTime As ULong, ByVal endTime As ULong)
        MyBase.New
        Me.csn = csn
        Me.startTime = startTime
        Me.endTime = endTime
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetTaxiVoiceCallRecordByDateResponse
    
    '''<summary>
    '''Message body of the message
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetTaxiVoiceCallRecordByDateResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateResponseBody
    
    ''' <summary>
    ''' Receives the date-range reply element named in the Body attribute.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetTaxiVoiceCallRecordByDateResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class GetTaxiVoiceCallRecordByDateResponseBody
    
    ''' <summary>
    ''' Carries the date-range result string; Nothing means the reply had no result element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetTaxiVoiceCallRecordByDateResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetTaxiVoiceCallRecordByDateResult As String)
        MyBase.New
        Me.GetTaxiVoiceCallRecordByDateResult = GetTaxiVoiceCallRecordByDateResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class TaxiCompanyInfoSearchListRequest
    
    '''<summary>
    '''Message body of the message
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiCompanyInfoSearchList", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiCompanyInfoSearchListRequestBody
    
    ''' <summary>
    ''' Sends a body that has csn as its only member. The operation is chosen by the element Name
    ''' given on the Body attribute.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiCompanyInfoSearchListRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class TaxiCompanyInfoSearchListRequestBody
    
    ''' <summary>
    ''' Is the only data member, and it is an Integer with no EmitDefaultValue setting, so the body
    ''' element always contains exactly one csn child.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' This single-argument form is the usual way to build the body in one step.
    ''' </summary>
    Public Sub New(ByVal csn As Integer)
        MyBase.New
        Me.csn = csn
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class TaxiCompanyInfoSearchListResponse
    
    '''<summary>
    '''Message body of the message
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiCompanyInfoSearchListResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiCompanyInfoSearchListResponseBody
    
    ''' <summary>
    ''' Leaves Body Nothing until the reply is read into it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiCompanyInfoSearchListResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class TaxiCompanyInfoSearchListResponseBody
    
    ''' <summary>
    ''' Returns the search list as one string; parsing it is up to the caller.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TaxiCompanyInfoSearchListResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaxiCompanyInfoSearchListResult As String)
        MyBase.New
        Me.TaxiCompanyInfoSearchListResult = TaxiCompanyInfoSearchListResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class TaxiCompanyInfoQueryRequest
    
    '''<summary>
    '''Message body of the message
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiCompanyInfoQuery", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiCompanyInfoQueryRequestBody
    
    ''' <summary>
    ''' Shares its body shape with the search-list request; only the element Name differs.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiCompanyInfoQueryRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class TaxiCompanyInfoQueryRequestBody
    
    ''' <summary>
    ''' Written even when 0, since Integer members here keep their default value on the wire.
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

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class TaxiCompanyInfoQueryResponse
    
    '''<summary>
    '''Message body of the message
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiCompanyInfoQueryResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiCompanyInfoQueryResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps an existing reply body without copying its fields.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiCompanyInfoQueryResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class TaxiCompanyInfoQueryResponseBody
    
    ''' <summary>
    ''' Holds the query reply; Nothing if the reply omitted the element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TaxiCompanyInfoQueryResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaxiCompanyInfoQueryResult As String)
        MyBase.New
        Me.TaxiCompanyInfoQueryResult = TaxiCompanyInfoQueryResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class TaxiCompanyInfoDeleteRequest
    
    '''<summary>
    '''Message body of the message
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiCompanyInfoDelete", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiCompanyInfoDeleteRequestBody
    
    ''' <summary>
    ''' The delete request carries a string payload in addition to csn, as the update and add
    ''' requests do.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiCompanyInfoDeleteRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class TaxiCompanyInfoDeleteRequestBody
    
    ''' <summary>
    ''' Written first, at Order 0, ahead of ctcrStr.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Holds the string payload at Order 1. Nothing omits the element, so the service then sees
    ''' only csn. The same member appears, with the same Order, in the update and add bodies.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public ctcrStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Example: New TaxiCompanyInfoDeleteRequestBody(3, Nothing) serializes only the csn element,
    ''' with the value 3.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal ctcrStr As String)
        MyBase.New
        Me.csn = csn
        Me.ctcrStr = ctcrStr
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class TaxiCompanyInfoDeleteResponse
    
    '''<summary>
    '''Message body of the message
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiCompanyInfoDeleteResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiCompanyInfoDeleteResponseBody
    
    ''' <summary>
    ''' Leaves Body Nothing until the reply is deserialized into it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiCompanyInfoDeleteResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class TaxiCompanyInfoDeleteResponseBody
    
    ''' <summary>
    ''' Holds the delete reply string; it remains Nothing when the reply has no result element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TaxiCompanyInfoDeleteResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaxiCompanyInfoDeleteResult As String)
        MyBase.New
        Me.TaxiCompanyInfoDeleteResult = TaxiCompanyInfoDeleteResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class TaxiCompanyInfoUpdateRequest
    
    '''<summary>
    '''Message body of the message
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiCompanyInfoUpdate", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiCompanyInfoUpdateRequestBody
    
    ''' <summary>
    ''' Has the same body layout as delete and add; the element Name alone selects the update
    ''' operation.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiCompanyInfoUpdateRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class TaxiCompanyInfoUpdateRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' The payload follows csn at Order 1. An empty string is sent as an empty element, while
    ''' Nothing drops the element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public ctcrStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Both fields are shadowed by parameters of the same name, so each assignment qualifies with
    ''' Me.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal ctcrStr As String)
        MyBase.New
        Me.csn = csn
        Me.ctcrStr = ctcrStr
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class TaxiCompanyInfoUpdateResponse
    
    '''<summary>
    '''Message body of the message
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiCompanyInfoUpdateResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiCompanyInfoUpdateResponseBody
    
    ''' <summary>
    ''' Wraps an update reply body by reference.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiCompanyInfoUpdateResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class TaxiCompanyInfoUpdateResponseBody
    
    ''' <summary>
    ''' Holds the update reply; check for Nothing before use.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TaxiCompanyInfoUpdateResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaxiCompanyInfoUpdateResult As String)
        MyBase.New
        Me.TaxiCompanyInfoUpdateResult = TaxiCompanyInfoUpdateResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class TaxiCompanyInfoAddRequest
    
    '''<summary>
    '''Message body of the message
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiCompanyInfoAdd", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiCompanyInfoAddRequestBody
    
    ''' <summary>
    ''' Carries the add operation's body, which is identical in shape to the delete and update
    ''' bodies.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiCompanyInfoAddRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class TaxiCompanyInfoAddRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Optional string at Order 1; if Nothing, the add request reaches the service with csn alone.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public ctcrStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets both members in one step; csn is a value type and cannot be Nothing.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal ctcrStr As String)
        MyBase.New
        Me.csn = csn
        Me.ctcrStr = ctcrStr
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class TaxiCompanyInfoAddResponse
    
    '''<summary>
    '''Message body of the message
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiCompanyInfoAddResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.TaxiCompanyInfoAddResponseBody
    
    ''' <summary>
    ''' Wraps an add reply body for return to the caller.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.TaxiCompanyInfoAddResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class TaxiCompanyInfoAddResponseBody
    
    ''' <summary>
    ''' Holds the add reply string; Nothing if the reply omitted it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TaxiCompanyInfoAddResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaxiCompanyInfoAddResult As String)
        MyBase.New
        Me.TaxiCompanyInfoAddResult = TaxiCompanyInfoAddResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetZenriRenDailyReportRequest
    
    '''<summary>
    '''Message body of the message
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetZenriRenDailyReport", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetZenriRenDailyReportRequestBody
    
    ''' <summary>
    ''' The report request carries only csn, like the search-list and query requests.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetZenriRenDailyReportRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class GetZenriRenDailyReportRequestBody
    
    ''' <summary>
    ''' Is the sole member, so the request body always has exactly one child element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The csn value is stored as given; the class applies no range check.
    ''' </summary>
    Public Sub New(ByVal csn As Integer)
        MyBase.New
        Me.csn = csn
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetZenriRenDailyReportResponse
    
    '''<summary>
    '''Message body of the message
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetZenriRenDailyReportResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetZenriRenDailyReportResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps an existing report reply body without copying it.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetZenriRenDailyReportResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Partial Public Class GetZenriRenDailyReportResponseBody
    
    ''' <summary>
    ''' Holds the whole daily report as one string. A missing element leaves it as Nothing rather
    ''' than an empty string.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetZenriRenDailyReportResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetZenriRenDailyReportResult As String)
        MyBase.New
        ' Qualifies with Me because the parameter shadows the field.
        Me.GetZenriRenDailyReportResult = GetZenriRenDailyReportResult
    End Sub
End Class

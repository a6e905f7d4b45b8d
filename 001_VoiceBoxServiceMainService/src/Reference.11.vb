
''' <summary>
''' Defines the SOAP message types a WCF client uses to call a service's distance-tips log queries,
''' its distance-tips refresh, update, add and delete calls, its message lookup, its grouping update
''' and its batch imports. Each Request or Response class is an unwrapped message contract with a
''' single Body field. Because the contract is unwrapped, that field's element name and namespace
''' become the element placed directly in the SOAP body. Each Body class is a data contract, and the
''' DataContractSerializer writes its members in their Order sequence. A call builds a request body,
''' wraps it in its request class, and reads the reply's single String result from the matching
''' response body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class GetFiveDataByDateResponseBody
    
    ''' <summary>
    ''' Holds the operation's whole reply as one string. With EmitDefaultValue false, a Nothing
    ''' value is left out of the XML entirely, and an absent element reads back as Nothing, so
    ''' callers must test for Nothing before parsing the text.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetFiveDataByDateResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Only copies the argument into the field; nothing is checked or trimmed.
    ''' </summary>
    Public Sub New(ByVal GetFiveDataByDateResult As String)
        MyBase.New
        Me.GetFiveDataByDateResult = GetFiveDataByDateResult
    End Sub
End Class

''' <summary>
''' Unwrapped message contract. WCF adds no wrapper element of its own, so the Body member below
''' supplies the operation-named element in the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetDistanceTipsLogByDateRequest
    
    ''' <summary>
    ''' Name and Namespace fix the XML element that is sent. They must stay equal to what the
    ''' service's contract declares, because changing them changes the wire format.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDistanceTipsLogByDate", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetDistanceTipsLogByDateRequestBody
    
    ''' <summary>
    ''' Leaves Body as Nothing. Assign a body before the request is sent.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetDistanceTipsLogByDateRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Parameters of the log query by date. They are written as child elements csn, st, et and tidList,
''' in that Order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class GetDistanceTipsLogByDateRequestBody
    
    ''' <summary>
    ''' A value type with no EmitDefaultValue setting, so it is always written, even when it is 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' ULong is sent as xs:unsignedLong, so negative values cannot be expressed. The same-named st
    ''' and et in GetMessagesByTidRequestBody are Double, so values moving between the two bodies
    ''' need an explicit conversion.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public st As ULong
    
    ''' <summary>
    ''' Like st, this field is always written. The code enforces no relation between st and et, so
    ''' any ordering between them is left to the caller and the service.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public et As ULong
    
    ''' <summary>
    ''' Comes last here (Order 3), whereas GetMessagesByTidRequestBody sends tidList second. A
    ''' Nothing tidList is dropped from the message rather than sent as an element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public tidList As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments map one to one onto the fields in their serialized order. st and et share a type,
    ''' so swapping them compiles silently. For example, New(5, 100UL, 200UL, Nothing) sends csn 5,
    ''' st 100 and et 200, and omits tidList.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal st As ULong, ByVal et As ULong, ByVal tidList As String)
        MyBase.New
        Me.csn = csn
        Me.st = st
        Me.et = et
        Me.tidList = tidList
    End Sub
End Class

''' <summary>
''' Reply contract for the log query by date. It is unwrapped, so only the Body element below is
''' expected in the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetDistanceTipsLogByDateResponse
    
    ''' <summary>
    ''' The reply's element must carry this name and namespace for WCF to bind it to Body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDistanceTipsLogByDateResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetDistanceTipsLogByDateResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps an existing body without copying it, so later changes to that body object are visible
    ''' through this response.
    ''' </summary>
    Public Sub New(ByVal Body As GetDistanceTipsLogByDateResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request for the log query keyed by csn alone, with no st/et range and no tidList.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetDistanceTipsLogNoBatchByCsnRequest
    
    ''' <summary>
    ''' Element name for the operation. It must match the service's declared name and namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDistanceTipsLogNoBatchByCsn", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetDistanceTipsLogNoBatchByCsnRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetDistanceTipsLogNoBatchByCsnRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class GetDistanceTipsLogNoBatchByCsnRequestBody
    
    ''' <summary>
    ''' The only parameter, and it is always sent: a zero Integer is written, not omitted.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies csn into the body. For example, New(42) produces a body whose single csn element is
    ''' 42.
    ''' </summary>
    Public Sub New(ByVal csn As Integer)
        MyBase.New
        Me.csn = csn
    End Sub
End Class

''' <summary>
''' Reply contract for the log query by csn. Its result is read from the Body element declared
''' below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetDistanceTipsLogNoBatchByCsnResponse
    
    ''' <summary>
    ''' Binds the reply element by this name and namespace, which must match what the service
    ''' returns.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDistanceTipsLogNoBatchByCsnResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetDistanceTipsLogNoBatchByCsnResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetDistanceTipsLogNoBatchByCsnResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class GetDistanceTipsLogNoBatchByCsnResponseBody
    
    ''' <summary>
    ''' The reply's only content. It is Nothing when the service sends no result element, so check
    ''' for Nothing before use.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetDistanceTipsLogNoBatchByCsnResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetDistanceTipsLogNoBatchByCsnResult As String)
        MyBase.New
        Me.GetDistanceTipsLogNoBatchByCsnResult = GetDistanceTipsLogNoBatchByCsnResult
    End Sub
End Class

''' <summary>
''' Refresh request that carries only csn. Like the other operations here, it gets back a single
''' string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DistanceTipsRefreshByCsnRequest
    
    ''' <summary>
    ''' Sets the operation element's name, which must match the service contract for the call to be
    ''' dispatched.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DistanceTipsRefreshByCsn", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As DistanceTipsRefreshByCsnRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As DistanceTipsRefreshByCsnRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class DistanceTipsRefreshByCsnRequestBody
    
    ''' <summary>
    ''' Always serialized, including the value 0, because EmitDefaultValue is not turned off for
    ''' this member.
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
''' Reply contract for the refresh operation. It has one Body member and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DistanceTipsRefreshByCsnResponse
    
    ''' <summary>
    ''' Binds the reply element by this name and namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DistanceTipsRefreshByCsnResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As DistanceTipsRefreshByCsnResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As DistanceTipsRefreshByCsnResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class DistanceTipsRefreshByCsnResponseBody
    
    ''' <summary>
    ''' The refresh reply as one string. When the element is missing, this stays Nothing after
    ''' deserialization.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public DistanceTipsRefreshByCsnResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DistanceTipsRefreshByCsnResult As String)
        MyBase.New
        Me.DistanceTipsRefreshByCsnResult = DistanceTipsRefreshByCsnResult
    End Sub
End Class

''' <summary>
''' Update request. It has the same csn-plus-dtStr shape as the add and delete requests but is bound
''' to its own operation element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DistanceTipsUpdateRequest
    
    ''' <summary>
    ''' This element name is what distinguishes the update call from the add and delete calls, whose
    ''' bodies have the same fields.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DistanceTipsUpdate", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As DistanceTipsUpdateRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As DistanceTipsUpdateRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds csn and a single string payload dtStr. The code does not parse or check the string's
''' content; it is passed through as text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class DistanceTipsUpdateRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Written after csn (Order 1). When dtStr is Nothing, the message carries no dtStr element at
    ''' all.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public dtStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' For example, New(3, Nothing) sends csn 3 and omits dtStr, so the service sees only the csn
    ''' element.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal dtStr As String)
        MyBase.New
        Me.csn = csn
        Me.dtStr = dtStr
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DistanceTipsUpdateResponse
    
    ''' <summary>
    ''' Binds the update reply by this name and namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DistanceTipsUpdateResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As DistanceTipsUpdateResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As DistanceTipsUpdateResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class DistanceTipsUpdateResponseBody
    
    ''' <summary>
    ''' The update reply as one string, which is Nothing if the service omits it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public DistanceTipsUpdateResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DistanceTipsUpdateResult As String)
        MyBase.New
        Me.DistanceTipsUpdateResult = DistanceTipsUpdateResult
    End Sub
End Class

''' <summary>
''' Add request. Its fields mirror those of the update and delete requests.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DistanceTipsAddRequest
    
    ''' <summary>
    ''' This element name selects the add operation; the body's fields alone do not.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DistanceTipsAdd", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As DistanceTipsAddRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As DistanceTipsAddRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class DistanceTipsAddRequestBody
    
    ''' <summary>
    ''' Always written, even when 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted from the XML when Nothing, as with dtStr in the update and delete bodies.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public dtStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal csn As Integer, ByVal dtStr As String)
        MyBase.New
        Me.csn = csn
        Me.dtStr = dtStr
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DistanceTipsAddResponse
    
    ''' <summary>
    ''' Binds the add reply by this name and namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DistanceTipsAddResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As DistanceTipsAddResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As DistanceTipsAddResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class DistanceTipsAddResponseBody
    
    ''' <summary>
    ''' The add reply as one string, left Nothing when no element arrives.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public DistanceTipsAddResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DistanceTipsAddResult As String)
        MyBase.New
        Me.DistanceTipsAddResult = DistanceTipsAddResult
    End Sub
End Class

''' <summary>
''' Delete request, carrying the same csn and dtStr pair as the add and update requests.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DistanceTipsDeleteRequest
    
    ''' <summary>
    ''' The operation element name. Sending a delete body under another name would reach a different
    ''' operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DistanceTipsDelete", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As DistanceTipsDeleteRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As DistanceTipsDeleteRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class DistanceTipsDeleteRequestBody
    
    ''' <summary>
    ''' Always serialized, including 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Dropped from the message when Nothing, so the service receives csn alone.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public dtStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Positional arguments follow the serialized Order: csn first, then dtStr.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal dtStr As String)
        MyBase.New
        Me.csn = csn
        Me.dtStr = dtStr
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DistanceTipsDeleteResponse
    
    ''' <summary>
    ''' Binds the delete reply by this name and namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DistanceTipsDeleteResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As DistanceTipsDeleteResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As DistanceTipsDeleteResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request for the message lookup, which takes csn, tidList, and st and et as Double values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetMessagesByTidRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetMessagesByTid", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetMessagesByTidRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetMessagesByTidRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The members are written in the order csn, tidList, st, et. This differs from
''' GetDistanceTipsLogByDateRequestBody, which puts tidList last and types st and et as ULong.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class GetMessagesByTidRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' At Order 1, ahead of st and et. It is omitted when Nothing, so a call without a tidList
    ''' sends only csn, st and et.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    ''' <summary>
    ''' Double is sent as xs:double. Fractional values survive the round trip, unlike the ULong
    ''' fields of the same name in GetDistanceTipsLogByDateRequestBody.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public st As Double
    
    ''' <summary>
    ''' Always written, even when 0.0, because EmitDefaultValue is not set to false.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public et As Double
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Argument order follows the serialized Order: tidList comes second, before st and et. For
    ''' example, New(1, Nothing, 0.5, 2.5) sends csn 1, st 0.5 and et 2.5, and omits tidList.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal st As Double, ByVal et As Double)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.st = st
        Me.et = et
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetMessagesByTidResponse
    
    ''' <summary>
    ''' Binds the lookup reply by this name and namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetMessagesByTidResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetMessagesByTidResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetMessagesByTidResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class GetMessagesByTidResponseBody
    
    ''' <summary>
    ''' The lookup reply as one string. It is Nothing when the service sends no result element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetMessagesByTidResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetMessagesByTidResult As String)
        MyBase.New
        Me.GetMessagesByTidResult = GetMessagesByTidResult
    End Sub
End Class

''' <summary>
''' Grouping update request. All five of its parameters are Integers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class UpdateGroupingRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateGrouping", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As UpdateGroupingRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As UpdateGroupingRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' None of these members sets EmitDefaultValue, so all five are always written, with zeros
''' included.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class UpdateGroupingRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Written second, after csn.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public updateId As Integer
    
    ''' <summary>
    ''' Written third. Together with newParentId it is passed through unchanged; the code checks no
    ''' relation between the two.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public oldParentId As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public newParentId As Integer
    
    ''' <summary>
    ''' Written last. The code gives no meaning to particular values; it sends whatever Integer the
    ''' caller supplies.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public updateType As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments follow the serialized Order. For example, New(7, 12, 3, 5, 1) writes csn 7,
    ''' updateId 12, oldParentId 3, newParentId 5 and updateType 1, in that sequence.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal updateId As Integer, ByVal oldParentId As Integer, ByVal newParentId As Integer, ByVal updateType As Integer)
        MyBase.New
        Me.csn = csn
        Me.updateId = updateId
        Me.oldParentId = oldParentId
        Me.newParentId = newParentId
        Me.updateType = updateType
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class UpdateGroupingResponse
    
    ''' <summary>
    ''' Binds the grouping reply by this name and namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateGroupingResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As UpdateGroupingResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As UpdateGroupingResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class UpdateGroupingResponseBody
    
    ''' <summary>
    ''' The grouping reply as one string, left Nothing if the element is absent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public UpdateGroupingResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal UpdateGroupingResult As String)
        MyBase.New
        Me.UpdateGroupingResult = UpdateGroupingResult
    End Sub
End Class

''' <summary>
''' Request for the batch vehicle registration import. As with the other requests, its content is
''' entirely in the Body member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class BatchVehicleRegInfoImportRequest
    
    ''' <summary>
    ''' The element name that selects the batch registration import operation on the service.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="BatchVehicleRegInfoImport", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As BatchVehicleRegInfoImportRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given body as it is. Passing Nothing leaves the request without a body element.
    ''' </summary>
    Public Sub New(ByVal Body As BatchVehicleRegInfoImportRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Reply contract for the batch registration import.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class BatchVehicleRegInfoImportResponse
    
    ''' <summary>
    ''' Binds the batch registration reply by this name and namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="BatchVehicleRegInfoImportResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As BatchVehicleRegInfoImportResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As BatchVehicleRegInfoImportResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request for the batch vehicle info import. It is a separate operation from the registration
''' import, with its own body type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class BatchVehicleInfoImportRequest
    
    ''' <summary>
    ''' Selects the batch vehicle info import operation. Its body type differs from the registration
    ''' import's body type, even though the names are similar.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="BatchVehicleInfoImport", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As BatchVehicleInfoImportRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps the given body without copying it. Assign or pass a body before the request is sent.
    ''' </summary>
    Public Sub New(ByVal Body As BatchVehicleInfoImportRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

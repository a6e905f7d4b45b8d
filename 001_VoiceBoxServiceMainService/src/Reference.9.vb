' Describes, as WCF message contracts, the SOAP requests and replies for a set of service
' operations. Each operation has a wrapper class marked MessageContract with IsWrapped false,
' whose one Body field is written straight into the SOAP body as a single element named after the
' operation. Each wrapper is paired with a body class marked DataContract, whose public fields
' become child elements in the sequence given by their Order values. A caller fills a body through
' its constructor, puts it in the request wrapper, and reads a string result from the Body of the
' response wrapper. No class holds logic or shared state, so what travels on the wire depends only
' on the attribute names, namespaces, orders and EmitDefaultValue settings.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization


''' <summary>
''' Reply wrapper for the centre-based list lookup; because IsWrapped is false, no extra wrapper
''' element is added, and the SOAP body holds only the element named by the Body attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetVehicleRegInfoListByCentersnResponse
    
    ''' <summary>
    ''' The element name and namespace here must match what the service sends exactly, or the reply
    ''' body will not be bound to this field and will be left as Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVehicleRegInfoListByCentersnResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetVehicleRegInfoListByCentersnResponseBody
    
    ''' <summary>
    ''' Lets a caller or the WCF runtime create an empty reply and assign Body afterwards; until
    ''' then Body is Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given reference rather than a copy, so later changes to that body object show up
    ''' in this reply.
    ''' </summary>
    Public Sub New(ByVal Body As GetVehicleRegInfoListByCentersnResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the content of the list reply; its one member is read from the element the Body attribute
''' above names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetVehicleRegInfoListByCentersnResponseBody
    
    ''' <summary>
    ''' EmitDefaultValue false means a Nothing result is left out of the XML instead of being
    ''' written as a nil element; when the element is missing on receipt, the field stays Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetVehicleRegInfoListByCentersnResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Fills the single result field; the parameter name matches the field, so Me is needed to tell
    ''' the two apart.
    ''' </summary>
    Public Sub New(ByVal GetVehicleRegInfoListByCentersnResult As String)
        MyBase.New
        Me.GetVehicleRegInfoListByCentersnResult = GetVehicleRegInfoListByCentersnResult
    End Sub
End Class

''' <summary>
''' Request wrapper for the no-zip retrieval call; its Body is written as the one child of the SOAP
''' body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetAllVehicleRegInfoNoZipPublicRequest
    
    ''' <summary>
    ''' For csn 7, the SOAP body carries one GetAllVehicleRegInfoNoZipPublic element in the shared
    ''' namespace, holding a csn child with the value 7.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAllVehicleRegInfoNoZipPublic", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetAllVehicleRegInfoNoZipPublicRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps a ready-made request body; the body must be set before the call, because only Body is
    ''' serialized.
    ''' </summary>
    Public Sub New(ByVal Body As GetAllVehicleRegInfoNoZipPublicRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Single-member request body; the operation's only input is the integer csn.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetAllVehicleRegInfoNoZipPublicRequestBody
    
    ''' <summary>
    ''' An Integer has no Nothing state, and EmitDefaultValue is left at its default, so csn is
    ''' always written, even when it is 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets csn; the parameterless constructor would leave it at 0, and 0 would still be sent.
    ''' </summary>
    Public Sub New(ByVal csn As Integer)
        MyBase.New
        Me.csn = csn
    End Sub
End Class

''' <summary>
''' Reply wrapper for the no-zip retrieval; the service's answer is read from Body once the call
''' returns.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetAllVehicleRegInfoNoZipPublicResponse
    
    ''' <summary>
    ''' The element name ends in Response, so it differs from the request element; mixing the two up
    ''' would stop the reply from binding.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAllVehicleRegInfoNoZipPublicResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetAllVehicleRegInfoNoZipPublicResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetAllVehicleRegInfoNoZipPublicResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request wrapper for the insert operation, built the same way as the others: one unwrapped Body
''' element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class VehicleRegInfoInsertRequest
    
    ''' <summary>
    ''' VehicleRegInfoInsert becomes the element directly under the SOAP body; its children are csn
    ''' and then viStr.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="VehicleRegInfoInsert", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VehicleRegInfoInsertRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Attaches the insert body; Body is the only part serialized, so nothing else on this object
    ''' reaches the service.
    ''' </summary>
    Public Sub New(ByVal Body As VehicleRegInfoInsertRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Insert input made of an integer and a string; Order fixes csn before viStr in the XML, whatever
''' order the fields are declared in.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class VehicleRegInfoInsertRequestBody
    
    ''' <summary>
    ''' Order 0 puts csn first; it is always emitted because the value-type default is not
    ''' suppressed here.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' With EmitDefaultValue false, a viStr of Nothing is dropped from the message, so the request
    ''' then carries only csn.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public viStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow the same order as the Order values, csn then viStr, which keeps calls easy
    ''' to check against the wire layout.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal viStr As String)
        MyBase.New
        Me.csn = csn
        Me.viStr = viStr
    End Sub
End Class

''' <summary>
''' Reply wrapper for the insert; the outcome comes back as a string inside Body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class VehicleRegInfoInsertResponse
    
    ''' <summary>
    ''' Binds the VehicleRegInfoInsertResponse element; if it is missing from the reply, Body is not
    ''' filled.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="VehicleRegInfoInsertResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VehicleRegInfoInsertResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VehicleRegInfoInsertResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Insert reply content with a single string member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class VehicleRegInfoInsertResponseBody
    
    ''' <summary>
    ''' Left out of the XML when Nothing; if the service omits it, the field reads back as Nothing
    ''' rather than as a string.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public VehicleRegInfoInsertResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the insert result directly, which is mainly useful for building a reply by hand.
    ''' </summary>
    Public Sub New(ByVal VehicleRegInfoInsertResult As String)
        MyBase.New
        Me.VehicleRegInfoInsertResult = VehicleRegInfoInsertResult
    End Sub
End Class

''' <summary>
''' Request wrapper for the update operation; its Body type is declared outside this listing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class VehicleRegInfoUpdateRequest
    
    ''' <summary>
    ''' The element name VehicleRegInfoUpdate must match the operation's request element for the
    ''' call to be understood.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="VehicleRegInfoUpdate", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VehicleRegInfoUpdateRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the caller's body reference so that it can be serialized as the single SOAP body
    ''' element.
    ''' </summary>
    Public Sub New(ByVal Body As VehicleRegInfoUpdateRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Reply wrapper for the update; the same unwrapped pattern, with one Body element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class VehicleRegInfoUpdateResponse
    
    ''' <summary>
    ''' Binds the VehicleRegInfoUpdateResponse element to Body when the reply is read.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="VehicleRegInfoUpdateResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VehicleRegInfoUpdateResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VehicleRegInfoUpdateResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Update reply content: one string result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class VehicleRegInfoUpdateResponseBody
    
    ''' <summary>
    ''' The result is omitted when Nothing and stays Nothing when absent, so callers should check it
    ''' before use.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public VehicleRegInfoUpdateResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the update result in a single step.
    ''' </summary>
    Public Sub New(ByVal VehicleRegInfoUpdateResult As String)
        MyBase.New
        Me.VehicleRegInfoUpdateResult = VehicleRegInfoUpdateResult
    End Sub
End Class

''' <summary>
''' Request wrapper for the delete operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class VehicleRegInfoDeleteRequest
    
    ''' <summary>
    ''' VehicleRegInfoDelete is the element name written under the SOAP body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="VehicleRegInfoDelete", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VehicleRegInfoDeleteRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Attaches the delete body; it is stored by reference, not copied.
    ''' </summary>
    Public Sub New(ByVal Body As VehicleRegInfoDeleteRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Delete input with the same layout as the insert input: csn at order 0, then viStr at order 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class VehicleRegInfoDeleteRequestBody
    
    ''' <summary>
    ''' csn is sent even when it is 0, since only the string member suppresses its default.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' A viStr of Nothing is left out of the delete message, in the same way as for the insert.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public viStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes csn and viStr in wire order and stores both.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal viStr As String)
        MyBase.New
        Me.csn = csn
        Me.viStr = viStr
    End Sub
End Class

''' <summary>
''' Reply wrapper for the delete; its Body holds the string outcome.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class VehicleRegInfoDeleteResponse
    
    ''' <summary>
    ''' Binds the VehicleRegInfoDeleteResponse element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="VehicleRegInfoDeleteResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VehicleRegInfoDeleteResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VehicleRegInfoDeleteResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Delete reply content with one string member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class VehicleRegInfoDeleteResponseBody
    
    ''' <summary>
    ''' Omitted when Nothing; an absent element leaves it Nothing on receipt.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public VehicleRegInfoDeleteResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the delete result.
    ''' </summary>
    Public Sub New(ByVal VehicleRegInfoDeleteResult As String)
        MyBase.New
        Me.VehicleRegInfoDeleteResult = VehicleRegInfoDeleteResult
    End Sub
End Class

''' <summary>
''' Request wrapper for looking up alert settings by terminalid.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetAccAlertSetByTerminalidRequest
    
    ''' <summary>
    ''' For csn 3 and terminalid T1, the body element GetAccAlertSetByTerminalid holds csn 3 and
    ''' then terminalid T1.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAccAlertSetByTerminalid", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetAccAlertSetByTerminalidRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps the lookup body for sending.
    ''' </summary>
    Public Sub New(ByVal Body As GetAccAlertSetByTerminalidRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Lookup input: an integer csn followed by the string terminalid.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetAccAlertSetByTerminalidRequestBody
    
    ''' <summary>
    ''' Always written, at the first position.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Dropped from the XML when Nothing, so the lookup then goes out with csn alone.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public terminalid As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores csn and terminalid in the order they are serialized.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal terminalid As String)
        MyBase.New
        Me.csn = csn
        Me.terminalid = terminalid
    End Sub
End Class

''' <summary>
''' Reply wrapper for the alert-settings lookup.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetAccAlertSetByTerminalidResponse
    
    ''' <summary>
    ''' Binds the GetAccAlertSetByTerminalidResponse element to Body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAccAlertSetByTerminalidResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetAccAlertSetByTerminalidResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetAccAlertSetByTerminalidResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Lookup reply content: one string result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetAccAlertSetByTerminalidResponseBody
    
    ''' <summary>
    ''' Nothing is not emitted; a missing element on receipt leaves the field as Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetAccAlertSetByTerminalidResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the lookup result.
    ''' </summary>
    Public Sub New(ByVal GetAccAlertSetByTerminalidResult As String)
        MyBase.New
        Me.GetAccAlertSetByTerminalidResult = GetAccAlertSetByTerminalidResult
    End Sub
End Class

''' <summary>
''' Request wrapper for the add-with-detail operation, which carries three inputs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class AddFiveDataWithDetailRequest
    
    ''' <summary>
    ''' AddFiveDataWithDetail is the single element under the SOAP body; its children follow the
    ''' three Order values.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddFiveDataWithDetail", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As AddFiveDataWithDetailRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Attaches the three-part body.
    ''' </summary>
    Public Sub New(ByVal Body As AddFiveDataWithDetailRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Add input made of csn, fdStr and fdeListStr, serialized in Order 0, 1 and 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AddFiveDataWithDetailRequestBody
    
    ''' <summary>
    ''' Integer key, always emitted, including 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Second element; omitted when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public fdStr As String
    
    ''' <summary>
    ''' Third element; omitted when Nothing, so a request with both strings unset carries only csn.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public fdeListStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments follow wire order: csn, then fdStr, then fdeListStr.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal fdStr As String, ByVal fdeListStr As String)
        MyBase.New
        Me.csn = csn
        Me.fdStr = fdStr
        Me.fdeListStr = fdeListStr
    End Sub
End Class

''' <summary>
''' Reply wrapper for the add-with-detail call; its body type is declared outside this listing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class AddFiveDataWithDetailResponse
    
    ''' <summary>
    ''' Binds the AddFiveDataWithDetailResponse element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddFiveDataWithDetailResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As AddFiveDataWithDetailResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As AddFiveDataWithDetailResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request wrapper for the update-by-ID operation; its body type is declared outside this listing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class UpdateFiveDataWithDetailByIDRequest
    
    ''' <summary>
    ''' UpdateFiveDataWithDetailByID is the element name sent under the SOAP body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateFiveDataWithDetailByID", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As UpdateFiveDataWithDetailByIDRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As UpdateFiveDataWithDetailByIDRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Reply wrapper for the update-by-ID call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class UpdateFiveDataWithDetailByIDResponse
    
    ''' <summary>
    ''' Binds the UpdateFiveDataWithDetailByIDResponse element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateFiveDataWithDetailByIDResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As UpdateFiveDataWithDetailByIDResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As UpdateFiveDataWithDetailByIDResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Update-by-ID reply content: one string result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class UpdateFiveDataWithDetailByIDResponseBody
    
    ''' <summary>
    ''' Omitted when Nothing; stays Nothing if the reply lacks the element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public UpdateFiveDataWithDetailByIDResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the update-by-ID result.
    ''' </summary>
    Public Sub New(ByVal UpdateFiveDataWithDetailByIDResult As String)
        MyBase.New
        Me.UpdateFiveDataWithDetailByIDResult = UpdateFiveDataWithDetailByIDResult
    End Sub
End Class

''' <summary>
''' Request wrapper for the delete-by-ID operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DeleteFiveDataByIDRequest
    
    ''' <summary>
    ''' DeleteFiveDataByID is the element written under the SOAP body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteFiveDataByID", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As DeleteFiveDataByIDRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As DeleteFiveDataByIDRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Delete-by-ID input: csn, then fdStr.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DeleteFiveDataByIDRequestBody
    
    ''' <summary>
    ''' Written first and always present.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted when Nothing, leaving csn as the only input sent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public fdStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores both inputs in wire order.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal fdStr As String)
        MyBase.New
        Me.csn = csn
        Me.fdStr = fdStr
    End Sub
End Class

''' <summary>
''' Reply wrapper for the delete-by-ID call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DeleteFiveDataByIDResponse
    
    ''' <summary>
    ''' Binds the DeleteFiveDataByIDResponse element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteFiveDataByIDResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As DeleteFiveDataByIDResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As DeleteFiveDataByIDResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Delete-by-ID reply content: one string result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DeleteFiveDataByIDResponseBody
    
    ''' <summary>
    ''' Nothing is not written; an absent element reads back as Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public DeleteFiveDataByIDResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DeleteFiveDataByIDResult As String)
        MyBase.New
        Me.DeleteFiveDataByIDResult = DeleteFiveDataByIDResult
    End Sub
End Class

''' <summary>
''' Request wrapper for fetching a record by docNum.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetFiveDataByIDRequest
    
    ''' <summary>
    ''' For csn 2 and docNum D9, the body element GetFiveDataByID holds csn 2 and then docNum D9.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFiveDataByID", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetFiveDataByIDRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetFiveDataByIDRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Fetch input: the integer csn, then the string docNum.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetFiveDataByIDRequestBody
    
    ''' <summary>
    ''' Always emitted at position 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Dropped when Nothing, in which case only csn reaches the service.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public docNum As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes csn and docNum in serialization order.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal docNum As String)
        MyBase.New
        Me.csn = csn
        Me.docNum = docNum
    End Sub
End Class

''' <summary>
''' Reply wrapper for the fetch-by-ID call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetFiveDataByIDResponse
    
    ''' <summary>
    ''' Binds the GetFiveDataByIDResponse element to Body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFiveDataByIDResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetFiveDataByIDResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetFiveDataByIDResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Fetch reply content: the record comes back as one string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetFiveDataByIDResponseBody
    
    ''' <summary>
    ''' Omitted when Nothing; callers get Nothing if the reply does not include the element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetFiveDataByIDResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the fetch result.
    ''' </summary>
    Public Sub New(ByVal GetFiveDataByIDResult As String)
        MyBase.New
        Me.GetFiveDataByIDResult = GetFiveDataByIDResult
    End Sub
End Class

' Defines the message types a WCF client uses to call a set of SOAP operations. Each operation
' gets a Request class and a Response class, and each of those holds a single Body field of a
' data-contract class. A caller packs scalar arguments into a body, puts it in a Request's Body
' and sends it. Because every message contract here is unwrapped, that body becomes the only
' element of the SOAP body, named after the operation. The reply is read into a Response's Body,
' and the response bodies shown each carry one string result. The types share no state and only
' assign fields, so the wire format is fixed entirely by the attribute names, namespaces and Order
' values, which must match the service.
Option Strict On
Option Explicit On


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
Public Class GetMapAdditionalsSingleRequest

    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetMapAdditionalsSingle", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As GetMapAdditionalsSingleRequestBody

    '''<remarks/>
    Public Sub New()
        ' Leaves Body as Nothing, so the message object can be created first and its body assigned
        ' afterwards, before the request is sent.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal Body As GetMapAdditionalsSingleRequestBody)
        ' Because IsWrapped is false, no extra wrapper element is added and the body itself is
        ' written as the GetMapAdditionalsSingle element.
        MyBase.New
        ' Keeps a reference to the caller's body object rather than a copy, so changes made to
        ' that body before sending still appear in the message.
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class GetMapAdditionalsSingleRequestBody

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
    Public csn As Integer

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)> _
    Public infoType As Integer

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)> _
    Public isTidLogin As Boolean

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)> _
    Public sn As Integer

    '''<remarks/>
    Public Sub New()
        ' The fields stay at their defaults here: csn and sn are 0 and isTidLogin is False. These
        ' members do not set EmitDefaultValue to false, so those defaults are still written to the
        ' wire.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal csn As Integer, ByVal infoType As Integer, ByVal isTidLogin As Boolean, ByVal sn As Integer)
        ' Takes the four values in the same sequence as their Order numbers 0 to 3, which is also
        ' the sequence in which the serializer writes the elements.
        MyBase.New
        Me.csn = csn
        Me.infoType = infoType
        ' isTidLogin is always serialized, even when False, so the service receives an explicit
        ' true or false for it.
        Me.isTidLogin = isTidLogin
        ' sn is written last (Order 3). Reordering these assignments would not change the XML;
        ' only changing the Order values would.
        Me.sn = sn
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Public Class GetMapAdditionalsSingleResponse

    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetMapAdditionalsSingleResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As GetMapAdditionalsSingleResponseBody

    '''<remarks/>
    Public Sub New()
        ' Creates an empty reply shell whose Body is filled from the
        ' GetMapAdditionalsSingleResponse element when a reply is read.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal Body As GetMapAdditionalsSingleResponseBody)
        MyBase.New
        ' The reply body is held by reference; the string result is reached through
        ' Body.GetMapAdditionalsSingleResult.
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class GetMapAdditionalsSingleResponseBody

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)> _
    Public GetMapAdditionalsSingleResult As String

    '''<remarks/>
    Public Sub New()
        ' The result stays Nothing here. Because EmitDefaultValue is false, a Nothing result is
        ' left out of the XML, and a reply without the element deserializes back to Nothing, so
        ' callers should test for Nothing before using the string.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal GetMapAdditionalsSingleResult As String)
        MyBase.New
        ' The result is an opaque string to this layer; any structure inside it is interpreted by
        ' the calling code, not here.
        Me.GetMapAdditionalsSingleResult = GetMapAdditionalsSingleResult
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Public Class GetMapAdditionalsRequest

    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetMapAdditionals", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As GetMapAdditionalsRequestBody

    '''<remarks/>
    Public Sub New()
        ' Leaves Body as Nothing until a GetMapAdditionalsRequestBody is assigned, so the request
        ' can be built in two steps.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal Body As GetMapAdditionalsRequestBody)
        ' As with the other requests here, the body is sent unwrapped, as an element named
        ' GetMapAdditionals in the same namespace.
        MyBase.New
        ' Stores the given body reference unchanged; passing Nothing leaves the message without a
        ' body object.
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Public Class GetMapAdditionalsResponse

    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetMapAdditionalsResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As GetMapAdditionalsResponseBody

    '''<remarks/>
    Public Sub New()
        ' The empty constructor lets the channel create the reply object before it reads the
        ' GetMapAdditionalsResponse element into Body.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal Body As GetMapAdditionalsResponseBody)
        MyBase.New
        ' Keeps the body by reference, so reading Body.GetMapAdditionalsResult gives exactly what
        ' was deserialized.
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class GetMapAdditionalsResponseBody

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)> _
    Public GetMapAdditionalsResult As String

    '''<remarks/>
    Public Sub New()
        ' GetMapAdditionalsResult starts as Nothing, and stays Nothing when the reply has no such
        ' element.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal GetMapAdditionalsResult As String)
        MyBase.New
        ' Because EmitDefaultValue is false, setting Nothing here means the element is left out
        ' entirely when this body is serialized.
        Me.GetMapAdditionalsResult = GetMapAdditionalsResult
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Public Class GetComOilSetByVsnRequest

    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetComOilSetByVsn", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As GetComOilSetByVsnRequestBody

    '''<remarks/>
    Public Sub New()
        ' Leaves Body empty so the caller can set a GetComOilSetByVsnRequestBody later.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal Body As GetComOilSetByVsnRequestBody)
        ' The body passed here is written as the GetComOilSetByVsn element, with no extra wrapper.
        MyBase.New
        ' Holds the caller's body object itself, not a copy.
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class GetComOilSetByVsnRequestBody

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
    Public csn As Integer

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)> _
    Public vsn As Integer

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)> _
    Public isTidLogin As Boolean

    '''<remarks/>
    Public Sub New()
        ' csn and vsn start at 0 and isTidLogin at False, and all three are serialized even at
        ' these defaults.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal csn As Integer, ByVal vsn As Integer, ByVal isTidLogin As Boolean)
        ' Arguments follow the element order on the wire: csn (Order 0), vsn (Order 1), isTidLogin
        ' (Order 2).
        MyBase.New
        Me.csn = csn
        ' vsn is the second element written, between csn and isTidLogin.
        Me.vsn = vsn
        ' isTidLogin is always written as a boolean element, never omitted.
        Me.isTidLogin = isTidLogin
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Public Class GetComOilSetByVsnResponse

    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetComOilSetByVsnResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As GetComOilSetByVsnResponseBody

    '''<remarks/>
    Public Sub New()
        ' Empty reply shell; Body is set from the GetComOilSetByVsnResponse element when the reply
        ' is read.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal Body As GetComOilSetByVsnResponseBody)
        MyBase.New
        ' Stores the given body reference; a Nothing body leaves the result unreachable through
        ' this message.
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class GetComOilSetByVsnResponseBody

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)> _
    Public GetComOilSetByVsnResult As String

    '''<remarks/>
    Public Sub New()
        ' The result string defaults to Nothing, which is also what callers see when the service
        ' omits the element.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal GetComOilSetByVsnResult As String)
        MyBase.New
        ' Being a String with EmitDefaultValue false, a Nothing value produces no element at all
        ' when serialized.
        Me.GetComOilSetByVsnResult = GetComOilSetByVsnResult
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Public Class UpdateComOilSetByVsnRequest

    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateComOilSetByVsn", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As UpdateComOilSetByVsnRequestBody

    '''<remarks/>
    Public Sub New()
        ' Lets an UpdateComOilSetByVsnRequest be created before its body exists.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal Body As UpdateComOilSetByVsnRequestBody)
        ' The body is written as the UpdateComOilSetByVsn element, directly inside the SOAP body
        ' because the contract is unwrapped.
        MyBase.New
        ' Keeps the body by reference, so its fields can still be adjusted until the call is made.
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class UpdateComOilSetByVsnRequestBody

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
    Public csn As Integer

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)> _
    Public vsn As Integer

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)> _
    Public isTidLogin As Boolean

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)> _
    Public comOilStr As String

    '''<remarks/>
    Public Sub New()
        ' Numeric and boolean fields take their defaults and are always serialized; comOilStr
        ' stays Nothing and is therefore omitted.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal csn As Integer, ByVal vsn As Integer, ByVal isTidLogin As Boolean, ByVal comOilStr As String)
        ' For example, New(7, 42, True, Nothing) writes csn 7, vsn 42 and isTidLogin true in that
        ' order, and writes no comOilStr element because it is Nothing and EmitDefaultValue is
        ' false.
        MyBase.New
        Me.csn = csn
        Me.vsn = vsn
        ' isTidLogin sits at Order 2, after the two integers and before the string.
        Me.isTidLogin = isTidLogin
        ' comOilStr is the last element (Order 3) and is the only member of this body that can be
        ' dropped from the wire.
        Me.comOilStr = comOilStr
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Public Class UpdateComOilSetByVsnResponse

    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateComOilSetByVsnResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As UpdateComOilSetByVsnResponseBody

    '''<remarks/>
    Public Sub New()
        ' Empty reply shell; Body is filled from UpdateComOilSetByVsnResponse.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal Body As UpdateComOilSetByVsnResponseBody)
        MyBase.New
        ' The reply body is held as received; its single field carries the update call's string
        ' result.
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class UpdateComOilSetByVsnResponseBody

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)> _
    Public UpdateComOilSetByVsnResult As String

    '''<remarks/>
    Public Sub New()
        ' UpdateComOilSetByVsnResult remains Nothing when the reply carries no result element.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal UpdateComOilSetByVsnResult As String)
        MyBase.New
        ' A Nothing value here is omitted when serializing, because EmitDefaultValue is false.
        Me.UpdateComOilSetByVsnResult = UpdateComOilSetByVsnResult
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Public Class GetOilOmSetByVsnRequest

    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetOilOmSetByVsn", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As GetOilOmSetByVsnRequestBody

    '''<remarks/>
    Public Sub New()
        ' Allows the request to be built first and given a GetOilOmSetByVsnRequestBody later.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal Body As GetOilOmSetByVsnRequestBody)
        ' The body travels unwrapped, as the GetOilOmSetByVsn element.
        MyBase.New
        ' Stores the caller's object itself, not a copy.
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class GetOilOmSetByVsnRequestBody

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
    Public csn As Integer

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)> _
    Public vsn As Integer

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)> _
    Public isTidLogin As Boolean

    '''<remarks/>
    Public Sub New()
        ' Same three fields and order as the GetComOilSetByVsn body; all three are emitted even at
        ' 0 or False.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal csn As Integer, ByVal vsn As Integer, ByVal isTidLogin As Boolean)
        ' Arguments map one-to-one to Orders 0, 1 and 2.
        MyBase.New
        Me.csn = csn
        Me.vsn = vsn
        ' isTidLogin is written as the third element whatever its value.
        Me.isTidLogin = isTidLogin
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Public Class GetOilOmSetByVsnResponse

    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetOilOmSetByVsnResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As GetOilOmSetByVsnResponseBody

    '''<remarks/>
    Public Sub New()
        ' Empty reply shell, filled from the GetOilOmSetByVsnResponse element.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal Body As GetOilOmSetByVsnResponseBody)
        MyBase.New
        ' Keeps the received body so its result string can be read from it.
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class GetOilOmSetByVsnResponseBody

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)> _
    Public GetOilOmSetByVsnResult As String

    '''<remarks/>
    Public Sub New()
        ' The result defaults to Nothing, and a reply missing the element leaves it that way.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal GetOilOmSetByVsnResult As String)
        MyBase.New
        ' A Nothing result is not emitted when this body is serialized.
        Me.GetOilOmSetByVsnResult = GetOilOmSetByVsnResult
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Public Class UpdateOilOmSetByVsnRequest

    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateOilOmSetByVsn", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As UpdateOilOmSetByVsnRequestBody

    '''<remarks/>
    Public Sub New()
        ' Lets the update request exist before its body is assigned.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal Body As UpdateOilOmSetByVsnRequestBody)
        ' The body is written unwrapped as the UpdateOilOmSetByVsn element.
        MyBase.New
        ' Holds the caller's body by reference.
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class UpdateOilOmSetByVsnRequestBody

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
    Public csn As Integer

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)> _
    Public vsn As Integer

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)> _
    Public isTidLogin As Boolean

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)> _
    Public oilOmStr As String

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)> _
    Public vehicleType As String

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)> _
    Public sensorType As Integer

    '''<remarks/>
    Public Sub New()
        ' The two strings start as Nothing and are omitted from the XML. The integers and boolean
        ' start at 0 or False and are still written, including sensorType.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal csn As Integer, ByVal vsn As Integer, ByVal isTidLogin As Boolean, ByVal oilOmStr As String, ByVal vehicleType As String, ByVal sensorType As Integer)
        ' For example, New(1, 2, False, "a", Nothing, 0) writes csn, vsn, isTidLogin, oilOmStr and
        ' sensorType (as 0) in Order 0 to 5, and leaves out vehicleType because it is Nothing.
        MyBase.New
        Me.csn = csn
        Me.vsn = vsn
        Me.isTidLogin = isTidLogin
        ' oilOmStr (Order 3) may be left out of the message when Nothing, unlike the three fields
        ' before it.
        Me.oilOmStr = oilOmStr
        ' vehicleType is a String (Order 4) with EmitDefaultValue false, so a Nothing value
        ' produces no element.
        Me.vehicleType = vehicleType
        ' sensorType is the last element (Order 5) and has no EmitDefaultValue setting, so a value
        ' of 0 is still sent explicitly.
        Me.sensorType = sensorType
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Public Class UpdateOilOmSetByVsnResponse

    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateOilOmSetByVsnResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As UpdateOilOmSetByVsnResponseBody

    '''<remarks/>
    Public Sub New()
        ' Empty reply shell; Body is filled from UpdateOilOmSetByVsnResponse.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal Body As UpdateOilOmSetByVsnResponseBody)
        MyBase.New
        ' Keeps the reply body object as given.
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Public Class ImportOilOmSampleRequest

    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="ImportOilOmSample", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As ImportOilOmSampleRequestBody

    '''<remarks/>
    Public Sub New()
        ' Allows the import request to be built before its body is set.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal Body As ImportOilOmSampleRequestBody)
        ' The body goes out unwrapped as the ImportOilOmSample element.
        MyBase.New
        ' Stores the body reference unchanged.
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class ImportOilOmSampleRequestBody

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
    Public csn As Integer

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)> _
    Public urlStr As String

    '''<remarks/>
    Public Sub New()
        ' csn starts at 0 and is always sent; urlStr starts as Nothing and is omitted.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal csn As Integer, ByVal urlStr As String)
        ' Arguments follow the wire order: csn (Order 0), then urlStr (Order 1).
        MyBase.New
        Me.csn = csn
        ' urlStr is passed through as a plain string; nothing here checks or parses it, and
        ' Nothing leaves it out of the XML.
        Me.urlStr = urlStr
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Public Class ImportOilOmSampleResponse

    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="ImportOilOmSampleResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As ImportOilOmSampleResponseBody

    '''<remarks/>
    Public Sub New()
        ' Empty reply shell, filled from the ImportOilOmSampleResponse element.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal Body As ImportOilOmSampleResponseBody)
        MyBase.New
        ' Holds the received body so that ImportOilOmSampleResult can be read from it.
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class ImportOilOmSampleResponseBody

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)> _
    Public ImportOilOmSampleResult As String

    '''<remarks/>
    Public Sub New()
        ' The result stays Nothing when the service sends no result element.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal ImportOilOmSampleResult As String)
        MyBase.New
        ' A Nothing value is left out when this body is serialized.
        Me.ImportOilOmSampleResult = ImportOilOmSampleResult
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Public Class GetOilOmSampleListRequest

    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetOilOmSampleList", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As GetOilOmSampleListRequestBody

    '''<remarks/>
    Public Sub New()
        ' Lets the list request be created before its body is assigned.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal Body As GetOilOmSampleListRequestBody)
        ' The body is written unwrapped as the GetOilOmSampleList element.
        MyBase.New
        ' Keeps the caller's body by reference.
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class GetOilOmSampleListRequestBody

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
    Public csn As Integer

    '''<remarks/>
    Public Sub New()
        ' csn defaults to 0, and that 0 is still serialized.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal csn As Integer)
        MyBase.New
        ' csn is the body's only member, so the request carries a single element.
        Me.csn = csn
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Public Class GetOilOmSampleListResponse

    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetOilOmSampleListResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As GetOilOmSampleListResponseBody

    '''<remarks/>
    Public Sub New()
        ' Empty reply shell; Body is populated from the GetOilOmSampleListResponse element.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal Body As GetOilOmSampleListResponseBody)
        MyBase.New
        ' Stores the given body reference as is.
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Public Class ImportDriversRequest

    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="ImportDrivers", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As ImportDriversRequestBody

    '''<remarks/>
    Public Sub New()
        ' Lets the driver import request exist before its body is set.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal Body As ImportDriversRequestBody)
        ' The body is sent unwrapped as the ImportDrivers element.
        MyBase.New
        ' Holds the caller's body object, not a copy.
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class ImportDriversRequestBody

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
    Public csn As Integer

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)> _
    Public urlStr As String

    '''<remarks/>
    Public Sub New()
        ' Same field layout as ImportOilOmSampleRequestBody: csn is always sent, and urlStr is
        ' omitted while it is Nothing.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal csn As Integer, ByVal urlStr As String)
        ' Arguments match Order 0 (csn) and Order 1 (urlStr).
        MyBase.New
        Me.csn = csn
        ' urlStr is stored unchecked; a Nothing value means no urlStr element is written.
        Me.urlStr = urlStr
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Public Class ImportDriversResponse

    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="ImportDriversResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
    Public Body As ImportDriversResponseBody

    '''<remarks/>
    Public Sub New()
        ' Empty reply shell, filled from the ImportDriversResponse element.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal Body As ImportDriversResponseBody)
        MyBase.New
        ' Keeps the received body so ImportDriversResult is reachable through Body.
        Me.Body = Body
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
Public Class ImportDriversResponseBody

    '''<remarks/>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)> _
    Public ImportDriversResult As String

    '''<remarks/>
    Public Sub New()
        ' ImportDriversResult starts as Nothing, and stays Nothing when the reply lacks the
        ' element.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Sub New(ByVal ImportDriversResult As String)
        MyBase.New
        ' Because EmitDefaultValue is false, a Nothing result is omitted when serializing.
        Me.ImportDriversResult = ImportDriversResult
    End Sub
End Class

Option Strict On
Option Explicit On


''' <summary>
''' Response envelope for the GetPointSettings call. IsWrapped:=false means no extra element named
''' after this class surrounds the body. The element named in the Body attribute sits directly
''' inside the SOAP body, so that name must match the service contract exactly.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetPointSettingsResponse
    
    ''' <summary>
    ''' The Name and namespace here set the XML element that carries the reply. Renaming the field
    ''' in code is harmless, but changing Name or Namespace stops replies from binding, so Body is
    ''' left Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetPointSettingsResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetPointSettingsResponseBody
    
    ''' <summary>
    ''' Leaves Body as Nothing. A caller building a message by hand must assign Body before it is
    ''' serialized, or the body element is missing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given body by reference, so later changes to that object show through this
    ''' message.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetPointSettingsResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Data contract for the content of the GetPointSettings reply. Members are serialized in ascending
''' Order under the namespace given here, and that namespace must match the other side for members
''' to bind.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetPointSettingsResponseBody
    
    ''' <summary>
    ''' The result is an uninterpreted string; nothing in these classes parses it.
    ''' EmitDefaultValue:=false omits the element when the value is Nothing, so a reply without it
    ''' yields Nothing rather than an empty string.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetPointSettingsResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetPointSettingsResult As String)
        MyBase.New
        Me.GetPointSettingsResult = GetPointSettingsResult
    End Sub
End Class

''' <summary>
''' Request envelope for GetZoneSettings. The element name in Body is the operation element itself,
''' because the message is not wrapped.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetZoneSettingsRequest
    
    ''' <summary>
    ''' "GetZoneSettings" is the element the receiving side matches against. The paired reply uses
    ''' "GetZoneSettingsResponse".
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetZoneSettings", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetZoneSettingsRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience constructor. It pairs with GetZoneSettingsRequestBody, whose two integers go
    ''' into the request in Order.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetZoneSettingsRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the two integer arguments of GetZoneSettings, serialized as csn then vsn. For example, New
''' GetZoneSettingsRequestBody(3, 7) produces a csn element of 3 followed by a vsn element of 7.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetZoneSettingsRequestBody
    
    ''' <summary>
    ''' Order:=0 puts csn first. It has no EmitDefaultValue setting, so it is always written, even
    ''' when it is 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Order:=1 follows csn. A value type defaults to 0 if the element is absent on receipt, so a
    ''' missing vsn cannot be told apart from an explicit 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public vsn As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Argument order here matches the serialized Order, with csn first and vsn second. Swapping
    ''' the arguments silently sends the numbers in each other's fields, because both are Integer.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal vsn As Integer)
        MyBase.New
        Me.csn = csn
        Me.vsn = vsn
    End Sub
End Class

''' <summary>
''' Reply envelope for GetZoneSettings. The unwrapped body element is named
''' "GetZoneSettingsResponse".
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetZoneSettingsResponse
    
    ''' <summary>
    ''' The element name and namespace must agree with what the service sends, or Body stays Nothing
    ''' after the reply is read.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetZoneSettingsResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetZoneSettingsResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetZoneSettingsResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Content of the GetZoneSettings reply: one string member at Order 0.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetZoneSettingsResponseBody
    
    ''' <summary>
    ''' Written only when not Nothing, because of EmitDefaultValue:=false. Code reading this field
    ''' should expect Nothing when the reply omits the element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetZoneSettingsResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetZoneSettingsResult As String)
        MyBase.New
        Me.GetZoneSettingsResult = GetZoneSettingsResult
    End Sub
End Class

''' <summary>
''' Request envelope for MoveInLineSettings. It carries a MoveInLineSettingsRequestBody as the
''' unwrapped element "MoveInLineSettings".
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MoveInLineSettingsRequest
    
    ''' <summary>
    ''' This name is what the receiving side matches. The five other Move*Settings requests in this
    ''' file differ only in this name and in their body type.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MoveInLineSettings", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.MoveInLineSettingsRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.MoveInLineSettingsRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Three-field argument set, csn, vsnStrList and mapStr in that Order. The other five Move*Settings
''' request bodies in this file declare the same three fields with the same Order and emit rules.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MoveInLineSettingsRequestBody
    
    ''' <summary>
    ''' Always emitted because it is an Integer without EmitDefaultValue:=false. For example, csn =
    ''' 0 is still sent as an element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' A list passed as a single string. Its format is left to the service, since nothing here
    ''' splits it. When it is Nothing the element is omitted entirely because of
    ''' EmitDefaultValue:=false.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public vsnStrList As String
    
    ''' <summary>
    ''' Omitted when Nothing. For example, New MoveInLineSettingsRequestBody(5, Nothing, "m") sends
    ''' the csn and mapStr elements only, with no vsnStrList element between them.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public mapStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow the serialized Order. Both string parameters share a type, so passing them
    ''' in the wrong order compiles and sends mapStr data as vsnStrList.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String)
        MyBase.New
        Me.csn = csn
        Me.vsnStrList = vsnStrList
        Me.mapStr = mapStr
    End Sub
End Class

''' <summary>
''' Reply envelope for MoveInLineSettings. Its unwrapped body element is
''' "MoveInLineSettingsResponse".
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MoveInLineSettingsResponse
    
    ''' <summary>
    ''' Must match the service's reply element name and namespace for Body to be populated.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MoveInLineSettingsResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.MoveInLineSettingsResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.MoveInLineSettingsResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Content of the MoveInLineSettings reply: a single result string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MoveInLineSettingsResponseBody
    
    ''' <summary>
    ''' Nothing when the reply has no result element, because EmitDefaultValue:=false means the
    ''' sender drops Nothing values.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public MoveInLineSettingsResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal MoveInLineSettingsResult As String)
        MyBase.New
        Me.MoveInLineSettingsResult = MoveInLineSettingsResult
    End Sub
End Class

''' <summary>
''' Request envelope for MoveInPointSettings, sent as the unwrapped element "MoveInPointSettings".
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MoveInPointSettingsRequest
    
    ''' <summary>
    ''' Only this name and the body type separate this request from the other Move*Settings
    ''' requests. Both must match the service operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MoveInPointSettings", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.MoveInPointSettingsRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.MoveInPointSettingsRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Same shape as MoveInLineSettingsRequestBody: csn, vsnStrList, mapStr at Orders 0 to 2. It is a
''' separate type so each operation keeps its own contract.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MoveInPointSettingsRequestBody
    
    ''' <summary>
    ''' Written on every send, including 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Dropped from the message when Nothing. An empty string, unlike Nothing, is still written as
    ''' an element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public vsnStrList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public mapStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the three fields in serialized Order. The two strings can be swapped without a
    ''' compile error.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String)
        MyBase.New
        Me.csn = csn
        Me.vsnStrList = vsnStrList
        Me.mapStr = mapStr
    End Sub
End Class

''' <summary>
''' Reply envelope for MoveInPointSettings, with body element "MoveInPointSettingsResponse".
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MoveInPointSettingsResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MoveInPointSettingsResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.MoveInPointSettingsResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.MoveInPointSettingsResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Content of the MoveInPointSettings reply.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MoveInPointSettingsResponseBody
    
    ''' <summary>
    ''' Result text. It is Nothing when the element is absent from the reply.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public MoveInPointSettingsResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal MoveInPointSettingsResult As String)
        MyBase.New
        Me.MoveInPointSettingsResult = MoveInPointSettingsResult
    End Sub
End Class

''' <summary>
''' Request envelope for MoveInZoneSettings, sent as the unwrapped element "MoveInZoneSettings".
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MoveInZoneSettingsRequest
    
    ''' <summary>
    ''' The operation element name; it must match the service exactly.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MoveInZoneSettings", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.MoveInZoneSettingsRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.MoveInZoneSettingsRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Zone variant of the Move*Settings argument set, with the same three fields and Orders as the
''' line and point variants.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MoveInZoneSettingsRequestBody
    
    ''' <summary>
    ''' Order 0 and always emitted. A receiver that gets no csn element sees 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Order 1. It is omitted from the message when Nothing, so receivers cannot tell Nothing apart
    ''' from an absent argument.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public vsnStrList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public mapStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments are stored in the same order they are serialized.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String)
        MyBase.New
        Me.csn = csn
        Me.vsnStrList = vsnStrList
        Me.mapStr = mapStr
    End Sub
End Class

''' <summary>
''' Reply envelope for MoveInZoneSettings, with body element "MoveInZoneSettingsResponse".
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MoveInZoneSettingsResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MoveInZoneSettingsResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.MoveInZoneSettingsResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.MoveInZoneSettingsResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Content of the MoveInZoneSettings reply: one string at Order 0.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MoveInZoneSettingsResponseBody
    
    ''' <summary>
    ''' Nothing when the reply leaves the element out.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public MoveInZoneSettingsResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal MoveInZoneSettingsResult As String)
        MyBase.New
        Me.MoveInZoneSettingsResult = MoveInZoneSettingsResult
    End Sub
End Class

''' <summary>
''' Request envelope for MoveOutLineSettings, sent as the unwrapped element "MoveOutLineSettings".
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MoveOutLineSettingsRequest
    
    ''' <summary>
    ''' The Out operations use the same argument layout as the In operations. Only this element name
    ''' and the body type tell them apart on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MoveOutLineSettings", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.MoveOutLineSettingsRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.MoveOutLineSettingsRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Argument set for MoveOutLineSettings: csn, vsnStrList, mapStr serialized at Orders 0, 1, 2.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MoveOutLineSettingsRequestBody
    
    ''' <summary>
    ''' Integer argument, always present in the message.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' String list argument, omitted when Nothing. For example, (2, "a", Nothing) sends csn and
    ''' vsnStrList but no mapStr element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public vsnStrList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public mapStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Field assignment mirrors the serialized Order.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String)
        MyBase.New
        Me.csn = csn
        Me.vsnStrList = vsnStrList
        Me.mapStr = mapStr
    End Sub
End Class

''' <summary>
''' Reply envelope for MoveOutLineSettings, with body element "MoveOutLineSettingsResponse".
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MoveOutLineSettingsResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MoveOutLineSettingsResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.MoveOutLineSettingsResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.MoveOutLineSettingsResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Content of the MoveOutLineSettings reply.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MoveOutLineSettingsResponseBody
    
    ''' <summary>
    ''' Result string. It is absent, and so Nothing, when the sender had Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public MoveOutLineSettingsResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal MoveOutLineSettingsResult As String)
        MyBase.New
        Me.MoveOutLineSettingsResult = MoveOutLineSettingsResult
    End Sub
End Class

''' <summary>
''' Request envelope for MoveOutPointSettings, sent as the unwrapped element "MoveOutPointSettings".
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MoveOutPointSettingsRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MoveOutPointSettings", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.MoveOutPointSettingsRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.MoveOutPointSettingsRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Point variant of the MoveOut argument set, matching the line and zone variants field for field.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MoveOutPointSettingsRequestBody
    
    ''' <summary>
    ''' Sent on every call, including the value 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted when Nothing because of EmitDefaultValue:=false.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public vsnStrList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public mapStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Constructor parameters follow the serialized Order: csn, vsnStrList, mapStr.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String)
        MyBase.New
        Me.csn = csn
        Me.vsnStrList = vsnStrList
        Me.mapStr = mapStr
    End Sub
End Class

''' <summary>
''' Reply envelope for MoveOutPointSettings, with body element "MoveOutPointSettingsResponse".
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MoveOutPointSettingsResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MoveOutPointSettingsResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.MoveOutPointSettingsResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.MoveOutPointSettingsResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Content of the MoveOutPointSettings reply.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MoveOutPointSettingsResponseBody
    
    ''' <summary>
    ''' Nothing when the reply has no result element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public MoveOutPointSettingsResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal MoveOutPointSettingsResult As String)
        MyBase.New
        Me.MoveOutPointSettingsResult = MoveOutPointSettingsResult
    End Sub
End Class

''' <summary>
''' Request envelope for MoveOutZoneSettings, sent as the unwrapped element "MoveOutZoneSettings".
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MoveOutZoneSettingsRequest
    
    ''' <summary>
    ''' Its body type, MoveOutZoneSettingsRequestBody, is referenced here and follows the same
    ''' three-field pattern as the other Move*Settings bodies.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MoveOutZoneSettings", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.MoveOutZoneSettingsRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.MoveOutZoneSettingsRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Reply content for FiveDataSearchCarrier: a single result string at Order 0.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class FiveDataSearchCarrierResponseBody
    
    ''' <summary>
    ''' Omitted from the message when Nothing, so a reply without it reads back as Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public FiveDataSearchCarrierResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal FiveDataSearchCarrierResult As String)
        MyBase.New
        Me.FiveDataSearchCarrierResult = FiveDataSearchCarrierResult
    End Sub
End Class

''' <summary>
''' Arguments for FiveDataSearchRcvNameProject: an integer csn followed by the string proj.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class FiveDataSearchRcvNameProjectRequestBody
    
    ''' <summary>
    ''' Always written, so 0 is sent explicitly rather than omitted.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Order 1, after csn. It is dropped from the message when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public proj As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameter order matches the serialized Order. Here the two types differ, so a swap fails to
    ''' compile.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal proj As String)
        MyBase.New
        Me.csn = csn
        Me.proj = proj
    End Sub
End Class

''' <summary>
''' Reply envelope for FiveDataDeleteCategoryCode, with body element
''' "FiveDataDeleteCategoryCodeResponse".
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataDeleteCategoryCodeResponse
    
    ''' <summary>
    ''' Must match the reply element name and namespace the service uses, or Body is left Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataDeleteCategoryCodeResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.FiveDataDeleteCategoryCodeResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.FiveDataDeleteCategoryCodeResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Content of the FiveDataDeleteCategoryCode reply.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class FiveDataDeleteCategoryCodeResponseBody
    
    ''' <summary>
    ''' The result comes back as raw text that this class does not interpret. It is Nothing when
    ''' absent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public FiveDataDeleteCategoryCodeResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal FiveDataDeleteCategoryCodeResult As String)
        MyBase.New
        Me.FiveDataDeleteCategoryCodeResult = FiveDataDeleteCategoryCodeResult
    End Sub
End Class

''' <summary>
''' Reply envelope for FiveDataUpdateCategoryCode, with body element
''' "FiveDataUpdateCategoryCodeResponse".
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataUpdateCategoryCodeResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataUpdateCategoryCodeResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.FiveDataUpdateCategoryCodeResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.FiveDataUpdateCategoryCodeResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Content of the FiveDataContractSearch reply: one string member.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class FiveDataContractSearchResponseBody
    
    ''' <summary>
    ''' Nothing when the reply leaves the element out, because of EmitDefaultValue:=false.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public FiveDataContractSearchResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal FiveDataContractSearchResult As String)
        MyBase.New
        Me.FiveDataContractSearchResult = FiveDataContractSearchResult
    End Sub
End Class

''' <summary>
''' Reply envelope for FiveDataContractDelete, with body element "FiveDataContractDeleteResponse".
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataContractDeleteResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataContractDeleteResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.FiveDataContractDeleteResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.FiveDataContractDeleteResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Reply envelope for FiveDataContractAdd, with body element "FiveDataContractAddResponse".
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataContractAddResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataContractAddResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.FiveDataContractAddResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.FiveDataContractAddResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Arguments for FiveDataYearReportAdd: csn, then the report passed as a single string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class FiveDataYearReportAddRequestBody
    
    ''' <summary>
    ''' Order 0 and always emitted.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' The whole report travels as one string. Its format is not checked here, and the element is
    ''' omitted when the value is Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public yearReportStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal csn As Integer, ByVal yearReportStr As String)
        MyBase.New
        Me.csn = csn
        Me.yearReportStr = yearReportStr
    End Sub
End Class

''' <summary>
''' Content of the FiveDataYearReportAdd reply.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class FiveDataYearReportAddResponseBody
    
    ''' <summary>
    ''' Result text. It is Nothing when missing from the reply.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public FiveDataYearReportAddResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal FiveDataYearReportAddResult As String)
        MyBase.New
        Me.FiveDataYearReportAddResult = FiveDataYearReportAddResult
    End Sub
End Class

''' <summary>
''' Request envelope for FiveDataMonthReportSearch, sent as the unwrapped element
''' "FiveDataMonthReportSearch".
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataMonthReportSearchRequest
    
    ''' <summary>
    ''' The operation element name matched by the service. The body type must be a data contract the
    ''' service accepts under the same namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataMonthReportSearch", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.FiveDataMonthReportSearchRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.FiveDataMonthReportSearchRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Arguments for FiveDataMonthReportUpdate: csn at Order 0, then the month report as one string at
''' Order 1.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class FiveDataMonthReportUpdateRequestBody
    
    ''' <summary>
    ''' Always sent, including 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted when Nothing. An empty string is still written, so "" and Nothing reach the service
    ''' differently.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public monthReportStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal csn As Integer, ByVal monthReportStr As String)
        MyBase.New
        Me.csn = csn
        Me.monthReportStr = monthReportStr
    End Sub
End Class

''' <summary>
''' Content of the FiveDataMonthReportAdd reply.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class FiveDataMonthReportAddResponseBody
    
    ''' <summary>
    ''' Nothing when the reply omits the element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public FiveDataMonthReportAddResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal FiveDataMonthReportAddResult As String)
        MyBase.New
        Me.FiveDataMonthReportAddResult = FiveDataMonthReportAddResult
    End Sub
End Class

''' <summary>
''' Arguments for FiveDataCountReport: csn, then projName.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class FiveDataCountReportRequestBody
    
    ''' <summary>
    ''' Order 0 and always written.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Order 1. It is dropped when Nothing; for example, (4, Nothing) sends only csn.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public projName As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal csn As Integer, ByVal projName As String)
        MyBase.New
        Me.csn = csn
        Me.projName = projName
    End Sub
End Class

''' <summary>
''' Request envelope for GetPlanetDataByFivedatanum, sent as the unwrapped element
''' "GetPlanetDataByFivedatanum".
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetPlanetDataByFivedatanumRequest
    
    ''' <summary>
    ''' The element name and namespace must match the service's operation for the request to be
    ''' dispatched.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetPlanetDataByFivedatanum", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetPlanetDataByFivedatanumRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetPlanetDataByFivedatanumRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Arguments for WuLiuStoreQueryByStoreId: csn, then StoreID as a string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class WuLiuStoreQueryByStoreIdRequestBody
    
    ''' <summary>
    ''' Always emitted, even as 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' The identifier is carried as text, not a number, and is omitted from the message when
    ''' Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public StoreID As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal csn As Integer, ByVal StoreID As String)
        MyBase.New
        Me.csn = csn
        Me.StoreID = StoreID
    End Sub
End Class

''' <summary>
''' Content of the WuLiuStoreQueryByStoreId reply: a single result string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class WuLiuStoreQueryByStoreIdResponseBody
    
    ''' <summary>
    ''' Raw result text, not parsed by this class. It reads back as Nothing when the reply has no
    ''' such element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public WuLiuStoreQueryByStoreIdResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal WuLiuStoreQueryByStoreIdResult As String)
        MyBase.New
        Me.WuLiuStoreQueryByStoreIdResult = WuLiuStoreQueryByStoreIdResult
    End Sub
End Class

' Defines the SOAP message shapes for a set of service operations: each operation has a request
' wrapper holding one Body and a response wrapper holding one Body, and every response body shown
' carries only a String result. Each wrapper is an unwrapped message contract, so its Body is
' written straight into the SOAP body as an element named after the operation, or after the
' operation plus "Response", in the namespace the attribute gives. Body classes are data contracts
' whose public fields are written in ascending Order; Integer fields are always written, and
' String fields marked EmitDefaultValue false are left out when Nothing. The types hold no shared
' state and no logic beyond constructors that copy arguments into fields. A caller builds a
' request body, wraps it, sends it, then reads the result string from the response wrapper's Body.
Option Strict On
Option Explicit On


    
''' <summary>
''' Request body with three fields written as child elements in Order 0, 1, 2 (csn, vsnStrList,
''' mapStr); DebuggerStepThrough makes the debugger step over its constructors, and EditorBrowsable
''' Advanced keeps the type out of default IntelliSense lists.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class MoveOutZoneSettingsRequestBody
    
    ''' <summary>
    ''' Has no EmitDefaultValue setting, so csn is always serialized, even when it is 0; a receiver
    ''' cannot tell a csn that was never set from an explicit 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Left out of the message when Nothing: New(5, Nothing, "a") writes csn 5 and mapStr "a" with
    ''' no vsnStrList element between them, while any non-Nothing value is written in full.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public vsnStrList As String
    
    ''' <summary>
    ''' Order 2 puts this element last, after csn and vsnStrList; it is omitted when Nothing, just
    ''' as vsnStrList is.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public mapStr As String
    
    ''' <summary>
    ''' Leaves csn at 0 and both strings at Nothing, so a body sent without changes carries only a
    ''' csn element with value 0.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies each argument into the field of the same name; the Me. prefix is needed because the
    ''' parameters shadow the fields.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal vsnStrList As String, ByVal mapStr As String)
        MyBase.New
        Me.csn = csn
        Me.vsnStrList = vsnStrList
        Me.mapStr = mapStr
    End Sub
End Class

  
  
''' <summary>
''' Unwrapped response message: with IsWrapped false, no extra wrapper element is added around the
''' members, so the SOAP body holds only the element that Body is written as.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MoveOutZoneSettingsResponse
    
    ''' <summary>
    ''' Name and Namespace set the qualified name of this element, so they must match the service's
    ''' response for Body to be read back.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MoveOutZoneSettingsResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As MoveOutZoneSettingsResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores a reference to the given body object; the caller and the wrapper share it, so later
    ''' changes to the body show through Body.
    ''' </summary>
    Public Sub New(ByVal Body As MoveOutZoneSettingsResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

  
  
''' <summary>
''' Holds the single String the service returns for this call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class MoveOutZoneSettingsResponseBody
    
    ''' <summary>
    ''' EmitDefaultValue false means a Nothing result is never written, and a missing element leaves
    ''' the field Nothing after reading, so callers must check for Nothing before using it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public MoveOutZoneSettingsResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal MoveOutZoneSettingsResult As String)
        MyBase.New
        Me.MoveOutZoneSettingsResult = MoveOutZoneSettingsResult
    End Sub
End Class

  
  
''' <summary>
''' Unwrapped request message whose only member is the body, so the operation element sits directly
''' in the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MoveOutLineAllSettingsRequest
    
    ''' <summary>
    ''' The element name here is the operation name, and its response counterpart uses the same name
    ''' plus "Response".
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MoveOutLineAllSettings", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As MoveOutLineAllSettingsRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps a reference to the body; building the body first and then passing it here is the usual
    ''' order.
    ''' </summary>
    Public Sub New(ByVal Body As MoveOutLineAllSettingsRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

  
  
''' <summary>
''' Request body with the same csn and vsnStrList pair as the zone settings body but without mapStr,
''' written in Order 0, 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class MoveOutLineAllSettingsRequestBody
    
    ''' <summary>
    ''' Always serialized, so 0 from the parameterless constructor is sent as 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted from the message when Nothing, leaving csn as the only element in the body.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public vsnStrList As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Argument order matches the wire order of the fields, csn then vsnStrList.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal vsnStrList As String)
        MyBase.New
        Me.csn = csn
        Me.vsnStrList = vsnStrList
    End Sub
End Class

  
  
''' <summary>
''' Response wrapper for MoveOutLineAllSettings; as with the other response wrappers, IsWrapped
''' false means Body's element is the whole SOAP body content.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MoveOutLineAllSettingsResponse
    
    ''' <summary>
    ''' The "Response" suffix on the element name pairs this message with the MoveOutLineAllSettings
    ''' request element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MoveOutLineAllSettingsResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As MoveOutLineAllSettingsResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As MoveOutLineAllSettingsResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

  
  
''' <summary>
''' Carries the one String result of this call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class MoveOutLineAllSettingsResponseBody
    
    ''' <summary>
    ''' A Nothing value is not written, and an absent element reads back as Nothing, so a caller has
    ''' to handle Nothing as well as an actual string.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public MoveOutLineAllSettingsResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal MoveOutLineAllSettingsResult As String)
        MyBase.New
        Me.MoveOutLineAllSettingsResult = MoveOutLineAllSettingsResult
    End Sub
End Class

  
  
''' <summary>
''' Request wrapper for MoveOutPointAllSettings, built the same way as the line and zone variants:
''' one Body member in an unwrapped message.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MoveOutPointAllSettingsRequest
    
    ''' <summary>
    ''' The name and namespace of this element must agree with the service contract, or the request
    ''' body is not matched on the service side.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MoveOutPointAllSettings", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As MoveOutPointAllSettingsRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As MoveOutPointAllSettingsRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

  
  
''' <summary>
''' Two-field request body, csn then vsnStrList, with the same layout as the line and zone
''' "AllSettings" bodies.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class MoveOutPointAllSettingsRequestBody
    
    ''' <summary>
    ''' Integer fields without EmitDefaultValue false are always emitted, so this element is present
    ''' in every request.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Written only when not Nothing; with New(7, Nothing) the body holds just csn 7.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public vsnStrList As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal csn As Integer, ByVal vsnStrList As String)
        MyBase.New
        Me.csn = csn
        Me.vsnStrList = vsnStrList
    End Sub
End Class

  
  
''' <summary>
''' Unwrapped response message for MoveOutPointAllSettings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MoveOutPointAllSettingsResponse
    
    ''' <summary>
    ''' Element name and namespace must match the service's response for this Body to be filled on
    ''' receipt.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MoveOutPointAllSettingsResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As MoveOutPointAllSettingsResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As MoveOutPointAllSettingsResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

  
  
''' <summary>
''' Result holder for MoveOutPointAllSettings; the field stays Nothing when the response omits the
''' element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class MoveOutPointAllSettingsResponseBody
    
    ''' <summary>
    ''' EmitDefaultValue false: a Nothing result is dropped when this type is serialized.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public MoveOutPointAllSettingsResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal MoveOutPointAllSettingsResult As String)
        MyBase.New
        Me.MoveOutPointAllSettingsResult = MoveOutPointAllSettingsResult
    End Sub
End Class

  
  
''' <summary>
''' Request wrapper for MoveOutZoneAllSettings; Body is its only member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MoveOutZoneAllSettingsRequest
    
    ''' <summary>
    ''' The element name must stay identical to the operation name the service expects.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MoveOutZoneAllSettings", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As MoveOutZoneAllSettingsRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As MoveOutZoneAllSettingsRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

  
  
''' <summary>
''' Body with csn and vsnStrList in Order 0 and 1, with no mapStr field, unlike the zone settings
''' body above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class MoveOutZoneAllSettingsRequestBody
    
    ''' <summary>
    ''' Always written, including a value of 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Skipped on the wire when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public vsnStrList As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Both arguments are copied straight into their fields, with no checks on range or content.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal vsnStrList As String)
        MyBase.New
        Me.csn = csn
        Me.vsnStrList = vsnStrList
    End Sub
End Class

  
  
''' <summary>
''' Response wrapper for MoveOutZoneAllSettings, unwrapped like the others.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MoveOutZoneAllSettingsResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MoveOutZoneAllSettingsResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As MoveOutZoneAllSettingsResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As MoveOutZoneAllSettingsResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

  
  
''' <summary>
''' Holds the String returned by MoveOutZoneAllSettings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class MoveOutZoneAllSettingsResponseBody
    
    ''' <summary>
    ''' An absent element on receipt leaves this field Nothing, because a Nothing value is never
    ''' emitted.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public MoveOutZoneAllSettingsResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal MoveOutZoneAllSettingsResult As String)
        MyBase.New
        Me.MoveOutZoneAllSettingsResult = MoveOutZoneAllSettingsResult
    End Sub
End Class

  
  
''' <summary>
''' Request wrapper for MoveUsersToOther; its body differs from the others in taking a second
''' integer after the string list.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MoveUsersToOtherRequest
    
    ''' <summary>
    ''' Element name equals the operation name; changing it breaks the match with the service's
    ''' contract.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MoveUsersToOther", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As MoveUsersToOtherRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As MoveUsersToOtherRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

  
  
''' <summary>
''' Three-field body written in Order 0, 1, 2: csn, centersnSrcStrList, then dstCsn, so the string
''' sits between the two integers on the wire.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class MoveUsersToOtherRequestBody
    
    ''' <summary>
    ''' Always serialized, including 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Dropped when Nothing, in which case the body holds only the csn and dstCsn elements: New(1,
    ''' Nothing, 2) writes csn 1 then dstCsn 2.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public centersnSrcStrList As String
    
    ''' <summary>
    ''' Like csn, this has no EmitDefaultValue setting, so dstCsn is sent even when it is 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public dstCsn As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameter order follows the field Order, which keeps calls easy to check against the wire
    ''' layout.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal centersnSrcStrList As String, ByVal dstCsn As Integer)
        MyBase.New
        Me.csn = csn
        Me.centersnSrcStrList = centersnSrcStrList
        Me.dstCsn = dstCsn
    End Sub
End Class

  
  
''' <summary>
''' Response wrapper for MoveUsersToOther.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MoveUsersToOtherResponse
    
    ''' <summary>
    ''' The "Response" suffix pairs this element with the MoveUsersToOther request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MoveUsersToOtherResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As MoveUsersToOtherResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As MoveUsersToOtherResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

  
  
''' <summary>
''' Carries the String result of MoveUsersToOther.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class MoveUsersToOtherResponseBody
    
    ''' <summary>
    ''' Read back as Nothing when the service sends no result element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public MoveUsersToOtherResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal MoveUsersToOtherResult As String)
        MyBase.New
        Me.MoveUsersToOtherResult = MoveUsersToOtherResult
    End Sub
End Class

  
  
''' <summary>
''' Request wrapper for ExportAllUserinfoInCurrentUser; its body carries a single integer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ExportAllUserinfoInCurrentUserRequest
    
    ''' <summary>
    ''' Element name must match the operation name exactly, including its letter case, because XML
    ''' element names are case-sensitive.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="ExportAllUserinfoInCurrentUser", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As ExportAllUserinfoInCurrentUserRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As ExportAllUserinfoInCurrentUserRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

  
  
''' <summary>
''' Body with csn as its only field, so the request element always holds exactly one child.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class ExportAllUserinfoInCurrentUserRequestBody
    
    ''' <summary>
    ''' Never omitted, so a body from the parameterless constructor sends csn 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies csn into the field; no other state is set.
    ''' </summary>
    Public Sub New(ByVal csn As Integer)
        MyBase.New
        Me.csn = csn
    End Sub
End Class

  
  
''' <summary>
''' Response wrapper for ExportAllUserinfoInCurrentUser.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ExportAllUserinfoInCurrentUserResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="ExportAllUserinfoInCurrentUserResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As ExportAllUserinfoInCurrentUserResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As ExportAllUserinfoInCurrentUserResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

  
  
''' <summary>
''' The single String field holds the whole result; the type does not parse it further.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class ExportAllUserinfoInCurrentUserResponseBody
    
    ''' <summary>
    ''' Nothing is not emitted, and a missing element yields Nothing on read, so a caller must check
    ''' before using it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public ExportAllUserinfoInCurrentUserResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ExportAllUserinfoInCurrentUserResult As String)
        MyBase.New
        Me.ExportAllUserinfoInCurrentUserResult = ExportAllUserinfoInCurrentUserResult
    End Sub
End Class

  
  
''' <summary>
''' Request wrapper for GetAllUnRegisterVehicles, holding a one-field body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetAllUnRegisterVehiclesRequest
    
    ''' <summary>
    ''' The element name here identifies the operation in the SOAP body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAllUnRegisterVehicles", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetAllUnRegisterVehiclesRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetAllUnRegisterVehiclesRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

  
  
''' <summary>
''' Body with only csn, laid out the same way as the ExportAllUserinfoInCurrentUser body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class GetAllUnRegisterVehiclesRequestBody
    
    ''' <summary>
    ''' Always emitted, whatever its value.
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
''' Response wrapper for GetAllUnRegisterVehicles.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetAllUnRegisterVehiclesResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAllUnRegisterVehiclesResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetAllUnRegisterVehiclesResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetAllUnRegisterVehiclesResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

  
  
''' <summary>
''' Holds the String result of GetAllUnRegisterVehicles.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class GetAllUnRegisterVehiclesResponseBody
    
    ''' <summary>
    ''' A Nothing value is omitted on write, and an absent element reads back as Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetAllUnRegisterVehiclesResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetAllUnRegisterVehiclesResult As String)
        MyBase.New
        Me.GetAllUnRegisterVehiclesResult = GetAllUnRegisterVehiclesResult
    End Sub
End Class

  
  
''' <summary>
''' Request wrapper for SyncUsersObjects; its body mixes two integers with one string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SyncUsersObjectsRequest
    
    ''' <summary>
    ''' Element name and namespace must agree with the service contract for the request to be
    ''' matched.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SyncUsersObjects", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As SyncUsersObjectsRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As SyncUsersObjectsRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

  
  
''' <summary>
''' Body written in Order 0, 1, 2: csn, csnSrc, then dstCsnStr.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class SyncUsersObjectsRequestBody
    
    ''' <summary>
    ''' Always written, including 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Also lacks EmitDefaultValue false, so csnSrc is sent even at its default 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public csnSrc As Integer
    
    ''' <summary>
    ''' The only field that can be left out: with New(1, 2, Nothing) the body carries csn 1 and
    ''' csnSrc 2 and no third element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public dstCsnStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies the three arguments in the same order as their wire positions.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal csnSrc As Integer, ByVal dstCsnStr As String)
        MyBase.New
        Me.csn = csn
        Me.csnSrc = csnSrc
        Me.dstCsnStr = dstCsnStr
    End Sub
End Class

  
  
''' <summary>
''' Response wrapper for SyncUsersObjects.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SyncUsersObjectsResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SyncUsersObjectsResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As SyncUsersObjectsResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As SyncUsersObjectsResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

  
  
''' <summary>
''' Carries the String result of SyncUsersObjects.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class SyncUsersObjectsResponseBody
    
    ''' <summary>
    ''' Nothing on receipt when the service omits the element, since Nothing values are never
    ''' emitted.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public SyncUsersObjectsResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SyncUsersObjectsResult As String)
        MyBase.New
        Me.SyncUsersObjectsResult = SyncUsersObjectsResult
    End Sub
End Class

  
  
''' <summary>
''' Request wrapper for FiveDataSearchSender, holding csn and a string to search with.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataSearchSenderRequest
    
    ''' <summary>
    ''' The element name identifies the operation within the SOAP body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataSearchSender", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As FiveDataSearchSenderRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As FiveDataSearchSenderRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

  
  
''' <summary>
''' Body written as csn then senderName, in Order 0 and 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class FiveDataSearchSenderRequestBody
    
    ''' <summary>
    ''' Always present in the message, including a value of 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Omitted when Nothing, so such a request carries csn alone; the value is passed through
    ''' without any checks here.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public senderName As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal csn As Integer, ByVal senderName As String)
        MyBase.New
        Me.csn = csn
        Me.senderName = senderName
    End Sub
End Class

  
  
''' <summary>
''' Response wrapper for FiveDataSearchSender.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataSearchSenderResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataSearchSenderResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As FiveDataSearchSenderResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As FiveDataSearchSenderResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

  
  
''' <summary>
''' Holds the String result of FiveDataSearchSender.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class FiveDataSearchSenderResponseBody
    
    ''' <summary>
    ''' A Nothing result is not written, and a missing element reads back as Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public FiveDataSearchSenderResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal FiveDataSearchSenderResult As String)
        MyBase.New
        Me.FiveDataSearchSenderResult = FiveDataSearchSenderResult
    End Sub
End Class

  
  
''' <summary>
''' Request wrapper for FiveDataSearchSendAddr, with the same shape as FiveDataSearchSender but a
''' different string field.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataSearchSendAddrRequest
    
    ''' <summary>
    ''' The element name must stay identical to the operation name the service expects.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataSearchSendAddr", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As FiveDataSearchSendAddrRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As FiveDataSearchSendAddrRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

  
  
''' <summary>
''' Body written as csn then sendAddr, in Order 0 and 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class FiveDataSearchSendAddrRequestBody
    
    ''' <summary>
    ''' Always serialized, even at 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' Left out of the message when Nothing; any other value is sent exactly as given.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public sendAddr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies both arguments into their fields without validation.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal sendAddr As String)
        MyBase.New
        Me.csn = csn
        Me.sendAddr = sendAddr
    End Sub
End Class

  
  
''' <summary>
''' Response wrapper for FiveDataSearchSendAddr, unwrapped like every other wrapper in this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class FiveDataSearchSendAddrResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="FiveDataSearchSendAddrResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As FiveDataSearchSendAddrResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As FiveDataSearchSendAddrResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

  
  
''' <summary>
''' Holds the String result of FiveDataSearchSendAddr.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class FiveDataSearchSendAddrResponseBody
    
    ''' <summary>
    ''' EmitDefaultValue false drops a Nothing result on write, so callers must be ready for Nothing
    ''' after a call.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public FiveDataSearchSendAddrResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the result field directly, which lets a response body be built by hand with a known
    ''' value.
    ''' </summary>
    Public Sub New(ByVal FiveDataSearchSendAddrResult As String)
        MyBase.New
        Me.FiveDataSearchSendAddrResult = FiveDataSearchSendAddrResult
    End Sub
End Class

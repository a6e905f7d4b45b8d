Option Strict On
Option Explicit On


''' <summary>
''' Defines the message shapes a WCF client uses to call a remote SOAP service: request bodies,
''' response bodies, and unwrapped message contracts that each carry one body. A Request or Response
''' class marked as an unwrapped message contract puts its single Body member directly into the SOAP
''' body, under the element name given in MessageBodyMember, so that element itself acts as the
''' operation wrapper. The Body classes are data contracts. Their DataMember Order values fix the
''' XML element sequence, and their EmitDefaultValue settings decide which fields vanish from the
''' XML when left unset. Each class has an empty constructor and, where it has fields, a second
''' constructor that fills every field. No class shares state with another or checks its input.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetAllSubObjectByCenterSNRequestBody
    
    ''' <summary>
    ''' Order 0 puts centersn first inside the body element. Integers keep the default
    ''' EmitDefaultValue, so a value of 0 is still written rather than omitted.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    ''' <summary>
    ''' EmitDefaultValue false drops the userName element entirely when the field is Nothing, so a
    ''' receiver sees no element at all rather than an explicit nil.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public userName As String
    
    ''' <summary>
    ''' pass follows the same rule as userName: left at Nothing, it is not serialized. Only Nothing
    ''' is skipped; any assigned string is written out.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public pass As String
    
    ''' <summary>
    ''' Booleans are always emitted here, so an unset isTidLogin goes out as False. On the wire that
    ''' cannot be told apart from an explicit False.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public isTidLogin As Boolean
    
    ''' <summary>
    ''' serviceType closes the sequence at Order 4. With all five fields set, the body reads
    ''' centersn, userName, pass, isTidLogin, serviceType in that order, whatever order the fields
    ''' were assigned in.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public serviceType As Integer
    
    ''' <summary>
    ''' Leaves every field at its default (0, Nothing, False). Sent as is, only centersn, isTidLogin
    ''' and serviceType would appear in the XML, because both strings would be dropped.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies each argument into the field of the same name. The argument order matches the
    ''' DataMember Order, so a positional call lines up with the wire sequence.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal serviceType As Integer)
        MyBase.New
        ' The Me. qualifier is what makes these assignments reach the fields. The parameters
        ' shadow the fields, so an unqualified centersn = centersn would only assign the parameter
        ' to itself.
        Me.centersn = centersn
        Me.userName = userName
        Me.pass = pass
        Me.isTidLogin = isTidLogin
        Me.serviceType = serviceType
    End Sub
End Class

''' <summary>
''' Response payload for the sub-object query: one string result, which this class stores without
''' parsing or checking it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetAllSubObjectByCenterSNResponseBody
    
    ''' <summary>
    ''' Because EmitDefaultValue is false, a server that leaves the result Nothing sends no element,
    ''' and the field stays Nothing after deserialization. Callers must therefore handle a null
    ''' result.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetAllSubObjectByCenterSNResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetAllSubObjectByCenterSNResult As String)
        MyBase.New
        Me.GetAllSubObjectByCenterSNResult = GetAllSubObjectByCenterSNResult
    End Sub
End Class

''' <summary>
''' Unwrapped message contract for the create-user call. With IsWrapped false, no extra element
''' surrounds Body, so Body's element, named CreateUserByCenterSN, becomes the top element of the
''' SOAP body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CreateUserByCenterSNRequest
    
    ''' <summary>
    ''' The Name and Namespace given here, not the body type's own contract name, set the element
    ''' the service receives. Changing either one changes the XML the service must accept.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CreateUserByCenterSN", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.CreateUserByCenterSNRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.CreateUserByCenterSNRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' DebuggerStepThrough makes the debugger step over these constructors, and EditorBrowsable
''' Advanced hides the type from default IntelliSense listings. Neither attribute affects
''' serialization. This class holds the delete-user result string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DeleteUserByCenterSNResponseBody
    
    ''' <summary>
    ''' The element is absent when the service leaves this field unset, so an absent element and a
    ''' null result look the same to the caller.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public DeleteUserByCenterSNResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DeleteUserByCenterSNResult As String)
        MyBase.New
        Me.DeleteUserByCenterSNResult = DeleteUserByCenterSNResult
    End Sub
End Class

''' <summary>
''' Request payload for moving vehicles away from a user. It shares its first four members, in the
''' same order, with the other user-scoped bodies here; only the fifth element, movingStr, differs.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MoveVehicleFromUserRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public userName As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public pass As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public isTidLogin As Boolean
    
    ''' <summary>
    ''' movingStr is passed through as an opaque string: this class neither formats nor checks its
    ''' content. A Nothing value omits the element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
    Public movingStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The argument order mirrors Order 0 through 4. Swapping userName and pass at a call site
    ''' still compiles, because both are String, and would silently send each value under the
    ''' other's element.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal movingStr As String)
        MyBase.New
        Me.centersn = centersn
        Me.userName = userName
        Me.pass = pass
        Me.isTidLogin = isTidLogin
        Me.movingStr = movingStr
    End Sub
End Class

''' <summary>
''' Holds the string result of the move-from call, deserialized straight into one public field.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MoveVehicleFromUserResponseBody
    
    ''' <summary>
    ''' Order 0 with EmitDefaultValue false: a response body serialized with this field left at
    ''' Nothing has no child elements at all.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public MoveVehicleFromUserResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal MoveVehicleFromUserResult As String)
        MyBase.New
        Me.MoveVehicleFromUserResult = MoveVehicleFromUserResult
    End Sub
End Class

''' <summary>
''' Field for field the same as MoveVehicleFromUserRequestBody. The two remain separate types, so
''' each operation keeps its own contract, and a change to one does not carry over to the other.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MoveVehicleToUserRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public userName As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public pass As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public isTidLogin As Boolean
    
    ''' <summary>
    ''' As in the move-from body, movingStr sits last at Order 4 and is skipped when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
    Public movingStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' For example, New(5, "u", "p", True, "x") serializes as centersn 5, userName u, pass p,
    ''' isTidLogin true, movingStr x, in that order.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal movingStr As String)
        MyBase.New
        Me.centersn = centersn
        Me.userName = userName
        Me.pass = pass
        Me.isTidLogin = isTidLogin
        Me.movingStr = movingStr
    End Sub
End Class

''' <summary>
''' Holds the string result of the move-to call, which callers read as is.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MoveVehicleToUserResponseBody
    
    ''' <summary>
    ''' This is the only element of the body, and it is omitted when the service returns Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public MoveVehicleToUserResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal MoveVehicleToUserResult As String)
        MyBase.New
        Me.MoveVehicleToUserResult = MoveVehicleToUserResult
    End Sub
End Class

''' <summary>
''' Unwrapped request message for the group move. Its Body is written directly as the
''' MoveGroupsToDstGroup element, and this class adds no enclosing element of its own.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MoveGroupsToDstGroupRequest
    
    ''' <summary>
    ''' Order 0 is the only body member, so this element makes up the whole SOAP body content of the
    ''' request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MoveGroupsToDstGroup", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.MoveGroupsToDstGroupRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.MoveGroupsToDstGroupRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Reply counterpart of MoveGroupsToDstGroupRequest. The reply's SOAP body is read through a
''' MoveGroupsToDstGroupResponse element into Body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MoveGroupsToDstGroupResponse
    
    ''' <summary>
    ''' Name and Namespace must match what the service writes in its reply. With IsWrapped false
    ''' there is no outer element, so this name is what the reply is matched on.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MoveGroupsToDstGroupResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.MoveGroupsToDstGroupResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.MoveGroupsToDstGroupResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request payload for the ChangeUserPwd call. It repeats the four leading members of the move
''' bodies and then adds newPwd at Order 4.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ChangeUserPwdRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public userName As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public pass As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public isTidLogin As Boolean
    
    ''' <summary>
    ''' newPwd is omitted when Nothing, so for an unset field the receiver sees the element missing,
    ''' not an empty value.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
    Public newPwd As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' For example, New(3, "a", "b", False, "c") writes centersn 3, userName a, pass b, isTidLogin
    ''' false, newPwd c. Passing Nothing for newPwd leaves the final element out.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal userName As String, ByVal pass As String, ByVal isTidLogin As Boolean, ByVal newPwd As String)
        MyBase.New
        Me.centersn = centersn
        Me.userName = userName
        Me.pass = pass
        Me.isTidLogin = isTidLogin
        Me.newPwd = newPwd
    End Sub
End Class

''' <summary>
''' A smaller body with only centersn and alStr. Unlike the user-scoped bodies, it has no userName,
''' pass or isTidLogin elements.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class UpdateAlertLogByTidDateRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    ''' <summary>
    ''' alStr is carried as an opaque string. Because EmitDefaultValue is false, sending a body
    ''' built with New() produces an element containing only centersn, with the value 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public alStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal centersn As Integer, ByVal alStr As String)
        MyBase.New
        Me.centersn = centersn
        Me.alStr = alStr
    End Sub
End Class

''' <summary>
''' Unwrapped reply message for the alert-log update. Its response body is the only element of the
''' SOAP body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class UpdateAlertLogByTidDateResponse
    
    ''' <summary>
    ''' The element name and namespace here set which element of the reply is read into Body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateAlertLogByTidDateResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.UpdateAlertLogByTidDateResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.UpdateAlertLogByTidDateResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Receives the operation-log result as one string. Interpreting its content is left to callers.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetOprLogResponseBody
    
    ''' <summary>
    ''' When the service sends no result element, this field stays Nothing instead of holding an
    ''' empty string.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetOprLogResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetOprLogResult As String)
        MyBase.New
        Me.GetOprLogResult = GetOprLogResult
    End Sub
End Class

''' <summary>
''' Its first member is named csn, not centersn. DataMember uses the field name as the element name,
''' so the XML element here is csn, and the two names cannot stand in for each other on the wire.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetMapAdditionalsRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' infoType and isTidLogin are value types that are always emitted, so all three elements are
    ''' present every time. A body built with New() sends csn 0, infoType 0 and isTidLogin false.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public infoType As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameter order follows Order 0 to 2, so New(7, 2, True) serializes as csn 7, infoType
    ''' 2, isTidLogin true.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal infoType As Integer, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.csn = csn
        Me.infoType = infoType
        Me.isTidLogin = isTidLogin
    End Sub
End Class

''' <summary>
''' Result string of the UpdateOilOmSetByVsn call. It is omitted from the XML when Nothing, in the
''' same way as the other single-result bodies.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class UpdateOilOmSetByVsnResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public UpdateOilOmSetByVsnResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal UpdateOilOmSetByVsnResult As String)
        MyBase.New
        Me.UpdateOilOmSetByVsnResult = UpdateOilOmSetByVsnResult
    End Sub
End Class

''' <summary>
''' Carries the sample-list result as one string. This class does no splitting or parsing of it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetOilOmSampleListResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetOilOmSampleListResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetOilOmSampleListResult As String)
        MyBase.New
        Me.GetOilOmSampleListResult = GetOilOmSampleListResult
    End Sub
End Class

''' <summary>
''' Unwrapped request message whose Body becomes the UpdateOilOmSample element at the top of the
''' SOAP body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class UpdateOilOmSampleRequest
    
    ''' <summary>
    ''' The body type declared here is UpdateOilOmSampleRequestBody, the class that directly
    ''' follows, so its csn and ooStr end up inside this element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateOilOmSample", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.UpdateOilOmSampleRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.UpdateOilOmSampleRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Payload for UpdateOilOmSampleRequest: csn at Order 0, then ooStr at Order 1.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class UpdateOilOmSampleRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' ooStr is sent as given and dropped when Nothing. In that case the element holds csn alone.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public ooStr As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal csn As Integer, ByVal ooStr As String)
        MyBase.New
        Me.csn = csn
        Me.ooStr = ooStr
    End Sub
End Class

''' <summary>
''' Delete-sample result string. Only one element is involved, and it is absent whenever the service
''' leaves it unset.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DeleteOilOmSampleResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public DeleteOilOmSampleResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DeleteOilOmSampleResult As String)
        MyBase.New
        Me.DeleteOilOmSampleResult = DeleteOilOmSampleResult
    End Sub
End Class

''' <summary>
''' Has no data members, so it serializes as an empty element. The operation carries no arguments.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetUpdateLogRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' The update-log result arrives as one string field. An absent element leaves it Nothing.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetUpdateLogResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetUpdateLogResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetUpdateLogResult As String)
        MyBase.New
        Me.GetUpdateLogResult = GetUpdateLogResult
    End Sub
End Class

''' <summary>
''' Unwrapped reply message for the map line update. The element name in MessageBodyMember must stay
''' exactly as written to match the reply.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class UpdateMapAddtionalsLineResponse
    
    ''' <summary>
    ''' The element name set here is the one read from the reply into Body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateMapAddtionalsLineResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.UpdateMapAddtionalsLineResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.UpdateMapAddtionalsLineResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request payload for adding a map region: csn, then mmlStr, then isTidLogin. It uses csn, not
''' centersn, like the other map bodies.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AddMapAddtionalsRegionRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' mmlStr is an opaque string placed between two value-type members. When it is Nothing, the
    ''' XML goes straight from csn to isTidLogin.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public mmlStr As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal csn As Integer, ByVal mmlStr As String, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.csn = csn
        Me.mmlStr = mmlStr
        Me.isTidLogin = isTidLogin
    End Sub
End Class

''' <summary>
''' Unwrapped reply message for the region add. Body is the only part of the SOAP body it reads.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class AddMapAddtionalsRegionResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddMapAddtionalsRegionResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.AddMapAddtionalsRegionResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.AddMapAddtionalsRegionResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Result string of the map line delete. It is omitted when Nothing, so callers should expect a
''' null.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DeleteMapAddtionalsLineResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public DeleteMapAddtionalsLineResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DeleteMapAddtionalsLineResult As String)
        MyBase.New
        Me.DeleteMapAddtionalsLineResult = DeleteMapAddtionalsLineResult
    End Sub
End Class

''' <summary>
''' Like GetUpdateLogRequestBody, it declares no data members and serializes as an empty element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetAndroidUpdateFileRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' The single string result of the update-file query, stored without being read or checked.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetAndroidUpdateFileResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetAndroidUpdateFileResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetAndroidUpdateFileResult As String)
        MyBase.New
        Me.GetAndroidUpdateFileResult = GetAndroidUpdateFileResult
    End Sub
End Class

''' <summary>
''' Both members are value types, so both elements are always written. New() sends csn 0 and
''' isTidLogin false.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetOfflineVehicleReportByCentersnRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' New(12, True) produces csn 12 followed by isTidLogin true.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.csn = csn
        Me.isTidLogin = isTidLogin
    End Sub
End Class

''' <summary>
''' Unwrapped reply message for the offline vehicle report. The response body is read from the
''' GetOfflineVehicleReportByCentersnResponse element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetOfflineVehicleReportByCentersnResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetOfflineVehicleReportByCentersnResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetOfflineVehicleReportByCentersnResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetOfflineVehicleReportByCentersnResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The result of the send-message command, kept as a plain string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdSendMsgResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdSendMsgResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CmdSendMsgResult As String)
        MyBase.New
        Me.CmdSendMsgResult = CmdSendMsgResult
    End Sub
End Class

''' <summary>
''' The only body in this file with an enum member: cmdSrc, of type EnumUserLoginMode, sits at Order
''' 2 between tidList and newID.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdModifyIdRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' tidList is one opaque string, not a collection. It is omitted when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tidList As String
    
    ''' <summary>
    ''' The data contract serializer writes an enum as its member name rather than its number.
    ''' Without EmitDefaultValue false, this element is always present, even at the enum's zero
    ''' value.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode
    
    ''' <summary>
    ''' newID comes last and is dropped when Nothing, so a body built with New() contains only csn
    ''' and cmdSrc.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public newID As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The argument order matches Order 0 to 3. Here the two String parameters are split by the
    ''' enum parameter, which makes swapping them at a call site harder.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tidList As String, ByVal cmdSrc As VoiceBoxService.MainService.EnumUserLoginMode, ByVal newID As String)
        MyBase.New
        Me.csn = csn
        Me.tidList = tidList
        Me.cmdSrc = cmdSrc
        Me.newID = newID
    End Sub
End Class

''' <summary>
''' The result string of the modify-ID command. It is absent from the XML when Nothing.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdModifyIdResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdModifyIdResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CmdModifyIdResult As String)
        MyBase.New
        Me.CmdModifyIdResult = CmdModifyIdResult
    End Sub
End Class

''' <summary>
''' Unwrapped reply message for the voice parameter query, whose Body is the only element of the
''' SOAP body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdVoiceQueryParaResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdVoiceQueryParaResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.CmdVoiceQueryParaResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.CmdVoiceQueryParaResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Unwrapped reply message for the lock-status change. The element name here decides what is read
''' into Body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdVoiceModifyLockStatusResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdVoiceModifyLockStatusResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.CmdVoiceModifyLockStatusResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.CmdVoiceModifyLockStatusResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Unwrapped request message. The class name and the MessageBodyMember Name share the same
''' spelling, and the Name must match what the service expects.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdVoiceMoidfySpkChannelRequest
    
    ''' <summary>
    ''' With IsWrapped false, this element is the top element of the request's SOAP body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdVoiceMoidfySpkChannel", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.CmdVoiceMoidfySpkChannelRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.CmdVoiceMoidfySpkChannelRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Reply counterpart of CmdVoiceMoidfySpkChannelRequest, reading the element named below into Body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdVoiceMoidfySpkChannelResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdVoiceMoidfySpkChannelResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.CmdVoiceMoidfySpkChannelResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.CmdVoiceMoidfySpkChannelResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The open/close command result as one string, omitted when the service leaves it Nothing.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdVoiceOpenCloseResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdVoiceOpenCloseResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CmdVoiceOpenCloseResult As String)
        MyBase.New
        Me.CmdVoiceOpenCloseResult = CmdVoiceOpenCloseResult
    End Sub
End Class

''' <summary>
''' Unwrapped request message for the shake-alert command. Body is written as the CmdSetShakeAlert
''' element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CmdSetShakeAlertRequest
    
    ''' <summary>
    ''' The only body member, so it is the whole content of the SOAP body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CmdSetShakeAlert", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.CmdSetShakeAlertRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.CmdSetShakeAlertRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The reset command result. One optional string element makes up the whole body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdResetResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdResetResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CmdResetResult As String)
        MyBase.New
        Me.CmdResetResult = CmdResetResult
    End Sub
End Class

''' <summary>
''' The position command result, stored as a string that this class does not parse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdPositionResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdPositionResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CmdPositionResult As String)
        MyBase.New
        Me.CmdPositionResult = CmdPositionResult
    End Sub
End Class

''' <summary>
''' The transfer-message command result. When the field is Nothing, the response body has no child
''' element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CmdTransMsgResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public CmdTransMsgResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CmdTransMsgResult As String)
        MyBase.New
        Me.CmdTransMsgResult = CmdTransMsgResult
    End Sub
End Class

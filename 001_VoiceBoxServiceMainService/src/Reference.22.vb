
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MoveVehicleToUserRequest
    
    ''' <summary>
    ''' Order 0 is the message's only body part, and with IsWrapped false the element name
    ''' "MoveVehicleToUser" is what goes directly into the SOAP body, so renaming it changes the
    ''' wire format.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MoveVehicleToUser", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.MoveVehicleToUserRequestBody
    
    ''' <summary>
    ''' Leaves Body as Nothing; a caller using this constructor must set Body before the message is
    ''' sent.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes a prebuilt body so the request can be built in one expression, for example New
    ''' MoveVehicleToUserRequest(body).
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.MoveVehicleToUserRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Reply side of MoveVehicleToUser; following the same pattern as every other pair here, its
''' element name is the request element name with "Response" appended.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MoveVehicleToUserResponse
    
    ''' <summary>
    ''' When a reply arrives, this field is filled from the "MoveVehicleToUserResponse" element, and
    ''' the caller reads the result from it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MoveVehicleToUserResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.MoveVehicleToUserResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.MoveVehicleToUserResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Request body for MoveGroupsToDstGroup, which has six members sent in Order 0 to 5; the three
''' strings may be left out, while the integer and the two flags are always sent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class MoveGroupsToDstGroupRequestBody
    
    ''' <summary>
    ''' Has no EmitDefaultValue setting, so it is always written, even when it is 0; for example, an
    ''' unset centersn still goes out as an element with value 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    ''' <summary>
    ''' Left out of the XML when it is Nothing, but an empty string is still written as an empty
    ''' element, so Nothing and "" reach the service differently.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public srcGroupsStr As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public dstGroupStr As String
    
    ''' <summary>
    ''' Uses the same omission rule as the other two strings, so any mix of srcGroupsStr,
    ''' dstGroupStr and srcVehiclesStr may be absent from a request.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public srcVehiclesStr As String
    
    ''' <summary>
    ''' As a Boolean with no EmitDefaultValue setting, it is always sent, and False is written out,
    ''' so the service cannot tell an unset flag from an explicit False.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public isContainsGroup As Boolean
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
    Public isEntireCopy As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow the DataMember Order, 0 to 5. For example, New(3, Nothing, "g", Nothing,
    ''' True, False) sends centersn 3, leaves out srcGroupsStr and srcVehiclesStr, and sends
    ''' dstGroupStr "g", isContainsGroup true and isEntireCopy false.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal srcGroupsStr As String, ByVal dstGroupStr As String, ByVal srcVehiclesStr As String, ByVal isContainsGroup As Boolean, ByVal isEntireCopy As Boolean)
        MyBase.New
        Me.centersn = centersn
        Me.srcGroupsStr = srcGroupsStr
        Me.dstGroupStr = dstGroupStr
        Me.srcVehiclesStr = srcVehiclesStr
        Me.isContainsGroup = isContainsGroup
        Me.isEntireCopy = isEntireCopy
    End Sub
End Class

''' <summary>
''' Reply body for MoveGroupsToDstGroup; the only data it carries back is a single string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class MoveGroupsToDstGroupResponseBody
    
    ''' <summary>
    ''' If the reply has no result element, this field keeps its default of Nothing after
    ''' deserialization, so callers should check for Nothing before parsing it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public MoveGroupsToDstGroupResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal MoveGroupsToDstGroupResult As String)
        MyBase.New
        Me.MoveGroupsToDstGroupResult = MoveGroupsToDstGroupResult
    End Sub
End Class

''' <summary>
''' Request for ChangeUserPwd, built like every other request here: one unwrapped body part named
''' after the operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ChangeUserPwdRequest
    
    ''' <summary>
    ''' The body type itself is defined elsewhere; this field only decides that it goes on the wire
    ''' under the element name "ChangeUserPwd".
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="ChangeUserPwd", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.ChangeUserPwdRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.ChangeUserPwdRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Reply to ChangeUserPwd; its Body is filled when the "ChangeUserPwdResponse" element is read from
''' the reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ChangeUserPwdResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="ChangeUserPwdResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.ChangeUserPwdResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.ChangeUserPwdResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Reply body for ChangeUserPwd, holding the outcome as one string rather than as a typed status.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class ChangeUserPwdResponseBody
    
    ''' <summary>
    ''' Nothing here means the reply had no result element, because EmitDefaultValue false lets the
    ''' sender leave a null string out.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public ChangeUserPwdResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ChangeUserPwdResult As String)
        MyBase.New
        Me.ChangeUserPwdResult = ChangeUserPwdResult
    End Sub
End Class

''' <summary>
''' Request for GetAlertLogByTid; its body carries the filters that are listed in
''' GetAlertLogByTidRequestBody.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetAlertLogByTidRequest
    
    ''' <summary>
    ''' The element name is the only thing that tells this request apart from
    ''' GetAlertLogByVnoForZenriRen, whose body has the same shape.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAlertLogByTid", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetAlertLogByTidRequestBody
    
    ''' <summary>
    ''' Creates the request with Body set to Nothing, to be filled in before the call.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetAlertLogByTidRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Query body with six members. centersn, isTidLogin, startTime and endTime are always sent;
''' tidList and alertTypeList are sent only when they are not Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class GetAlertLogByTidRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    ''' <summary>
    ''' Sent on every call, with False written out explicitly rather than left out.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public isTidLogin As Boolean
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public tidList As String
    
    ''' <summary>
    ''' Unsigned 64-bit, so the range is 0 to 18446744073709551615, and a negative time cannot be
    ''' expressed; 0 is still written because this member has no EmitDefaultValue setting.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public startTime As ULong
    
    ''' <summary>
    ''' Sent on every call just like startTime; nothing in this class checks that endTime is not
    ''' before startTime.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public endTime As ULong
    
    ''' <summary>
    ''' When it is Nothing, this element is left out of the request altogether, which the service
    ''' receives differently from an empty string.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
    Public alertTypeList As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters match Order 0 to 5. For example, New(7, True, "a", 0UL, 100UL, Nothing) writes
    ''' five elements and leaves out alertTypeList.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal tidList As String, ByVal startTime As ULong, ByVal endTime As ULong, ByVal alertTypeList As String)
        MyBase.New
        Me.centersn = centersn
        Me.isTidLogin = isTidLogin
        Me.tidList = tidList
        Me.startTime = startTime
        Me.endTime = endTime
        Me.alertTypeList = alertTypeList
    End Sub
End Class

''' <summary>
''' Reply to GetAlertLogByTid, carried under the element name "GetAlertLogByTidResponse".
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetAlertLogByTidResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAlertLogByTidResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetAlertLogByTidResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetAlertLogByTidResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Result holder for GetAlertLogByTid: a single string, to be parsed by the caller.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class GetAlertLogByTidResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetAlertLogByTidResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetAlertLogByTidResult As String)
        MyBase.New
        Me.GetAlertLogByTidResult = GetAlertLogByTidResult
    End Sub
End Class

''' <summary>
''' Request whose body element is named "GetAlertLogByVnoForZenriRen", so it reaches a different
''' operation from GetAlertLogByTid even though the members are much alike.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetAlertLogByVnoForZenriRenRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAlertLogByVnoForZenriRen", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetAlertLogByVnoForZenriRenRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetAlertLogByVnoForZenriRenRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Same member types and Order positions as GetAlertLogByTidRequestBody; only the Order 2 string is
''' named vnoList instead of tidList, so its child element name differs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class GetAlertLogByVnoForZenriRenRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public isTidLogin As Boolean
    
    ''' <summary>
    ''' Optional string at Order 2; a Nothing value means no vnoList element is written.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public vnoList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public startTime As ULong
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public endTime As ULong
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
    Public alertTypeList As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters in Order sequence; callers that switch from GetAlertLogByTidRequestBody can pass
    ''' the same arguments in the same positions.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal vnoList As String, ByVal startTime As ULong, ByVal endTime As ULong, ByVal alertTypeList As String)
        MyBase.New
        Me.centersn = centersn
        Me.isTidLogin = isTidLogin
        Me.vnoList = vnoList
        Me.startTime = startTime
        Me.endTime = endTime
        Me.alertTypeList = alertTypeList
    End Sub
End Class

''' <summary>
''' Reply to GetAlertLogByVnoForZenriRen, under its own "...Response" element name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetAlertLogByVnoForZenriRenResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAlertLogByVnoForZenriRenResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetAlertLogByVnoForZenriRenResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetAlertLogByVnoForZenriRenResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class GetAlertLogByVnoForZenriRenResponseBody
    
    ''' <summary>
    ''' Single string result, which stays Nothing if the reply leaves out the element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetAlertLogByVnoForZenriRenResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetAlertLogByVnoForZenriRenResult As String)
        MyBase.New
        Me.GetAlertLogByVnoForZenriRenResult = GetAlertLogByVnoForZenriRenResult
    End Sub
End Class

''' <summary>
''' Request for GetAlertLog, whose body has no alert-type filter.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetAlertLogRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAlertLog", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetAlertLogRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetAlertLogRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Five members with no alert-type list; vsnList is the only optional element, and the others are
''' always written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class GetAlertLogRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public isTidLogin As Boolean
    
    ''' <summary>
    ''' Left out when it is Nothing; an empty string is still sent as an empty element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public vsnList As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public startTime As ULong
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public endTime As ULong
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Argument order matches DataMember Order 0 to 4; for example, New(1, False, "x", 10UL, 20UL)
    ''' sends all five elements.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal vsnList As String, ByVal startTime As ULong, ByVal endTime As ULong)
        MyBase.New
        Me.centersn = centersn
        Me.isTidLogin = isTidLogin
        Me.vsnList = vsnList
        Me.startTime = startTime
        Me.endTime = endTime
    End Sub
End Class

''' <summary>
''' Reply wrapper for GetAlertLog, which is filled from the "GetAlertLogResponse" element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetAlertLogResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAlertLogResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetAlertLogResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetAlertLogResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the GetAlertLog result as one string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class GetAlertLogResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetAlertLogResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetAlertLogResult As String)
        MyBase.New
        Me.GetAlertLogResult = GetAlertLogResult
    End Sub
End Class

''' <summary>
''' Request for UpdateAlertLogByTidDate, sent under the body element name "UpdateAlertLogByTidDate".
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class UpdateAlertLogByTidDateRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateAlertLogByTidDate", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.UpdateAlertLogByTidDateRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps a body that the caller has already filled, in one step.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.UpdateAlertLogByTidDateRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Reply body for UpdateAlertLogByTidDate; as with the query replies, the outcome comes back as a
''' string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class UpdateAlertLogByTidDateResponseBody
    
    ''' <summary>
    ''' Stays Nothing when the reply has no result element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public UpdateAlertLogByTidDateResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal UpdateAlertLogByTidDateResult As String)
        MyBase.New
        Me.UpdateAlertLogByTidDateResult = UpdateAlertLogByTidDateResult
    End Sub
End Class

''' <summary>
''' Request for GetLastestAlertLog; the element name is spelled exactly as shown, and the service
''' must see that same spelling.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetLastestAlertLogRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetLastestAlertLog", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetLastestAlertLogRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetLastestAlertLogRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Every member is a value type with no EmitDefaultValue setting, so each request carries all three
''' elements, including zeros and False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class GetLastestAlertLogRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public isTidLogin As Boolean
    
    ''' <summary>
    ''' A signed 32-bit value that is passed through unchanged, so 0 and negative values reach the
    ''' service as they are, with no check on this side.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public interval As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets centersn, isTidLogin and interval in the same order as their DataMember Order values 0,
    ''' 1 and 2.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal interval As Integer)
        MyBase.New
        Me.centersn = centersn
        Me.isTidLogin = isTidLogin
        Me.interval = interval
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetLastestAlertLogResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetLastestAlertLogResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetLastestAlertLogResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetLastestAlertLogResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Reply body for GetLastestAlertLog, holding one string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class GetLastestAlertLogResponseBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetLastestAlertLogResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetLastestAlertLogResult As String)
        MyBase.New
        Me.GetLastestAlertLogResult = GetLastestAlertLogResult
    End Sub
End Class

''' <summary>
''' Request for GetOprLog, which filters only by centersn, isTidLogin and a time range.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetOprLogRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetOprLog", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetOprLogRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetOprLogRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Four value-type members, all of which are always serialized; there is no optional string filter
''' in this body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class GetOprLogRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public isTidLogin As Boolean
    
    ''' <summary>
    ''' Unsigned, so the earliest value that can be sent is 0, and that value is written rather than
    ''' left out.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public startTime As ULong
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public endTime As ULong
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow Order 0 to 3; for example, New(2, True, 5UL, 9UL) writes centersn 2,
    ''' isTidLogin true, startTime 5 and endTime 9.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal isTidLogin As Boolean, ByVal startTime As ULong, ByVal endTime As ULong)
        MyBase.New
        Me.centersn = centersn
        Me.isTidLogin = isTidLogin
        Me.startTime = startTime
        Me.endTime = endTime
    End Sub
End Class

''' <summary>
''' Reply wrapper for GetOprLog, read from the "GetOprLogResponse" element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetOprLogResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetOprLogResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetOprLogResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps a response body in one step.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetOprLogResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

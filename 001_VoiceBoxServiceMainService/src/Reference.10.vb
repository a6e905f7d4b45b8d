Option Strict On
Option Explicit On



<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetFiveDataBySearchTypeRequest
    
    ''' <summary>
    ''' Because IsWrapped is false, no extra element surrounds this member: the
    ''' GetFiveDataBySearchType element in the tempuri namespace is the entire SOAP body, and its
    ''' children come from the request body's data members. Changing Name or Namespace here changes
    ''' the XML the service receives, so the call no longer matches what that service expects.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFiveDataBySearchType", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetFiveDataBySearchTypeRequestBody
    
    ''' <summary>
    ''' Leaves Body as Nothing until the caller assigns it. The caller must set Body before sending,
    ''' because the message has no other content.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores a reference to the caller's body object rather than a copy. Any edits made to that
    ''' object after construction but before sending are what gets serialized.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetFiveDataBySearchTypeRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetFiveDataBySearchTypeRequestBody
    
    ''' <summary>
    ''' csn is an Integer without EmitDefaultValue:=false, so it is always written, even when zero.
    ''' For example, csn = 0 still produces a csn element holding 0. Order 0 places it ahead of
    ''' docNum and searchType.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' With EmitDefaultValue:=false on a String, the element is dropped only when docNum is
    ''' Nothing, and any assigned string is sent. An unset docNum therefore reaches the receiver as
    ''' a missing element, not as an element with no text.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public docNum As String
    
    ''' <summary>
    ''' searchType accepts any Integer from Integer.MinValue to Integer.MaxValue. Nothing on this
    ''' side limits it to particular codes. It is always emitted, and comes third in the XML.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public searchType As Integer
    
    ''' <summary>
    ''' Leaves csn and searchType at 0 and docNum at Nothing. A body sent without setting any field
    ''' therefore carries csn 0, searchType 0 and no docNum element.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The order of assignments here has no effect on the XML. Only the Order values on the fields
    ''' decide that csn, docNum and searchType appear in that sequence.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal docNum As String, ByVal searchType As Integer)
        MyBase.New
        Me.csn = csn
        Me.docNum = docNum
        Me.searchType = searchType
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetFiveDataBySearchTypeResponse
    
    ''' <summary>
    ''' On receipt, the deserializer expects a GetFiveDataBySearchTypeResponse element in the
    ''' tempuri namespace as the SOAP body and reads it into this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFiveDataBySearchTypeResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetFiveDataBySearchTypeResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps an existing response body by reference. This is mainly useful when building a reply
    ''' object by hand, since received replies are filled in through Body.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetFiveDataBySearchTypeResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetFiveDataBySearchTypeResponseBody
    
    ''' <summary>
    ''' The entire reply is this one string. EmitDefaultValue:=false allows the element to be
    ''' absent, and an absent element leaves the field Nothing, so check for Nothing before parsing
    ''' the text.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetFiveDataBySearchTypeResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetFiveDataBySearchTypeResult As String)
        MyBase.New
        Me.GetFiveDataBySearchTypeResult = GetFiveDataBySearchTypeResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetFiveDataByDocNumDuiChangRequest
    
    ''' <summary>
    ''' This request has the same unwrapped layout as the others. Its body has the same two fields,
    ''' docNum and oa, as GetFiveDataByDocNumProject, so the element name
    ''' GetFiveDataByDocNumDuiChang is the only thing that tells the two calls apart on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFiveDataByDocNumDuiChang", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetFiveDataByDocNumDuiChangRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetFiveDataByDocNumDuiChangRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetFiveDataByDocNumDuiChangRequestBody
    
    ''' <summary>
    ''' docNum is written first (Order 0) and is left out of the XML when it is Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public docNum As String
    
    ''' <summary>
    ''' oa follows docNum and is also omitted when Nothing. A call with only docNum set therefore
    ''' sends a body element with a single child.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public oa As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes docNum, then oa, matching their Order values. Because both are String, swapping the
    ''' arguments at a call site still compiles, but each value is then sent under the other element
    ''' name.
    ''' </summary>
    Public Sub New(ByVal docNum As String, ByVal oa As String)
        MyBase.New
        Me.docNum = docNum
        Me.oa = oa
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetFiveDataByDocNumDuiChangResponse
    
    ''' <summary>
    ''' Reads the reply from the GetFiveDataByDocNumDuiChangResponse element. Its body type is
    ''' separate from the Project reply's, so changes to one do not affect the other.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFiveDataByDocNumDuiChangResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetFiveDataByDocNumDuiChangResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetFiveDataByDocNumDuiChangResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetFiveDataByDocNumDuiChangResponseBody
    
    ''' <summary>
    ''' Holds the DuiChang reply text, or Nothing when the server sent no result element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetFiveDataByDocNumDuiChangResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetFiveDataByDocNumDuiChangResult As String)
        MyBase.New
        Me.GetFiveDataByDocNumDuiChangResult = GetFiveDataByDocNumDuiChangResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetFiveDataByDocNumProjectRequest
    
    ''' <summary>
    ''' Requests for the Project operation use the GetFiveDataByDocNumProject element. Although its
    ''' fields match the DuiChang body, the two classes are distinct types and cannot be passed in
    ''' place of each other.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFiveDataByDocNumProject", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetFiveDataByDocNumProjectRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetFiveDataByDocNumProjectRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetFiveDataByDocNumProjectRequestBody
    
    ''' <summary>
    ''' docNum comes first and is omitted when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public docNum As String
    
    ''' <summary>
    ''' oa comes second and is omitted when Nothing, so a body with both fields unset is sent as an
    ''' empty GetFiveDataByDocNumProject element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public oa As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Argument order is docNum, then oa. Both are String, so the compiler cannot catch a swapped
    ''' pair.
    ''' </summary>
    Public Sub New(ByVal docNum As String, ByVal oa As String)
        MyBase.New
        Me.docNum = docNum
        Me.oa = oa
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetFiveDataByDocNumProjectResponse
    
    ''' <summary>
    ''' Receives the Project reply from the GetFiveDataByDocNumProjectResponse element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFiveDataByDocNumProjectResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetFiveDataByDocNumProjectResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetFiveDataByDocNumProjectResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetFiveDataByDocNumProjectResponseBody
    
    ''' <summary>
    ''' Holds the Project reply as one string. It stays Nothing when the element is absent, because
    ''' default values are not emitted.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetFiveDataByDocNumProjectResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetFiveDataByDocNumProjectResult As String)
        MyBase.New
        Me.GetFiveDataByDocNumProjectResult = GetFiveDataByDocNumProjectResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetSignedFailedFiveDataListByOaRequest
    
    ''' <summary>
    ''' This is the only request declared here whose body carries oa alone, with no docNum, csn or
    ''' tid.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSignedFailedFiveDataListByOa", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetSignedFailedFiveDataListByOaRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetSignedFailedFiveDataListByOaRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetSignedFailedFiveDataListByOaRequestBody
    
    ''' <summary>
    ''' oa is the single data member. If it is Nothing, the request's body element is sent with no
    ''' children at all.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public oa As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the lone oa field. Passing Nothing gives the same empty body as the parameterless
    ''' constructor.
    ''' </summary>
    Public Sub New(ByVal oa As String)
        MyBase.New
        Me.oa = oa
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetSignedFailedFiveDataListByOaResponse
    
    ''' <summary>
    ''' Reads the reply from the GetSignedFailedFiveDataListByOaResponse element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSignedFailedFiveDataListByOaResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetSignedFailedFiveDataListByOaResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetSignedFailedFiveDataListByOaResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetSignedFailedFiveDataListByOaResponseBody
    
    ''' <summary>
    ''' Despite the "List" in the operation name, the reply arrives as a single String. Any
    ''' splitting into items is up to the caller, and the field stays Nothing if the element is
    ''' missing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetSignedFailedFiveDataListByOaResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetSignedFailedFiveDataListByOaResult As String)
        MyBase.New
        Me.GetSignedFailedFiveDataListByOaResult = GetSignedFailedFiveDataListByOaResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetFiveDataByDocNumForTrackRequest
    
    ''' <summary>
    ''' Wraps the ForTrack request body under the GetFiveDataByDocNumForTrack element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFiveDataByDocNumForTrack", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetFiveDataByDocNumForTrackRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetFiveDataByDocNumForTrackRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetFiveDataByDocNumForTrackRequestBody
    
    ''' <summary>
    ''' Holds only docNum, the same shape as the GetFiveDataByDocNum body. The operation element
    ''' name is the only wire difference between the two requests.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public docNum As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets docNum in one step. A Nothing argument results in a body element with no children.
    ''' </summary>
    Public Sub New(ByVal docNum As String)
        MyBase.New
        Me.docNum = docNum
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetFiveDataByDocNumForTrackResponse
    
    ''' <summary>
    ''' Reads the reply from the GetFiveDataByDocNumForTrackResponse element into Body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFiveDataByDocNumForTrackResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetFiveDataByDocNumForTrackResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetFiveDataByDocNumForTrackResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetFiveDataByDocNumForTrackResponseBody
    
    ''' <summary>
    ''' Holds the ForTrack reply text, or Nothing if the server left the element out.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetFiveDataByDocNumForTrackResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetFiveDataByDocNumForTrackResult As String)
        MyBase.New
        Me.GetFiveDataByDocNumForTrackResult = GetFiveDataByDocNumForTrackResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetLastPlanetDataByTidRequest
    
    ''' <summary>
    ''' Wraps a body holding a single tid, under the GetLastPlanetDataByTid element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetLastPlanetDataByTid", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetLastPlanetDataByTidRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetLastPlanetDataByTidRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetLastPlanetDataByTidRequestBody
    
    ''' <summary>
    ''' tid is a String here, omitted when Nothing. GetFiveDataByTID also sends a tid, but it adds
    ''' csn ahead of it, so the two bodies cannot be swapped.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public tid As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets tid directly. No trimming or format check is done on this side.
    ''' </summary>
    Public Sub New(ByVal tid As String)
        MyBase.New
        Me.tid = tid
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetLastPlanetDataByTidResponse
    
    ''' <summary>
    ''' Reads the reply from the GetLastPlanetDataByTidResponse element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetLastPlanetDataByTidResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetLastPlanetDataByTidResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetLastPlanetDataByTidResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetLastPlanetDataByTidResponseBody
    
    ''' <summary>
    ''' Holds the reply as one string. If the element is absent, the value stays Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetLastPlanetDataByTidResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetLastPlanetDataByTidResult As String)
        MyBase.New
        Me.GetLastPlanetDataByTidResult = GetLastPlanetDataByTidResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetFiveDataByDocNumRequest
    
    ''' <summary>
    ''' Wraps the plain docNum query under the GetFiveDataByDocNum element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFiveDataByDocNum", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetFiveDataByDocNumRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetFiveDataByDocNumRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetFiveDataByDocNumRequestBody
    
    ''' <summary>
    ''' Single optional docNum, dropped from the XML when it is Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public docNum As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets docNum in one step, with the same effect as assigning the field after using the
    ''' parameterless constructor.
    ''' </summary>
    Public Sub New(ByVal docNum As String)
        MyBase.New
        Me.docNum = docNum
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetFiveDataByDocNumResponse
    
    ''' <summary>
    ''' Reads the reply from the GetFiveDataByDocNumResponse element into Body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFiveDataByDocNumResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetFiveDataByDocNumResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetFiveDataByDocNumResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetFiveDataByDocNumResponseBody
    
    ''' <summary>
    ''' Holds the docNum query reply text, which is Nothing when the server omitted it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetFiveDataByDocNumResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetFiveDataByDocNumResult As String)
        MyBase.New
        Me.GetFiveDataByDocNumResult = GetFiveDataByDocNumResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetFiveDataByProjNameRequest
    
    ''' <summary>
    ''' Wraps the project-name query under the GetFiveDataByProjName element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFiveDataByProjName", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetFiveDataByProjNameRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetFiveDataByProjNameRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetFiveDataByProjNameRequestBody
    
    ''' <summary>
    ''' csn is always sent, first in order, even when it is 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' projName comes second and is omitted only when Nothing. A body with csn = 5 and no projName
    ''' therefore sends just the csn element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public projName As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments follow the XML order: csn, then projName. The differing types let the compiler
    ''' catch swapped arguments.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal projName As String)
        MyBase.New
        Me.csn = csn
        Me.projName = projName
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetFiveDataByProjNameResponse
    
    ''' <summary>
    ''' Reads the reply from the GetFiveDataByProjNameResponse element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFiveDataByProjNameResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetFiveDataByProjNameResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetFiveDataByProjNameResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetFiveDataByProjNameResponseBody
    
    ''' <summary>
    ''' Holds the project-name reply as one string, or Nothing when the element is absent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetFiveDataByProjNameResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetFiveDataByProjNameResult As String)
        MyBase.New
        Me.GetFiveDataByProjNameResult = GetFiveDataByProjNameResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetFiveDataByTIDRequest
    
    ''' <summary>
    ''' Wraps the TID query under the GetFiveDataByTID element, which is distinct from
    ''' GetLastPlanetDataByTid even though both send a tid.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFiveDataByTID", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetFiveDataByTIDRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetFiveDataByTIDRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetFiveDataByTIDRequestBody
    
    ''' <summary>
    ''' csn comes first and is always emitted, including the value 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' tid comes second and is omitted when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tid As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes csn, then tid, matching their Order values.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal tid As String)
        MyBase.New
        Me.csn = csn
        Me.tid = tid
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetFiveDataByTIDResponse
    
    ''' <summary>
    ''' Reads the reply from the GetFiveDataByTIDResponse element into Body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFiveDataByTIDResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetFiveDataByTIDResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetFiveDataByTIDResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetFiveDataByTIDResponseBody
    
    ''' <summary>
    ''' Holds the TID reply text. Check for Nothing, because the element may be absent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetFiveDataByTIDResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetFiveDataByTIDResult As String)
        MyBase.New
        Me.GetFiveDataByTIDResult = GetFiveDataByTIDResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetFiveDataByDateRequest
    
    ''' <summary>
    ''' Wraps the date-range query, the only request declared here whose body carries numeric range
    ''' fields and an enum.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFiveDataByDate", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetFiveDataByDateRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetFiveDataByDateRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class GetFiveDataByDateRequestBody
    
    ''' <summary>
    ''' csn is written first and is always present, even when zero.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public csn As Integer
    
    ''' <summary>
    ''' st is an unsigned 64-bit value from 0 to 18446744073709551615. Under Option Strict On, a
    ''' signed Long must be converted explicitly, and CULng(-1) throws OverflowException before any
    ''' request is built.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public st As ULong
    
    ''' <summary>
    ''' et is always emitted, even as 0. Nothing in this class checks that et is not below st: for
    ''' example, st = 200 with et = 100 is sent unchanged.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public et As ULong
    
    ''' <summary>
    ''' workState is written fourth and is always present. After the parameterless constructor it
    ''' holds the EnumFiveDataState value whose number is 0, and that value is what gets sent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public workState As VoiceBoxService.MainService.EnumFiveDataState
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns all four fields in one step. The XML order comes from the Order values (csn, st, et,
    ''' workState), not from the order of these assignments.
    ''' </summary>
    Public Sub New(ByVal csn As Integer, ByVal st As ULong, ByVal et As ULong, ByVal workState As VoiceBoxService.MainService.EnumFiveDataState)
        MyBase.New
        Me.csn = csn
        Me.st = st
        Me.et = et
        Me.workState = workState
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetFiveDataByDateResponse
    
    ''' <summary>
    ''' Reads the date query reply from the GetFiveDataByDateResponse element into a
    ''' GetFiveDataByDateResponseBody.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFiveDataByDateResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As VoiceBoxService.MainService.GetFiveDataByDateResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given response body by reference, like every other wrapper in this file.
    ''' </summary>
    Public Sub New(ByVal Body As VoiceBoxService.MainService.GetFiveDataByDateResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

' Describes the SOAP messages exchanged with a remote WCF service for voice data downloads and for
' taxi balance, JiFei record and AckTotalLog operations. Each operation pairs an outer unwrapped
' message contract with an inner data contract class that holds the values; the outer class's
' single Body field becomes the element inside the SOAP body. Request elements carry the bare
' operation name and reply elements add Response. Request bodies start with centersn and add ids,
' time bounds or amounts, and each response body class here carries one String result.
' Constructors only copy arguments into public fields, so the XML shape comes entirely from the
' attributes.
Option Strict On
Option Explicit On

Imports System.Xml.Serialization
Imports System.ServiceModel



''' <summary>
''' IsWrapped false means no extra wrapper element is added around the body members. The element
''' named on Body below is therefore the one that sits directly inside the SOAP body.
''' DebuggerStepThrough and EditorBrowsable only affect debugging and IntelliSense, not the wire
''' format.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DownloadVoiceDataByUserChannelidResponse
    
    ''' <summary>
    ''' The reply is matched by this Name and Namespace, not by the field name. Renaming the field
    ''' leaves the wire format unchanged, while editing Name or Namespace changes which element is
    ''' read.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DownloadVoiceDataByUserChannelidResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As DownloadVoiceDataByUserChannelidResponseBody
    
    ''' <summary>
    ''' Leaves Body as Nothing until the serializer or the caller assigns it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given body as is; Nothing is accepted without any check.
    ''' </summary>
    Public Sub New(ByVal Body As DownloadVoiceDataByUserChannelidResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The DataContract namespace puts the result element in the same XML namespace as the Body element
''' of the outer reply message.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class DownloadVoiceDataByUserChannelidResponseBody
    
    ''' <summary>
    ''' EmitDefaultValue false omits the element when the result is Nothing. A reply that lacks the
    ''' element leaves this field Nothing, so check for Nothing before parsing the string.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public DownloadVoiceDataByUserChannelidResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DownloadVoiceDataByUserChannelidResult As String)
        MyBase.New
        Me.DownloadVoiceDataByUserChannelidResult = DownloadVoiceDataByUserChannelidResult
    End Sub
End Class

''' <summary>
''' Unlike DownloadVoiceDataByUserTidRequestBody, this body has no tid member. Its request is built
''' only from centersn, the two ULong time bounds and isTidLogin.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class DownloadVoiceDataByUserChannelidRequestBody
    
    ''' <summary>
    ''' Order values fix the element sequence as centersn, uStartTime, uEndTime, isTidLogin,
    ''' independent of the order the fields are declared in. Changing an Order value changes the
    ''' expected wire format.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    ''' <summary>
    ''' None of these value-type members sets EmitDefaultValue false, so a zero time or a False flag
    ''' is still written as an element rather than omitted.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public uStartTime As ULong
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public uEndTime As ULong
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies the four arguments in their wire order; no relation between uStartTime and uEndTime
    ''' is checked here.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal uStartTime As ULong, ByVal uEndTime As ULong, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.centersn = centersn
        Me.uStartTime = uStartTime
        Me.uEndTime = uEndTime
        Me.isTidLogin = isTidLogin
    End Sub
End Class

''' <summary>
''' Reply counterpart of DownloadVoiceDataByUserTidRequest, read from the
''' DownloadVoiceDataByUserTidResponse element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DownloadVoiceDataByUserTidResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DownloadVoiceDataByUserTidResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As DownloadVoiceDataByUserTidResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As DownloadVoiceDataByUserTidResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The Body element is named after the operation itself, without a Response suffix, which pairs
''' this request with DownloadVoiceDataByUserTidResponse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DownloadVoiceDataByUserTidRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DownloadVoiceDataByUserTid", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As DownloadVoiceDataByUserTidRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As DownloadVoiceDataByUserTidRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Holds the same members as the channel-id body plus tid at Order 1, which shifts each later
''' member by one: centersn 0, tid 1, uStartTime 2, uEndTime 3, isTidLogin 4.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class DownloadVoiceDataByUserTidRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    ''' <summary>
    ''' With EmitDefaultValue false, a tid of Nothing is left out entirely, so centersn is followed
    ''' directly by uStartTime on the wire.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tid As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public uStartTime As ULong
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public uEndTime As ULong
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public isTidLogin As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Example: New DownloadVoiceDataByUserTidRequestBody(1, Nothing, 100UL, 200UL, True)
    ''' serializes as centersn 1, uStartTime 100, uEndTime 200 and isTidLogin true, with no tid
    ''' element.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal tid As String, ByVal uStartTime As ULong, ByVal uEndTime As ULong, ByVal isTidLogin As Boolean)
        MyBase.New
        Me.centersn = centersn
        Me.tid = tid
        Me.uStartTime = uStartTime
        Me.uEndTime = uEndTime
        Me.isTidLogin = isTidLogin
    End Sub
End Class

''' <summary>
''' The operation name spells YuE with a capital E, while TaxiUpdateYueByTid uses Yue. XML names are
''' case-sensitive, so each spelling must be kept exactly as written.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiAddYuEByTidResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiAddYuEByTidResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As TaxiAddYuEByTidResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As TaxiAddYuEByTidResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Same single-result shape as the other response bodies; the result element shares the XML
''' namespace of the outer Body element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class TaxiAddYuEByTidResponseBody
    
    ''' <summary>
    ''' A missing result element deserializes to Nothing, because EmitDefaultValue false also lets
    ''' the sender omit it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TaxiAddYuEByTidResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaxiAddYuEByTidResult As String)
        MyBase.New
        Me.TaxiAddYuEByTidResult = TaxiAddYuEByTidResult
    End Sub
End Class

''' <summary>
''' Request message whose Body element is TaxiUpdateYueByTid, pairing it with
''' TaxiUpdateYueByTidResponse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiUpdateYueByTidRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiUpdateYueByTid", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As TaxiUpdateYueByTidRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As TaxiUpdateYueByTidRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class TaxiUpdateYueByTidRequestBody
    
    ''' <summary>
    ''' Wire order is centersn, tid, money, fixed by the Order values 0 to 2.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tid As String
    
    ''' <summary>
    ''' money is a Double, so decimal amounts travel as binary floating point; for example, 0.1 is
    ''' not held exactly. A money of 0 is still sent, because EmitDefaultValue is left at its
    ''' default here.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public money As Double
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Example: New TaxiUpdateYueByTidRequestBody(2, Nothing, 12.5) writes centersn 2, then money
    ''' 12.5, with no tid element.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal tid As String, ByVal money As Double)
        MyBase.New
        Me.centersn = centersn
        Me.tid = tid
        Me.money = money
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiUpdateYueByTidResponse
    
    ''' <summary>
    ''' Reply for TaxiUpdateYueByTid, read from the element whose name adds Response to the request
    ''' name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiUpdateYueByTidResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As TaxiUpdateYueByTidResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As TaxiUpdateYueByTidResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class TaxiUpdateYueByTidResponseBody
    
    ''' <summary>
    ''' Holds the whole reply as one string; any structure inside it is left to the caller to
    ''' interpret.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TaxiUpdateYueByTidResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaxiUpdateYueByTidResult As String)
        MyBase.New
        Me.TaxiUpdateYueByTidResult = TaxiUpdateYueByTidResult
    End Sub
End Class

''' <summary>
''' The element name TaxiQueryYueByUserId identifies this request on the wire, while its values live
''' in TaxiQueryYueByUserIdRequestBody.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiQueryYueByUserIdRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiQueryYueByUserId", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As TaxiQueryYueByUserIdRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As TaxiQueryYueByUserIdRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiQueryYueByUserIdResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiQueryYueByUserIdResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As TaxiQueryYueByUserIdResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As TaxiQueryYueByUserIdResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class TaxiQueryYueByUserIdResponseBody
    
    ''' <summary>
    ''' A Nothing result is omitted when sent and stays Nothing when the element is absent on
    ''' receipt.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TaxiQueryYueByUserIdResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaxiQueryYueByUserIdResult As String)
        MyBase.New
        Me.TaxiQueryYueByUserIdResult = TaxiQueryYueByUserIdResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiQueryJiFeiRecordRequest
    
    ''' <summary>
    ''' Request message whose Body element is named TaxiQueryJiFeiRecord.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiQueryJiFeiRecord", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As TaxiQueryJiFeiRecordRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As TaxiQueryJiFeiRecordRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class TaxiQueryJiFeiRecordRequestBody
    
    ''' <summary>
    ''' Wire order is centersn, tid, startTime, endTime, FeaType, matching the constructor's
    ''' parameter order.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public tid As String
    
    ''' <summary>
    ''' The time bounds here are Double, not the ULong used by the download bodies. Under Option
    ''' Strict On a ULong widens to these fields implicitly, but moving a Double back into a ULong
    ''' field needs an explicit conversion such as CULng.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public startTime As Double
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public endTime As Double
    
    ''' <summary>
    ''' FeaType is written even when it is 0, since no value-type member here sets EmitDefaultValue
    ''' false.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public FeaType As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Example: New TaxiQueryJiFeiRecordRequestBody(5, Nothing, 1.0, 2.0, 0) writes centersn 5,
    ''' startTime 1, endTime 2 and FeaType 0, with tid omitted.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal tid As String, ByVal startTime As Double, ByVal endTime As Double, ByVal FeaType As Integer)
        MyBase.New
        Me.centersn = centersn
        Me.tid = tid
        Me.startTime = startTime
        Me.endTime = endTime
        Me.FeaType = FeaType
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class TaxiQueryJiFeiRecordResponseBody
    
    ''' <summary>
    ''' The reply's result string, omitted when Nothing and left Nothing when the element is absent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TaxiQueryJiFeiRecordResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaxiQueryJiFeiRecordResult As String)
        MyBase.New
        Me.TaxiQueryJiFeiRecordResult = TaxiQueryJiFeiRecordResult
    End Sub
End Class

''' <summary>
''' Request message for TaxiQueryAckTotalLog; its Body element carries the operation name and no
''' Response suffix.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiQueryAckTotalLogRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiQueryAckTotalLog", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As TaxiQueryAckTotalLogRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As TaxiQueryAckTotalLogRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Has neither a tid nor a type selector, so only centersn and the Double range go on the wire, in
''' that order.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class TaxiQueryAckTotalLogRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public centersn As Integer
    
    ''' <summary>
    ''' Like the JiFei body, this body uses Double time bounds, so callers that hold ULong times
    ''' from the download operations convert them implicitly here.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public startTime As Double
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public endTime As Double
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies centersn and the two bounds without checking them.
    ''' </summary>
    Public Sub New(ByVal centersn As Integer, ByVal startTime As Double, ByVal endTime As Double)
        MyBase.New
        Me.centersn = centersn
        Me.startTime = startTime
        Me.endTime = endTime
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TaxiQueryAckTotalLogResponse
    
    ''' <summary>
    ''' Reply element TaxiQueryAckTotalLogResponse, in the same namespace as the request element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="TaxiQueryAckTotalLogResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
    Public Body As TaxiQueryAckTotalLogResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As TaxiQueryAckTotalLogResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
Public Class TaxiQueryAckTotalLogResponseBody
    
    ''' <summary>
    ''' The single string result; if the element is absent it stays Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public TaxiQueryAckTotalLogResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaxiQueryAckTotalLogResult As String)
        MyBase.New
        Me.TaxiQueryAckTotalLogResult = TaxiQueryAckTotalLogResult
    End Sub
End Class

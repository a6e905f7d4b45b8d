
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="EnumDriveLongTimeAlertOprMode", [Namespace]:="http://tempuri.org/")>  _
Public Enum EnumDriveLongTimeAlertOprMode
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    取消 = 0
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    查询 = 1
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    设置 = 2
End Enum

''' <summary>
''' The DataContract Name fixes the contract name apart from the VB identifier, so the type could be
''' renamed in code without changing the wire form, but its members could not. Values run without
''' gaps from 0 to 20, and a value of 6 travels as the text 到货, not as the number 6.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="EnumFiveDataState", [Namespace]:="http://tempuri.org/")>  _
Public Enum EnumFiveDataState
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    未出发 = 0
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    在途 = 1
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    签收 = 2
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    未知 = 3
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    所有状态 = 4
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    未签收状态 = 5
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    到货 = 6
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    卸货 = 7
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    拒绝签收 = 8
    
    ''' <summary>
    ''' Names can mix Latin and CJK characters. The serializer uses the identifier exactly as
    ''' written, so ERP正在处理 is sent with that spelling and letter case, and a reply must match it
    ''' exactly.
    ''' </summary>
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    ERP正在处理 = 9
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    ERP部分签收 = 10
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    ERP取消 = 11
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    未卸货状态 = 12
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    中转库车辆解绑 = 13
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    中转库卸货确认 = 14
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    中转库启运 = 15
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    港口车辆解绑 = 16
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    港口卸货确认 = 17
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    战略中转库车辆解绑 = 18
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    战略中转库卸货确认 = 19
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    战略中转库启运 = 20
End Enum

''' <summary>
''' Each member is one mode sent as a single value. The last member needs special escaping in Visual
''' Basic.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="EnumListenType", [Namespace]:="http://tempuri.org/")>  _
Public Enum EnumListenType
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    查询监听号码 = 0
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    设置监听号码 = 1
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    设置直接监听 = 2
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    直接通话 = 3
    ''' <summary>
    ''' Stop is a reserved word in Visual Basic, so the brackets escape it. The brackets are not
    ''' part of the name: the member is serialized as Stop and has the value 4.
    ''' </summary>
    <System.Runtime.Serialization.EnumMemberAttribute()> [Stop] = 4
End Enum

''' <summary>
''' Choosing PNG sends the string PNG. An Integer 4 obtained elsewhere must be cast to this enum
''' before it serializes as PNG.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="EnumMultiMediaEnCodeType2", [Namespace]:="http://tempuri.org/")>  _
Public Enum EnumMultiMediaEnCodeType2
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    无 = 0
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    JPEG = 1
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    GIF = 2
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    TIFF = 3
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    PNG = 4
End Enum

''' <summary>
''' A Visual Basic identifier cannot begin with a digit, so each name here starts with R. R640_480
''' is serialized as the text R640_480, so the R and the underscores are part of the contract.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="EnumPhotoResolution", [Namespace]:="http://tempuri.org/")>  _
Public Enum EnumPhotoResolution
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    无 = 0
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    R320_240 = 1
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    R640_480 = 2
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    R800_600 = 3
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    R1024_768 = 4
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    R176_144_QCIF = 5
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    R352_288_CIF = 6
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    R704_288_HALFD1 = 7
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    R704_576_D1 = 8
End Enum

''' <summary>
''' 无 has the value 0, which is the default for an unset field of this type. A request built without
''' assigning this field therefore sends 无.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="EnumQueryCommand", [Namespace]:="http://tempuri.org/")>  _
Public Enum EnumQueryCommand
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    无 = 0
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    GPRS定位间隔 = 1
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    GSM间隔 = 2
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    心跳间隔 = 3
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    指示灯状态 = 4
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    当前IP = 5
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    端口号 = 6
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    APN参数 = 7
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    超速报警值 = 8
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    GSM控制中心 = 9
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    是否压缩 = 10
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    版本号 = 11
End Enum

''' <summary>
''' The two states are 0 and 1, so an unset field of this type defaults to 唤醒 and is serialized
''' under that name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="EnumSleepMode", [Namespace]:="http://tempuri.org/")>  _
Public Enum EnumSleepMode
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    唤醒 = 0
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    休眠 = 1
End Enum

''' <summary>
''' 未知 is 0, so it is the default for an unset field of this type. 所有 comes last at 8, and any
''' member the service adds after it must be added here too, or replies that carry it will fail to
''' deserialize.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="EnumUserLoginMode", [Namespace]:="http://tempuri.org/")>  _
Public Enum EnumUserLoginMode
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    未知 = 0
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    安卓 = 1
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    苹果 = 2
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    微信 = 3
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    FLASH = 4
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    BS = 5
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    安卓中转库 = 6
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    苹果中转库 = 7
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    所有 = 8
End Enum

Imports WindowsControlLibrary.Voice

Namespace AndroidUdpClient
    ''' <summary>Command byte of an Android UDP frame (byte 4).</summary>
    Public Enum EnumAndroidUdpCmd As Byte
        终端上传定位信息 = 1
        定位信息上传应答 = 2
        上传定位信息到分组 = 3
        上传定位信息到用户 = 4
        上传多媒体信息 = 5
        上传多媒体信息到分组 = 6
        上传多媒体信息到分组应答 = 7
        上传多媒体信息到用户 = 8
        上传多媒体信息到用户应答 = 9
        终端登录 = 10
        终端登录应答 = 11
        开始分组音频 = 12
        结束分组音频 = 13
        开始分组视频 = 14
        结束分组视频 = 15
        语音呼叫 = 16
        语音呼叫应答 = 17
        通知司机有乘客叫车 = 18
        司机抢单 = 19
        司机抢单应答 = 20
        通知乘客抢单结果 = 21
        通知司机抢单结果 = 22
        通知司机乘客上车 = 23
        通知司机乘客上车应答 = 24
        通知司机订单结束并提示付款 = 25
        通知司机订单结束应答 = 26
        通知乘客订单结束并提示付款 = 27
        端口通知请求 = 28
        终端应答上次数据包 = 29
        测试指令1 = 30
        测试指令2 = 31
        测试指令3 = 32
        用户评价 = 33
        用户评价应答 = 34
        司机取消叫车 = 35
        司机取消叫车应答 = 36
        乘客取消叫车 = 37
        乘客取消叫车应答 = 38
        通知订单已取消 = 39
        数据转发 = 40
        数据转发应答 = 41
        转发数据转发 = 42
    End Enum

    ''' <summary>User type of an Android UDP frame (byte 5).</summary>
    Public Enum EnumClientUserType As Byte
        汇联乘客 = 1
        汇联出租车 = 2
    End Enum

    ''' <summary>
    ''' Kind of media as a one-byte value: 1 picture, 2 audio, 3 video.
    ''' </summary>
    Public Enum EnumMultiMediaType As Byte
        图片 = 1
        音频 = 2
        视频 = 3
    End Enum

    ''' <summary>Sent as an EnumTaxiCallAckResult, so it shares its values.</summary>
    Public Enum EnumCancelReason As Byte
        用户取消订单 = EnumTaxiCallAckResult.用户取消订单
        司机取消订单 = EnumTaxiCallAckResult.司机取消订单
    End Enum

    ''' <summary>
    ''' Only transparent transfer (1) is defined; VoiceServerHost's RecDataTrans handler relays the
    ''' whole frame to the addressee without looking at this type.
    ''' </summary>
    Public Enum EnumDataTransType As Byte
        透明传输 = 1
    End Enum
End Namespace

Namespace AndroidUdpClient.Packets
    ''' <summary>Protocol of a position report (ClassSendMsg.MyProtocolNo).</summary>
    Public Enum AckInfo
        ''' <summary>
        ''' AckInfo is declared without As, so its values are Integers, unlike the Byte enums of the
        ''' frame fields; its only member is 1.
        ''' </summary>
        RecIntervalPosition = 1
    End Enum
End Namespace

Namespace Voice
    ''' <summary>
    ''' Command byte of a voice frame (byte 1). A request from a terminal is n and its reply n + 128.
    ''' The English names are the voice box's names for the server's replies and share their values.
    ''' </summary>
    Public Enum EnumVoiceCmd As Byte
        登陆请求 = 1
        注销请求 = 2
        心跳包 = 3
        频道切换通知 = 4
        强插通话请求 = 5
        申请通话请求 = 6
        结束通话请求 = 7
        监听请求 = 9
        结束监听请求 = 10
        结束强插请求 = 11
        申请上传接车语音 = 12
        上传叫车语音 = 13
        结束上传接车语音请求 = 14
        司机抢单 = 21
        人工派单消息转发 = 22

        登陆确认 = 129
        注销 = 130
        心跳包确认 = 131
        频道切换通知确认 = 132
        强插通话确认 = 133
        申请通话确认 = 134
        结束通话确认 = 135
        '语音数据,终端上传与服务端转发同一命令
        通话确认 = 136
        监听确认 = 137
        结束监听确认 = 138
        结束强插确认 = 139
        申请上传叫车语音确认 = 140
        上传叫车语音确认 = 141
        结束上传接车语音确认 = 142
        叫车语音下发 = 143
        叫车语音下发结束 = 144
        强插通话通知 = 145
        双向抢单和东软中北天达通知 = 146
        非语音叫车下发 = 147
        人工处理语音下发确认 = 148
        司机抢单确认 = 149
        人工派单消息转发确认 = 150
        乘客取消订单 = 151

        'VoiceBoxService.vb
        VoiceCmdEndSendCallVoiceAck = 申请上传叫车语音确认
        VoiceCmdSendCallVoiceAck = 上传叫车语音确认
        VoiceCmdAgreeSendCallVoiceAck = 结束上传接车语音确认
        VoiceCmdCallComing = 160
        VoiceCmdReqSendCallVoiceAck = 161
        VoiceCmdPresetTariffAck = 162
        VoiceCmdDataBaseBackupAck = 163

        'Form2.vb
        ReqSendCallVoiceCodeID = 申请上传叫车语音确认
        ReqSendCallVoice = 上传叫车语音确认
        ReqEndCallVoice = 结束上传接车语音确认
        Login = 登陆确认
        LogOut = 注销
        HeartReq = 心跳包确认
        SendTelData = 164
    End Enum

    ''' <summary>Result byte of a voice frame sent by the server (byte 2).</summary>
    Public Enum EnumVoiceCmdResult As Byte
        失败 = 0
        成功 = 1
        成功_正在转发语音中 = 2
        失败_用户不存在 = 3
        失败_通道不存在 = 4
        失败_终端不存在 = 5
        失败_服务端出错 = 6
        失败_内存表未初始化 = 7
        失败_子内存表未初始化 = 8
        失败_频道内通话数量已满 = 9
        失败_您已在通话中 = 10
        失败_您已在监听中 = 11
        失败_当前有人在强插 = 12
        失败_您没有强插权限 = 13
        失败_您没有监听权限 = 14
        失败_通话内容为空 = 15
        失败_电话号码不能为空 = 16
        失败_叫车电话已禁止 = 17
        失败_叫车语音不存在 = 18
        失败_订单已被抢 = 19
        失败_乘客取消订单 = 20
    End Enum

    ''' <summary>
    ''' Source of a call or device type of a terminal, one byte in voice and UDP frames.
    ''' CTI (VoiceBoxService.vb) and PhoneApp (Form2.vb) are the voice box, whose uploads are forwarded as voice calls.
    ''' </summary>
    Public Enum EnumAccessDeviceType As Byte
        未定义 = 0
        司机手机 = 1
        转接器自动发送_语音 = 2
        移动苹果手机4S_语音下单 = 3
        大蓝点移动git1 = 4
        大蓝点平板 = 5
        转接器自动发送_GPS = 6
        其他手动上传2 = 7
        交班表 = 8
        单呼 = 9
        地面端 = 10
        离线数据 = 11
        中科软安卓客户端 = 12
        中科软IOS客户端 = 13
        未知 = 255

        CTI = 司机手机
        PhoneApp = 司机手机
    End Enum

    ''' <summary>Result of a taxi call or of an answer to it; one byte in UDP replies. 未知_失败 is a call not yet answered.</summary>
    Public Enum EnumTaxiCallAckResult As Byte
        未知_失败 = 0
        已应答_成功确认 = 1
        失败_订单已被抢 = 2
        失败_未找到司机信息 = 3
        失败_未找到企业信息 = 4
        失败_未找到订单 = 5
        失败_未找到对应车辆 = 6
        失败_订单已失效 = 7
        失败_更新失败 = 8
        失败_已禁用 = 9
        失败_未知失败 = 10
        叫车电话已禁止 = 11
        当地无服务 = 12
        超时无应答 = 13
        无服务_超时无应答 = 14
        用户取消订单 = 15
        司机取消订单 = 16
        系统服务失败 = 17
    End Enum

    ''' <summary>Same values as EnumTaxiCallAckResult.未知_失败 and 已应答_成功确认.</summary>
    Public Enum EnumIsAcked As Byte
        未应答 = EnumTaxiCallAckResult.未知_失败
        已应答 = EnumTaxiCallAckResult.已应答_成功确认
    End Enum

    Public Enum EnumIsValideGps As Byte
        无数据 = 0
        无效 = 1
        高精度 = 2
    End Enum

    Public Enum EnumIsPowerOn As Byte
        熄火 = 0
        点火 = 1
    End Enum

    ''' <summary>Load state of a taxi: 反转 is free for hire.</summary>
    Public Enum EnumLoadOnState As Byte
        反转 = 0
        正转 = 1
    End Enum

    Public Enum EnumTerminalLoginMode
        未登录 = 0
        终端鉴权登录 = 1
    End Enum

    ''' <summary>State written in place of a call index.</summary>
    Public Enum EnumTaxiCallStateIndex As Integer
        当地无服务 = -2
    End Enum

    Public Enum EnumTaxiCallType As Byte
        即时叫车 = 0
        预约叫车 = 1
    End Enum

    Public Enum EnumReviewStatus
        未审核 = 0
        审核通过 = 1
    End Enum

    Public Enum EnumDatabaseOprState
        添加 = 1
    End Enum

    Public Enum EnumTaxiPayMode As Byte
        现金 = 0
    End Enum

    ''' <summary>Rating of a trip.</summary>
    Public Enum EnumPingJiaQi As Byte
        未评价 = 0
        满意 = 1
    End Enum
End Namespace

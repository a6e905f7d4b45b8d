Namespace BaiduApi

    ''' <summary>The audio format named in the recognition request (Baidu's format field).</summary>
    Public Enum EnumBaiduVoiceFormat
        pcm
        wav
    End Enum

    ''' <summary>The sample rate named in the recognition request; the service file and the form name 8 kHz each in its own way.</summary>
    Public Enum EnumBaiduVoiceSampleRate As Integer
        Rate8K = 8000
        _8K = 8000
    End Enum

    ''' <summary>The recognition service's err_no codes; the names are the error text shown.</summary>
    Public Enum EnumVoiceErrMsg As Integer
        输入参数不正确 = 3300
        音频质量过差 = 3301
        鉴权失败 = 3302
        语音服务器后端问题 = 3303
        用户的请求QPS超限 = 3304
        用户的日pv超限 = 3305
        语音服务器后端识别出错 = 3307
        音频过长 = 3308
        音频数据问题 = 3309
        输入的音频文件过大 = 3310
        采样率rate参数不在选项里 = 3311
        音频格式format参数不在选项里 = 3312
    End Enum

End Namespace

' Stand-in for the voice-box system's server library (VoiceBoxSystem): the board-mode kinds of
' CmdVoiceAdv. The values are the stand-in's own; the real server's are not known.
Namespace VoiceModel

    Public Enum AdvType
        主板功能下载 = 1
        工控机远程升级模式切换 = 2
        工控机恢复默认设置 = 3
    End Enum

End Namespace

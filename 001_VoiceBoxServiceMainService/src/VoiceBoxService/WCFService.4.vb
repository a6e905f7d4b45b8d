Imports VoiceBoxService.MainService
Namespace Global.VoiceBoxService
    Partial Public Class WCFService
        Implements IMainService

        ''' <summary>
        ''' The raw tidList of the last CmdVoiceAdv 主板功能下载 request whose advProperty is SOS-n
        ''' or CH-n. Shared, because each call gets its own WCFService instance.
        ''' </summary>
        Public Shared SendMultiSOSTidList As String
        Public Shared SendMultiCHTidList As String

    End Class
End Namespace

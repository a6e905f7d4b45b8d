Imports VoiceBoxService.MainService
Imports WindowsControlLibrary
Namespace Global.VoiceBoxService
Public Class ClassIniManager
    Dim iniOpr As ClassIniOpr
    Sub New(ByVal pName As String)
        iniOpr = New ClassIniOpr(pName)
        iniOpr.InitIniFile(GetType(EnumINI))
    End Sub

    Public Function ReadIniValue(ByVal inisec As EnumINI) As String
        Dim sIniTitle As String = GetIniSectionName(inisec)
        Return iniOpr.ReadINI(sIniTitle, Nothing)
    End Function

    ''' <summary>
    ''' This uses the same name lookup as ReadIniValue, so a written value is read back by the same
    ''' setting.
    ''' </summary>
    Public Function WriteIni(ByVal inisec As EnumINI, ByVal pvalue As String) As Long
        Return iniOpr.WriteINI(GetIniSectionName(inisec), pvalue)
    End Function

    Public Function GetIniDftValue(ByVal inisec As EnumINI) As String
        Return System.Enum.Parse(GetType(EnumINI), inisec)
    End Function

    Public Function GetIniSectionName(ByVal iniSec As EnumINI) As String
        Return System.Enum.GetName(GetType(EnumINI), iniSec)
    End Function

    ''' <summary>
    ''' Member names are used as INI section names, so renaming a member loses values already saved
    ''' under the old name.
    ''' </summary>
    Enum EnumINI
        ServerPort
        serverIp
        customerID
        '百度语音合成api-key
        baiDuVoiceApiKey
        '百度语音合成secret-key
        baiDuVoiceSecretKey
        '语音按钮按下时播放操作指引
        tipFile
    End Enum
End Class
End Namespace

' Stand-in for the voice-box system's server library (VoiceBoxSystem), which commands the
' voice-box terminals and is not part of this repository. Only what WCFService calls is here:
' the status and language texts, the unlock filter over the terminals it keeps, the web root
' and the request traces written under it.
Imports VoiceBoxSystem.DAO

Namespace CommonLib

    Public Class Tip
        Public Const OK As String = "OK"
    End Class

    ''' <summary>
    ''' Texts in the server's language. The stand-in speaks Chinese, where a key is its own text.
    ''' </summary>
    Public Class LangCommon
        Public Const CancelAlert As String = "取消报警"
        Public Const PCControl As String = "工控机升降控制"
        Public Const PCSwitchControl As String = "工控机开关机控制"
        Public Const Reset As String = "复位"
        Public Const UnlockControl As String = "解锁控制"
        Public Const BroadcastChannel As String = "广播频道设置"

        Public Shared Function KeyLang(key As String) As String
            Return key
        End Function
    End Class

    Public Class OperateLangCommon
        Public Const Listen As String = "监听"
        Public Const AlertSet As String = "报警设置"

        ''' <summary>
        ''' The kept terminals named in tidList (comma-separated), or all kept terminals when
        ''' tidList is Nothing. leavelIgnore True ignores the lock state; False leaves locked
        ''' terminals out. cmdSrc and oaContant are not used by the stand-in.
        ''' </summary>
        Public Shared Function GetVoiceBoxWithUnLockTidList(Optional cmdSrc As EnumUserLoginMode = EnumUserLoginMode.未知, Optional tidList As String = Nothing,
                                                            Optional oaContant As Integer = 0, Optional leavelIgnore As Boolean = True) As List(Of String)
            Dim tids = If(tidList Is Nothing, VoiceBoxCache.Terminals.Keys.ToList(), tidList.Split(","c).Select(Function(t) t.Trim()).ToList())
            Return tids.Where(Function(t) VoiceBoxCache.Terminals.ContainsKey(t) AndAlso (leavelIgnore OrElse Not VoiceBoxCache.Terminals(t).IsLocked)).ToList()
        End Function
    End Class

    Public Class AppConfig
        ''' <summary>
        ''' Folder of the stand-in's data: Terminals.txt, Commands.log and the request traces.
        ''' </summary>
        Public Shared WebRoot As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "VoiceBoxSystem/")
    End Class

    ''' <summary>
    ''' Request traces: one file per folder and phone number (or per day without one).
    ''' </summary>
    Public Class Trace
        Private Shared traceFile As String

        Public Shared Sub SetTraceName(folder As String, Optional phoneNo As String = Nothing)
            IO.Directory.CreateDirectory(folder)
            traceFile = folder & If(String.IsNullOrEmpty(phoneNo), Now.ToString("yyyyMMdd"), phoneNo) & ".log"
        End Sub

        Public Shared Sub WriteWebRequest(csn As Integer, tidList As String, opName As String)
            IO.File.AppendAllText(traceFile, Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & opName & " csn=" & csn & " tidList=" & tidList & vbCrLf)
        End Sub
    End Class

End Namespace

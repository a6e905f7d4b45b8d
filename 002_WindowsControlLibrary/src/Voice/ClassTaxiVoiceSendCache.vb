Namespace Voice
    ''' <summary>
    ''' Broadcast frames that wait for the terminal's confirmation, by command and terminal ID. A channel adds
    ''' each frame it broadcasts; the manager removes it when the terminal confirms.
    ''' </summary>
    Public Class ClassTaxiVoiceSendCache
        Private cacheHash As Hashtable = Hashtable.Synchronized(New Hashtable)
        Private isWriteLog As Boolean

        Public Sub New(ByVal isWriteLog As Boolean)
            Me.isWriteLog = isWriteLog
        End Sub

        Public Sub Add(ByVal cmd As EnumVoiceCmd, ByVal tid As String, ByVal data As Byte())
            cacheHash(GetKey(cmd, tid)) = data
        End Sub

        Public Sub Remove(ByVal cmd As EnumVoiceCmd, ByVal tid As String)
            cacheHash.Remove(GetKey(cmd, tid))
            If isWriteLog Then
                My.Application.Log.WriteEntry(String.Format("确认移除缓存,cmd:{0},tid:{1},剩余:{2}", cmd, tid, cacheHash.Count))
            End If
        End Sub

        Private Function GetKey(ByVal cmd As EnumVoiceCmd, ByVal tid As String) As String
            Return CByte(cmd) & "," & tid
        End Function
    End Class
End Namespace

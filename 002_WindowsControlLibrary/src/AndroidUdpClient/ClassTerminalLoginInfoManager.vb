Namespace Voice
    ''' <summary>
    ''' 终端登录管理: the app terminals that logged in or sent a position, by terminal ID, with the
    ''' address each last sent from. Kept in memory only.
    ''' </summary>
    Public Class ClassTerminalLoginInfoManager

        Private terminalHash As Hashtable = Hashtable.Synchronized(New Hashtable)

        Public Function GetTerminalCount() As Integer
            Return terminalHash.Count
        End Function

        Public Function GetTerminalList() As List(Of ClassTerminalLoginInfo)
            SyncLock terminalHash.SyncRoot
                Return terminalHash.Values.Cast(Of ClassTerminalLoginInfo)().ToList()
            End SyncLock
        End Function

        Public Function IsContainsTerminal(ByVal tid As String) As ClassTerminalLoginInfo
            Return CType(terminalHash(tid), ClassTerminalLoginInfo)
        End Function

        ''' <summary>
        ''' Registers the terminal or moves it to the address it sent from.
        ''' </summary>
        Public Sub UpDateVehicle(ByVal tid As String, ByVal ip As String, ByVal port As Integer, ByVal tag As Object, ByVal isValideGps As EnumIsValideGps, ByVal loginMode As EnumTerminalLoginMode, ByVal lng As Double, ByVal lat As Double, ByVal angle As Integer)
            Try
                SyncLock terminalHash.SyncRoot
                    Dim tli As ClassTerminalLoginInfo = CType(terminalHash(tid), ClassTerminalLoginInfo)
                    If tli Is Nothing Then
                        tli = New ClassTerminalLoginInfo With {.terminalID = tid}
                        terminalHash.Add(tid, tli)
                    End If
                    tli.tIP = ip
                    tli.tPort = port
                End SyncLock
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassTerminalLoginInfoManager_UpDateVehicle")
            End Try
        End Sub
    End Class
End Namespace

Imports System.Data.SqlClient

Namespace Voice
    ''' <summary>
    ''' 注册的司机和用户（表TaxiCallUserinfo），Init后按电话保存在内存中
    ''' </summary>
    Public Class ClassTaxiCallUserinfoManager
        ''' <summary>
        ''' Replaced as a whole by Init rather than edited; the synchronized wrapper lets
        ''' GetDriverInfoByPhone read while another thread reloads.
        ''' </summary>
        Private userHash As Hashtable = Hashtable.Synchronized(New Hashtable)

        Public Sub Init(ByVal dbStr As String)
            Try
                ' Built aside and swapped in at the end, so readers never see a half-loaded table
                ' and a failed reload keeps the previous one.
                Dim tmpHash As Hashtable = Hashtable.Synchronized(New Hashtable)
                Using conn As New SqlConnection(dbStr)
                    conn.Open()
                    Using cmd As New SqlCommand("SELECT phone, companyID, reviewStatus FROM TaxiCallUserinfo", conn)
                        Using dr As SqlDataReader = cmd.ExecuteReader()
                            While dr.Read()
                                Dim tcu As New ClassTaxiCallUserinfo
                                With tcu
                                    .phone = dr("phone").ToString()
                                    .companyID = dr("companyID").ToString()
                                    .reviewStatus = CInt(dr("reviewStatus"))
                                End With
                                ' Indexer assignment instead of Add: a duplicate phone overwrites
                                ' the earlier entry, so the last row read wins.
                                tmpHash(tcu.phone) = tcu
                            End While
                        End Using
                    End Using
                End Using
                userHash = tmpHash
                My.Application.Log.WriteEntry(String.Format("读取注册用户{0}个", tmpHash.Count))
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassTaxiCallUserinfoManager Init")
            End Try
        End Sub

        Public Function GetDriverInfoByPhone(ByVal phone As String) As ClassTaxiCallUserinfo
            ' A Nothing key would make the Hashtable indexer throw; an unknown phone simply
            ' returns Nothing.
            If phone Is Nothing Then
                Return Nothing
            End If
            Return userHash(phone)
        End Function
    End Class
End Namespace

Imports System.Data.SqlClient

Namespace Voice
    ''' <summary>
    ''' 叫车信息（表TaxiCallMsg）
    ''' </summary>
    Public Class ClassTaxiCallMsgManager
        ''' <summary>
        ''' Several rows can share callID and callPhone; ordering newest first and reading only the
        ''' first row makes the lookup return the latest call.
        ''' </summary>
        Private Const selectSql As String = "SELECT sn, callPhone, depAddr, destAddr, depLng, depLat, destLng, destLat, callSrc, callType, callDate, callContent, oprState, isAcked, companyID, personCount, yuYueDate, xiaoFei, navDistance, ackVno, callID FROM TaxiCallMsg WHERE callID = @callID AND callPhone = @callPhone ORDER BY callDate DESC"

        ''' <summary>
        ''' 按叫车索引和叫车电话取最近的一条叫车信息，没有则返回Nothing
        ''' </summary>
        Public Function GetClassByCallIDCallPhone(ByVal conn As SqlConnection, ByVal callID As UShort, ByVal callPhone As String) As ClassTaxiCallMsg
            ' The caller owns conn and must have opened it; this overload neither opens nor closes
            ' it. Any failure, including a NULL in a numeric column, is logged and yields Nothing,
            ' the same as no match.
            Try
                Using cmd As New SqlCommand(selectSql, conn)
                    ' CInt widens the UShort so the parameter is sent as a signed int.
                    cmd.Parameters.AddWithValue("@callID", CInt(callID))
                    cmd.Parameters.AddWithValue("@callPhone", callPhone)
                    Using dr As SqlDataReader = cmd.ExecuteReader()
                        If dr.Read() Then
                            Return ReadTaxiCallMsg(dr)
                        End If
                    End Using
                End Using
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassTaxiCallMsgManager GetClassByCallIDCallPhone")
            End Try
            Return Nothing
        End Function

        ''' <summary>
        ''' Opens a fresh connection per call and closes it on leaving the Using; query errors are
        ''' already caught in the other overload, so this Catch mainly sees failures to open.
        ''' </summary>
        Public Function GetClassByCallIDCallPhone(ByVal dbStr As String, ByVal callID As UInt16, ByVal callPhone As String) As ClassTaxiCallMsg
            Try
                Using conn As New SqlConnection(dbStr)
                    conn.Open()
                    Return GetClassByCallIDCallPhone(conn, callID, callPhone)
                End Using
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassTaxiCallMsgManager GetClassByCallIDCallPhone")
            End Try
            Return Nothing
        End Function

        ''' <summary>
        ''' 写入叫车索引（或状态，如-2当地无服务）和出发地，返回影响的行数
        ''' </summary>
        Public Function Update(ByVal dbStr As String, ByVal callID As Integer, ByVal sn As Integer, ByVal depAddr As String) As Integer
            ' callID here is a plain Integer so status values such as -2 can be stored; the result
            ' is the affected row count, 0 when no row has that sn or on error.
            Try
                Using conn As New SqlConnection(dbStr)
                    conn.Open()
                    Using cmd As New SqlCommand("UPDATE TaxiCallMsg SET callID = @callID, depAddr = @depAddr WHERE sn = @sn", conn)
                        cmd.Parameters.AddWithValue("@callID", callID)
                        cmd.Parameters.AddWithValue("@depAddr", depAddr)
                        cmd.Parameters.AddWithValue("@sn", sn)
                        Return cmd.ExecuteNonQuery()
                    End Using
                End Using
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassTaxiCallMsgManager Update")
            End Try
            Return 0
        End Function

        ''' <summary>
        ''' Reads columns by name, so it depends on selectSql listing them. Text columns turn DBNull
        ''' into an empty string via ToString, while numeric and date conversions throw on DBNull
        ''' and abort the whole lookup.
        ''' </summary>
        Private Function ReadTaxiCallMsg(ByVal dr As SqlDataReader) As ClassTaxiCallMsg
            Dim tcm As New ClassTaxiCallMsg
            With tcm
                .sn = CInt(dr("sn"))
                .callPhone = dr("callPhone").ToString()
                .depAddr = dr("depAddr").ToString()
                .destAddr = dr("destAddr").ToString()
                .depLng = CDbl(dr("depLng"))
                .depLat = CDbl(dr("depLat"))
                .destLng = CDbl(dr("destLng"))
                .destLat = CDbl(dr("destLat"))
                ' Enum properties take the Integer by implicit conversion; an unknown number is
                ' kept as an unnamed enum value rather than rejected.
                .callSrc = CInt(dr("callSrc"))
                .callType = CInt(dr("callType"))
                .callDate = CDate(dr("callDate"))
                .callContent = dr("callContent").ToString()
                .oprState = CInt(dr("oprState"))
                .isAcked = CInt(dr("isAcked"))
                .companyID = dr("companyID").ToString()
                ' personCount and xiaoFei are Byte, so a stored value such as 300 overflows on
                ' assignment and the lookup returns Nothing.
                .personCount = CInt(dr("personCount"))
                .yuYueDate = CDate(dr("yuYueDate"))
                .xiaoFei = CInt(dr("xiaoFei"))
                .navDistance = CDec(dr("navDistance"))
                .ackVno = dr("ackVno").ToString()
                .callID = CInt(dr("callID"))
            End With
            Return tcm
        End Function
    End Class
End Namespace

Imports System.Data.SqlClient

Namespace Voice
    ''' <summary>
    ''' 营运记录（表TaxiRunningInfo）
    ''' </summary>
    Public Class ClassTaxiRunningInfoManager
        ''' <summary>
        ''' Opens its own connection, writes every property of info, pingJia included, and returns 1
        ''' for the new row or 0 after logging a failure; Update can change pingJia later.
        ''' </summary>
        Public Function Insert(ByVal dbStr As String, ByVal info As ClassTaxiRunningInfo) As Integer
            Try
                Using conn As New SqlConnection(dbStr)
                    conn.Open()
                    ' The 23 columns pair with the VALUES placeholders by position, so adding a
                    ' column means adding it in both lists at the same place; the Add calls below
                    ' bind by name and their order does not matter.
                    Using cmd As New SqlCommand("INSERT INTO TaxiRunningInfo (beginDate, endDate, createDate, startAddr, endAddr, vehicleNo, terminalID, yingYunZheng, zhiGeZheng, startLat, startLng, endLat, endLng, countDistance, tradeFei, currentCarNumber, extendFei, loadOffDistance, tradeType, weiTimeSecond, dianZhaoID, yingYunID, pingJia) VALUES (@beginDate, @endDate, @createDate, @startAddr, @endAddr, @vehicleNo, @terminalID, @yingYunZheng, @zhiGeZheng, @startLat, @startLng, @endLat, @endLng, @countDistance, @tradeFei, @currentCarNumber, @extendFei, @loadOffDistance, @tradeType, @weiTimeSecond, @dianZhaoID, @yingYunID, @pingJia)", conn)
                        With cmd.Parameters
                            .AddWithValue("@beginDate", info.beginDate)
                            .AddWithValue("@endDate", info.endDate)
                            .AddWithValue("@createDate", info.createDate)
                            .AddWithValue("@startAddr", info.startAddr)
                            .AddWithValue("@endAddr", info.endAddr)
                            .AddWithValue("@vehicleNo", info.vehicleNo)
                            .AddWithValue("@terminalID", info.terminalID)
                            .AddWithValue("@yingYunZheng", info.yingYunZheng)
                            .AddWithValue("@zhiGeZheng", info.zhiGeZheng)
                            .AddWithValue("@startLat", info.startLat)
                            .AddWithValue("@startLng", info.startLng)
                            .AddWithValue("@endLat", info.endLat)
                            .AddWithValue("@endLng", info.endLng)
                            .AddWithValue("@countDistance", info.countDistance)
                            .AddWithValue("@tradeFei", info.tradeFei)
                            .AddWithValue("@currentCarNumber", info.currentCarNumber)
                            .AddWithValue("@extendFei", info.extendFei)
                            .AddWithValue("@loadOffDistance", info.loadOffDistance)
                            ' Enums are passed as their Integer values.
                            .AddWithValue("@tradeType", CInt(info.tradeType))
                            .AddWithValue("@weiTimeSecond", info.weiTimeSecond)
                            .AddWithValue("@dianZhaoID", info.dianZhaoID)
                            ' UInt32 is widened to Long so the parameter is a signed bigint
                            ' holding every unsigned value.
                            .AddWithValue("@yingYunID", CLng(info.yingYunID))
                            .AddWithValue("@pingJia", CInt(info.pingJia))
                        End With
                        Return cmd.ExecuteNonQuery()
                    End Using
                End Using
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassTaxiRunningInfoManager Insert")
            End Try
            Return 0
        End Function

        ''' <summary>
        ''' 写入乘客评价：该车（vsn）在callDate到endDate之间为该企业、该电话、该叫车索引的营运记录。返回影响的行数
        ''' </summary>
        Public Function Update(ByVal dbStr As String, ByVal callIndex As UInt32, ByVal callPhone As String, ByVal callDate As DateTime, ByVal endDate As DateTime, ByVal companyId As String, ByVal vsn As UInt32, ByVal pingJia As EnumPingJiaQi) As Integer
            ' Sets the rating on every record matching call index, passenger phone (zhiGeZheng),
            ' company (yingYunZheng) and vehicle serial (yingYunID) whose createDate falls in the
            ' window; more than one row can change. Returns the count, 0 when nothing matches or
            ' on error.
            Try
                Using conn As New SqlConnection(dbStr)
                    conn.Open()
                    ' All six conditions must hold; a mismatch in any one, such as a phone stored
                    ' in a different format, leaves the count at 0.
                    Using cmd As New SqlCommand("UPDATE TaxiRunningInfo SET pingJia = @pingJia WHERE dianZhaoID = @dianZhaoID AND zhiGeZheng = @zhiGeZheng AND yingYunZheng = @yingYunZheng AND yingYunID = @yingYunID AND createDate >= @callDate AND createDate <= @endDate", conn)
                        With cmd.Parameters
                            .AddWithValue("@pingJia", CInt(pingJia))
                            ' callIndex and vsn are UInt32 and widened to Long for the same reason
                            ' as in Insert.
                            .AddWithValue("@dianZhaoID", CLng(callIndex))
                            .AddWithValue("@zhiGeZheng", callPhone)
                            .AddWithValue("@yingYunZheng", companyId)
                            .AddWithValue("@yingYunID", CLng(vsn))
                            ' Both bounds are inclusive: with callDate 10:00 and endDate 10:30, a
                            ' record created at exactly 10:30 is rated, one at 10:31 is not, and
                            ' one created before the call is never touched.
                            .AddWithValue("@callDate", callDate)
                            .AddWithValue("@endDate", endDate)
                        End With
                        Return cmd.ExecuteNonQuery()
                    End Using
                End Using
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassTaxiRunningInfoManager Update")
            End Try
            Return 0
        End Function
    End Class
End Namespace

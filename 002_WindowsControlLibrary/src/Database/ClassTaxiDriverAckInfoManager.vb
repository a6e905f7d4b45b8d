Imports System.Data.SqlClient

Namespace Voice
    ''' <summary>
    ''' 司机应答记录（表TaxiDriverAckInfo）
    ''' </summary>
    Public Class ClassTaxiDriverAckInfoManager
        ''' <summary>
        ''' Uses the caller's open connection without closing it, so several statements can share
        ''' one; returns 1 for the inserted row, or 0 after logging an error.
        ''' </summary>
        Public Function Insert(ByVal conn As SqlConnection, ByVal info As ClassTaxiDriverAckInfo) As Integer
            Try
                Using cmd As New SqlCommand("INSERT INTO TaxiDriverAckInfo (ackDriverPhone, ackTid, ackVno, callId, companyID, createDate, callPhoneNum, callSrc, ackLat, ackLng) VALUES (@ackDriverPhone, @ackTid, @ackVno, @callId, @companyID, @createDate, @callPhoneNum, @callSrc, @ackLat, @ackLng)", conn)
                    With cmd.Parameters
                        .AddWithValue("@ackDriverPhone", info.ackDriverPhone)
                        .AddWithValue("@ackTid", info.ackTid)
                        .AddWithValue("@ackVno", info.ackVno)
                        ' UShort and the enum are widened to Integer so their parameters go out as
                        ' signed int values.
                        .AddWithValue("@callId", CInt(info.callId))
                        .AddWithValue("@companyID", info.companyID)
                        ' createDate is stored exactly as set on info; nothing here fills in the
                        ' current time.
                        .AddWithValue("@createDate", info.createDate)
                        .AddWithValue("@callPhoneNum", info.callPhoneNum)
                        .AddWithValue("@callSrc", CInt(info.callSrc))
                        ' Coordinates are Decimal here, unlike the Double ones in
                        ' ClassTaxiCallMsg, so the parameters are sent as decimal.
                        .AddWithValue("@ackLat", info.ackLat)
                        .AddWithValue("@ackLng", info.ackLng)
                    End With
                    Return cmd.ExecuteNonQuery()
                End Using
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassTaxiDriverAckInfoManager Insert")
            End Try
            Return 0
        End Function
    End Class
End Namespace

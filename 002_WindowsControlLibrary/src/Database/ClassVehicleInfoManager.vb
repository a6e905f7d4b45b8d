Imports System.Data.SqlClient

Namespace Voice
    ''' <summary>
    ''' 车辆信息（表VehicleInfo）
    ''' </summary>
    Public Class ClassVehicleInfoManager
        ''' <summary>
        ''' 按终端号取车辆，没有则返回Nothing
        ''' </summary>
        Public Function GetVehicleInfoByTid(ByVal tid As String, ByVal dbStr As String, ByVal b1 As Boolean, ByVal b2 As Boolean, ByVal i As Integer) As ClassVehicleInfo
            ' b1, b2 and i are not used; the lookup is by TId alone and opens a new connection per
            ' call.
            Return GetVehicleInfo("TId", tid, dbStr)
        End Function

        ''' <summary>
        ''' 按车牌号取车辆，没有则返回Nothing
        ''' </summary>
        Public Function GetVehicleInfoByVno(ByVal vno As String, ByVal dbStr As String, ByVal b1 As Boolean, ByVal b2 As Boolean, ByVal i As Integer) As ClassVehicleInfo
            ' Same as the lookup by terminal, matching the VehicleNO column instead; the extra
            ' arguments are ignored.
            Return GetVehicleInfo("VehicleNO", vno, dbStr)
        End Function

        ''' <summary>
        ''' column is joined into the command text, so it must be an actual VehicleInfo column name;
        ''' both callers pass fixed names, and only value travels as a parameter.
        ''' </summary>
        Private Function GetVehicleInfo(ByVal column As String, ByVal value As String, ByVal dbStr As String) As ClassVehicleInfo
            Try
                Using conn As New SqlConnection(dbStr)
                    conn.Open()
                    Using cmd As New SqlCommand("SELECT Vsn, VehicleNO, TId, OwnerMobileTelephone FROM VehicleInfo WHERE " & column & " = @value", conn)
                        cmd.Parameters.AddWithValue("@value", value)
                        Using dr As SqlDataReader = cmd.ExecuteReader()
                            ' Only the first row is read, and with no ORDER BY which row comes
                            ' first among duplicates is up to the database.
                            If dr.Read() Then
                                Dim vi As New ClassVehicleInfo
                                With vi
                                    ' A NULL Vsn makes CInt throw; the error is logged and Nothing
                                    ' returned, indistinguishable from no match.
                                    .Vsn = CInt(dr("Vsn"))
                                    .VehicleNO = dr("VehicleNO").ToString()
                                    .TId = dr("TId").ToString()
                                    .OwnerMobileTelephone = dr("OwnerMobileTelephone").ToString()
                                End With
                                Return vi
                            End If
                        End Using
                    End Using
                End Using
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassVehicleInfoManager GetVehicleInfo")
            End Try
            Return Nothing
        End Function
    End Class
End Namespace

Imports System.Data.SqlClient

Namespace Voice
    ''' <summary>
    ''' 车辆的历史定位（表PlanetData）
    ''' </summary>
    Public Class ClassPlanetDataManager
        ''' <summary>
        ''' 车辆（vsn）在startTime到endTime之间的定位，按时间排序
        ''' </summary>
        Public Function GetPlanetDataByVehicleSn(ByVal vsn As UInt32, ByVal dbStr As String, ByVal startTime As DateTime, ByVal endTime As DateTime, ByVal s As String, ByVal b1 As Boolean, ByVal b2 As Boolean, ByVal b3 As Boolean) As List(Of ClassSendMsg)
            ' The list is created before the Try. If a failure happens partway through reading,
            ' the rows already added are still returned, and no rows or a failure at the start
            ' gives an empty list.
            Dim smList As New List(Of ClassSendMsg)
            Try
                Using conn As New SqlConnection(dbStr)
                    conn.Open()
                    ' Both time bounds are inclusive, and ORDER BY MyRecDate returns the points in
                    ' driving order, which the track filters and GetDistanceFromSmList depend on.
                    Using cmd As New SqlCommand("SELECT MyTerminalID, MyRecDate, MyRecLongtitude, MyRecLatitude, MyRecSpeed, MyRecAngel, IsValideGpsInfo FROM PlanetData WHERE Vsn = @Vsn AND MyRecDate >= @startTime AND MyRecDate <= @endTime ORDER BY MyRecDate", conn)
                        With cmd.Parameters
                            ' The UInt32 is widened to Long, so the parameter binds as a signed
                            ' 64-bit number that can hold every vehicle serial number.
                            .AddWithValue("@Vsn", CLng(vsn))
                            .AddWithValue("@startTime", startTime)
                            .AddWithValue("@endTime", endTime)
                        End With
                        Using dr As SqlDataReader = cmd.ExecuteReader()
                            While dr.Read()
                                Dim sm As New ClassSendMsg
                                With sm
                                    .MyTerminalID = dr("MyTerminalID").ToString()
                                    .MyRecDate = CDate(dr("MyRecDate"))
                                    .MyRecLongtitude = CDbl(dr("MyRecLongtitude"))
                                    .MyRecLatitude = CDbl(dr("MyRecLatitude"))
                                    ' Speed and heading are read with CInt and then stored into
                                    ' the Byte and Int16 properties. A stored value outside those
                                    ' ranges makes the assignment throw, which ends the loop in
                                    ' the Catch.
                                    .MyRecSpeed = CInt(dr("MyRecSpeed"))
                                    .MyRecAngel = CInt(dr("MyRecAngel"))
                                    .IsValideGpsInfo = CInt(dr("IsValideGpsInfo"))
                                End With
                                smList.Add(sm)
                            End While
                        End Using
                    End Using
                End Using
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassPlanetDataManager GetPlanetDataByVehicleSn")
            End Try
            Return smList
        End Function
    End Class
End Namespace

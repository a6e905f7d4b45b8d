Imports System.Data.SqlClient

Namespace Voice
    ''' <summary>
    ''' 历史线路（表HistoryRoadInfo）
    ''' </summary>
    Public Class ClassHistoryRoadInfoManager
        ''' <summary>
        ''' A record is found only when roadName, terminalid and vehicleno all match. The method
        ''' returns the first row the reader yields, or Nothing when no row matches or any step
        ''' fails.
        ''' </summary>
        Public Function GetClassByRoadNameTidVehicleno(ByVal dbStr As String, ByVal roadName As String, ByVal terminalid As String, ByVal vehicleno As String) As ClassHistoryRoadInfo
            Try
                Using conn As New SqlConnection(dbStr)
                    conn.Open()
                    ' The values go in as parameters, not as part of the SQL text, so quotes in a
                    ' vehicle number or phone number cannot change the statement.
                    Using cmd As New SqlCommand("SELECT createDate, startDate, endDate, departure, destination, distance, duration, roadName, roadPoints, terminalid, vehicleno, details, send_Company FROM HistoryRoadInfo WHERE roadName = @roadName AND terminalid = @terminalid AND vehicleno = @vehicleno", conn)
                        With cmd.Parameters
                            .AddWithValue("@roadName", roadName)
                            .AddWithValue("@terminalid", terminalid)
                            .AddWithValue("@vehicleno", vehicleno)
                        End With
                        ' The reader, command and connection are all closed by their Using blocks,
                        ' including on the early Return inside them.
                        Using dr As SqlDataReader = cmd.ExecuteReader()
                            If dr.Read() Then
                                Dim hri As New ClassHistoryRoadInfo
                                With hri
                                    ' A NULL in any date, number or roadPoints column makes its
                                    ' conversion throw. The whole lookup then ends in the Catch
                                    ' and returns Nothing, not a partial record.
                                    .createDate = CDate(dr("createDate"))
                                    .startDate = CDate(dr("startDate"))
                                    .endDate = CDate(dr("endDate"))
                                    ' DBNull.ToString gives an empty string, so NULL text columns
                                    ' come back as "" and never as Nothing.
                                    .departure = dr("departure").ToString()
                                    .destination = dr("destination").ToString()
                                    .distance = CDbl(dr("distance"))
                                    .duration = CInt(dr("duration"))
                                    .roadName = dr("roadName").ToString()
                                    .roadPoints = CType(dr("roadPoints"), Byte())
                                    .terminalid = dr("terminalid").ToString()
                                    .vehicleno = dr("vehicleno").ToString()
                                    .details = dr("details").ToString()
                                    .send_Company = dr("send_Company").ToString()
                                End With
                                Return hri
                            End If
                        End Using
                    End Using
                End Using
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassHistoryRoadInfoManager GetClassByRoadNameTidVehicleno")
            End Try
            Return Nothing
        End Function

        ''' <summary>
        ''' The result is the rows-affected count from ExecuteNonQuery, which is 1 for a successful
        ''' insert. It is 0 whenever an exception was caught and logged.
        ''' </summary>
        Public Function Insert(ByVal dbStr As String, ByVal info As ClassHistoryRoadInfo) As Integer
            Try
                Using conn As New SqlConnection(dbStr)
                    conn.Open()
                    Using cmd As New SqlCommand("INSERT INTO HistoryRoadInfo (createDate, startDate, endDate, departure, destination, distance, duration, roadName, roadPoints, terminalid, vehicleno, details, send_Company) VALUES (@createDate, @startDate, @endDate, @departure, @destination, @distance, @duration, @roadName, @roadPoints, @terminalid, @vehicleno, @details, @send_Company)", conn)
                        With cmd.Parameters
                            .AddWithValue("@createDate", info.createDate)
                            .AddWithValue("@startDate", info.startDate)
                            .AddWithValue("@endDate", info.endDate)
                            .AddWithValue("@departure", info.departure)
                            .AddWithValue("@destination", info.destination)
                            .AddWithValue("@distance", info.distance)
                            .AddWithValue("@duration", info.duration)
                            .AddWithValue("@roadName", info.roadName)
                            ' The point bytes are bound as binary. With the property's default
                            ' empty array this stores zero bytes, which ToString then reports as 0
                            ' points.
                            .AddWithValue("@roadPoints", info.roadPoints)
                            .AddWithValue("@terminalid", info.terminalid)
                            .AddWithValue("@vehicleno", info.vehicleno)
                            .AddWithValue("@details", info.details)
                            .AddWithValue("@send_Company", info.send_Company)
                        End With
                        ' A property set to Nothing would bind no value, so the command would fail
                        ' and the method would return 0 through the Catch.
                        Return cmd.ExecuteNonQuery()
                    End Using
                End Using
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassHistoryRoadInfoManager Insert")
            End Try
            Return 0
        End Function
    End Class
End Namespace

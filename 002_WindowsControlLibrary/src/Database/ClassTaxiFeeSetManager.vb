Imports System.Data.SqlClient

Namespace Voice
    ''' <summary>
    ''' 终端的运价设置（表TaxiFeeSet）
    ''' </summary>
    Public Class ClassTaxiFeeSetManager
        ''' <summary>
        ''' Opens a connection per call and returns a fresh object, or Nothing when the terminal has
        ''' no row or the query fails, the failure being logged.
        ''' </summary>
        Public Function GetClassByTid(ByVal dbStr As String, ByVal tid As String) As ClassTaxiFeeSetReport
            Try
                Using conn As New SqlConnection(dbStr)
                    conn.Open()
                    Using cmd As New SqlCommand("SELECT nightStartTime, nightEndTime, nightPrice, nightStartPrice, dayPrice, dayStartPrice, startDistance FROM TaxiFeeSet WHERE TId = @TId", conn)
                        cmd.Parameters.AddWithValue("@TId", tid)
                        Using dr As SqlDataReader = cmd.ExecuteReader()
                            ' With no ORDER BY, if several rows share a TId, which one is read
                            ' first is up to the database.
                            If dr.Read() Then
                                Dim tfsr As New ClassTaxiFeeSetReport
                                With tfsr
                                    ' A NULL time comes back as an empty string, replacing the
                                    ' 2300 and 0500 defaults rather than keeping them.
                                    .nightStartTime = dr("nightStartTime").ToString()
                                    .nightEndTime = dr("nightEndTime").ToString()
                                    ' CDec throws on NULL, so one missing price makes the whole
                                    ' call return Nothing.
                                    .nightPrice = CDec(dr("nightPrice"))
                                    .nightStartPrice = CDec(dr("nightStartPrice"))
                                    .dayPrice = CDec(dr("dayPrice"))
                                    .dayStartPrice = CDec(dr("dayStartPrice"))
                                    .startDistance = CDec(dr("startDistance"))
                                End With
                                Return tfsr
                            End If
                        End Using
                    End Using
                End Using
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassTaxiFeeSetManager GetClassByTid")
            End Try
            Return Nothing
        End Function
    End Class
End Namespace

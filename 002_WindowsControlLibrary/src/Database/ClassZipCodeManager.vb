Imports System.Data.SqlClient

Namespace Voice
    ''' <summary>
    ''' 开通服务的区域（表ZipCode），InitFromDB后保存在内存中
    ''' </summary>
    Public Class ClassZipCodeManager
        ''' <summary>
        ''' Empty until InitFromDB succeeds, so GetServerZipCode returns Nothing and CompactAddrXian
        ''' returns its input; a reload replaces the list whole.
        ''' </summary>
        Private zipCodeList As New List(Of ClassZipCode)

        Public Sub InitFromDB(ByVal dbStr As String)
            Try
                ' Filled aside and swapped in after the read, so a failed reload keeps the old
                ' list.
                Dim tmpList As New List(Of ClassZipCode)
                Using conn As New SqlConnection(dbStr)
                    conn.Open()
                    Using cmd As New SqlCommand("SELECT regionName, cityName FROM ZipCode", conn)
                        Using dr As SqlDataReader = cmd.ExecuteReader()
                            While dr.Read()
                                tmpList.Add(New ClassZipCode() With {.regionName = dr("regionName").ToString(), .cityName = dr("cityName").ToString()})
                            End While
                        End Using
                    End Using
                End Using
                zipCodeList = tmpList
                My.Application.Log.WriteEntry(String.Format("读取邮编{0}条", tmpList.Count))
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassZipCodeManager InitFromDB")
            End Try
        End Sub

        ''' <summary>
        ''' 地址中含有区县名（其次城市名）的服务区域，没有则返回Nothing
        ''' </summary>
        Public Function GetServerZipCode(ByVal address As String) As ClassZipCode
            If String.IsNullOrEmpty(address) Then
                Return Nothing
            End If
            ' Two passes: every regionName is tried before any cityName, so a district match
            ' anywhere in the list beats a city match earlier in it; within a pass, list order
            ' decides.
            For Each zc As ClassZipCode In zipCodeList
                ' Empty names are skipped because Contains with an empty string is always True and
                ' would match every address.
                If zc.regionName.Length > 0 AndAlso address.Contains(zc.regionName) Then
                    Return zc
                End If
            Next
            For Each zc As ClassZipCode In zipCodeList
                If zc.cityName.Length > 0 AndAlso address.Contains(zc.cityName) Then
                    Return zc
                End If
            Next
            Return Nothing
        End Function

        ''' <summary>
        ''' 去掉地址中区县名之前的省市部分
        ''' </summary>
        Public Function CompactAddrXian(ByVal address As String) As String
            If String.IsNullOrEmpty(address) Then
                Return address
            End If
            ' Takes the first list entry whose region occurs, not the occurrence nearest the
            ' start; Substring keeps the region name itself, e.g. address ABCD with region C at
            ' index 2 gives CD.
            For Each zc As ClassZipCode In zipCodeList
                If zc.regionName.Length > 0 Then
                    Dim i As Integer = address.IndexOf(zc.regionName)
                    If i >= 0 Then
                        Return address.Substring(i)
                    End If
                End If
            Next
            ' City names play no part here; with no region found the address is returned
            ' unchanged.
            Return address
        End Function
    End Class
End Namespace

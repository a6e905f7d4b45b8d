Imports System.Data.SqlClient

Namespace Voice
    ''' <summary>
    ''' 出租车企业信息（表TaxiCompanyInfo），Init后保存在内存中
    ''' </summary>
    Public Class ClassTaxiCompanyInfoManager
        ''' <summary>
        ''' Replaced whole by Init; GetCompanyInfoList hands out this very list, so a caller that
        ''' edits it changes what GetCompanyInfoByCompanyID finds until the next Init.
        ''' </summary>
        Private companyList As New List(Of ClassTaxiCompanyInfo)

        ''' <summary>
        ''' Shared by Init, which reads every row, and GetClassByCompanyID, which appends a WHERE
        ''' clause; its columns must match the names ReadCompanyInfo reads.
        ''' </summary>
        Private Const selectSql As String = "SELECT companyID, companyName, addr, servicePhone, isSendSms FROM TaxiCompanyInfo"

        Public Sub Init(ByVal dbStr As String)
            Try
                ' Filled aside and assigned only after the reader finishes, so one bad row leaves
                ' the previous list in use.
                Dim tmpList As New List(Of ClassTaxiCompanyInfo)
                Using conn As New SqlConnection(dbStr)
                    conn.Open()
                    Using cmd As New SqlCommand(selectSql, conn)
                        Using dr As SqlDataReader = cmd.ExecuteReader()
                            While dr.Read()
                                tmpList.Add(ReadCompanyInfo(dr))
                            End While
                        End Using
                    End Using
                End Using
                companyList = tmpList
                My.Application.Log.WriteEntry(String.Format("读取企业信息{0}条", tmpList.Count))
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassTaxiCompanyInfoManager Init")
            End Try
        End Sub

        Public Function GetCompanyInfoList() As List(Of ClassTaxiCompanyInfo)
            Return companyList
        End Function

        ''' <summary>
        ''' Searches the cached list, returning the first match or Nothing; it sees changes to the
        ''' table only after Init runs again.
        ''' </summary>
        Public Function GetCompanyInfoByCompanyID(ByVal companyID As String) As ClassTaxiCompanyInfo
            Return companyList.Find(Function(c As ClassTaxiCompanyInfo) c.companyID = companyID)
        End Function

        ''' <summary>
        ''' Unlike the cached lookup, queries the database on each call with its own connection;
        ''' Nothing when no row matches or on error.
        ''' </summary>
        Public Function GetClassByCompanyID(ByVal dbStr As String, ByVal companyID As String) As ClassTaxiCompanyInfo
            Try
                Using conn As New SqlConnection(dbStr)
                    conn.Open()
                    Using cmd As New SqlCommand(selectSql & " WHERE companyID = @companyID", conn)
                        cmd.Parameters.AddWithValue("@companyID", companyID)
                        Using dr As SqlDataReader = cmd.ExecuteReader()
                            ' Only the first matching row is used.
                            If dr.Read() Then
                                Return ReadCompanyInfo(dr)
                            End If
                        End Using
                    End Using
                End Using
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "ClassTaxiCompanyInfoManager GetClassByCompanyID")
            End Try
            Return Nothing
        End Function

        Private Function ReadCompanyInfo(ByVal dr As SqlDataReader) As ClassTaxiCompanyInfo
            Dim tci As New ClassTaxiCompanyInfo
            With tci
                .companyID = dr("companyID").ToString()
                .companyName = dr("companyName").ToString()
                .addr = dr("addr").ToString()
                .servicePhone = dr("servicePhone").ToString()
                ' CBool on DBNull throws; during Init that aborts the load and keeps the old list.
                .isSendSms = CBool(dr("isSendSms"))
            End With
            Return tci
        End Function
    End Class
End Namespace

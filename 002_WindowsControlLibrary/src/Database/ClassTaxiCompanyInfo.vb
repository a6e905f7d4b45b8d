Namespace Voice
    ''' <summary>
    ''' 出租车企业，表TaxiCompanyInfo的一行
    ''' </summary>
    Public Class ClassTaxiCompanyInfo
        ''' <summary>
        ''' companyID is what GetCompanyInfoByCompanyID compares exactly; isSendSms is read with
        ''' CBool, so a NULL in that column fails the read.
        ''' </summary>
        Public Property companyID As String = ""
        Public Property companyName As String = ""
        Public Property addr As String = ""
        Public Property servicePhone As String = ""
        Public Property isSendSms As Boolean
    End Class
End Namespace

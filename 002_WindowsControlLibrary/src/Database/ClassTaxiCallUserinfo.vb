Namespace Voice
    ''' <summary>
    ''' 注册的司机或用户，表TaxiCallUserinfo的一行
    ''' </summary>
    Public Class ClassTaxiCallUserinfo
        ''' <summary>
        ''' phone is the key ClassTaxiCallUserinfoManager indexes its in-memory table by; ToString
        ''' prints all three properties for logging.
        ''' </summary>
        Public Property phone As String = ""
        Public Property companyID As String = ""
        Public Property reviewStatus As EnumReviewStatus

        Public Overrides Function ToString() As String
            Return String.Format("phone:{0},companyID:{1},reviewStatus:{2}", phone, companyID, reviewStatus)
        End Function
    End Class
End Namespace

Namespace BaiduApi

    ''' <summary>The recognition service's JSON reply.</summary>
    Public Class ClassBaiduVoiceConvertResult

        Public Property err_no As Integer
        Public Property err_msg As String
        Public Property sn As String
        Public Property result As String()

        ''' <summary>
        ''' Any nonzero err_no counts as failure, including the -1 that BatchVoiceConvert sets when
        ''' the request itself throws an exception.
        ''' </summary>
        Public ReadOnly Property success As Boolean
            Get
                Return err_no = 0
            End Get
        End Property

    End Class

End Namespace

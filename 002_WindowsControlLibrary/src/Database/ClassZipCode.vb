Namespace Voice
    ''' <summary>
    ''' 服务区域，表ZipCode的一行
    ''' </summary>
    Public Class ClassZipCode
        ''' <summary>
        ''' Either name may be empty; ClassZipCodeManager skips empty names when matching.
        ''' </summary>
        Public Property regionName As String = ""
        Public Property cityName As String = ""
    End Class
End Namespace

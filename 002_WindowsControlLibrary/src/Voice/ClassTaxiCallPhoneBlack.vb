Namespace Voice
    ''' <summary>A blacklisted caller (叫车电话黑名单), keyed by tel.</summary>
    Public Class ClassTaxiCallPhoneBlack
        Public Property tel As String = ""

        Public Function Clone() As Object
            Return MemberwiseClone()
        End Function
    End Class
End Namespace

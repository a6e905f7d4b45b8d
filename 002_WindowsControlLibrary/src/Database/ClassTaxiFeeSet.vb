Namespace Voice
    ''' <summary>
    ''' 运价设置
    ''' </summary>
    Public Class ClassTaxiFeeSet
        ''' <summary>HHmm</summary>
        Public Property nightStartTime As String = "2300"
        ''' <summary>HHmm</summary>
        Public Property nightEndTime As String = "0500"
        Public Property nightPrice As Decimal
        Public Property nightStartPrice As Decimal
        Public Property dayPrice As Decimal
        Public Property dayStartPrice As Decimal
        Public Property startDistance As Decimal
    End Class

    ''' <summary>
    ''' 终端的运价设置，表TaxiFeeSet的一行
    ''' </summary>
    Public Class ClassTaxiFeeSetReport
        Public Property TId As String = ""
        Public Property nightStartTime As String = "2300"
        Public Property nightEndTime As String = "0500"
        Public Property nightPrice As Decimal
        Public Property nightStartPrice As Decimal
        Public Property dayPrice As Decimal
        Public Property dayStartPrice As Decimal
        Public Property startDistance As Decimal

        Public Function ToTaxiFeeSet() As ClassTaxiFeeSet
            Return New ClassTaxiFeeSet() With {.nightStartTime = nightStartTime, .nightEndTime = nightEndTime, .nightPrice = nightPrice, .nightStartPrice = nightStartPrice, .dayPrice = dayPrice, .dayStartPrice = dayStartPrice, .startDistance = startDistance}
        End Function
    End Class
End Namespace

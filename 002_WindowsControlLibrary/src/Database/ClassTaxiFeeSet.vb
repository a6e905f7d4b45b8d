Namespace Voice
    ''' <summary>
    ''' 运价设置
    ''' </summary>
    Public Class ClassTaxiFeeSet
        ''' <summary>HHmm</summary>
        Public Property nightStartTime As String = "2300"
        ''' <summary>HHmm</summary>
        Public Property nightEndTime As String = "0500"
        ''' <summary>
        ''' Prices and distance default to 0 until set; GetClassByTid fills every property from one
        ''' row.
        ''' </summary>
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
        Inherits ClassTaxiFeeSet

        ''' <summary>
        ''' Returns this same instance typed as the base class, not a copy, so changes through
        ''' either reference are shared.
        ''' </summary>
        Public Function ToTaxiFeeSet() As ClassTaxiFeeSet
            Return Me
        End Function
    End Class
End Namespace

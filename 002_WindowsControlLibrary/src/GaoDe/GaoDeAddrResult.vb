Namespace GaoDe

    ''' <summary>GaoDe's reverse geocoding (regeo) JSON reply; info is "OK" on success.</summary>
    Public Class GaoDeAddrResult
        Public Property info As String
        Public Property regeocode As GaoDeRegeocode
    End Class

    Public Class GaoDeRegeocode
        Public Property formatted_address As String
        Public Property roads As GaoDeRoad() = New GaoDeRoad() {}
    End Class

    ''' <summary>A road near the point: its name, which way it lies and how far (metres).</summary>
    Public Class GaoDeRoad
        Public Property name As String
        Public Property direction As String
        Public Property distance As String

        Public Overrides Function ToString() As String
            Return name & direction & distance & "米"
        End Function
    End Class

End Namespace

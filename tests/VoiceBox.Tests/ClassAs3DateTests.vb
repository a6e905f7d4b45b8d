Imports System.IO
Imports System.Runtime.Serialization
Imports WindowsControlLibrary

Public Class ClassAs3DateTests

    <Fact>
    Public Sub ToDateDropsMillisecondsAndSurvivesDataContractRoundTrip()
        ' Built with 250 ms. ToDate drops them, yet after the DataContract round trip the copy
        ' still holds 250 in millisecondsUTC.
        Dim d As New Date(2026, 3, 4, 10, 15, 30, 250)
        Dim a As New ClassAs3Date(d)
        Assert.Equal(New Date(2026, 3, 4, 10, 15, 30), a.ToDate())

        Dim ser As New DataContractSerializer(GetType(ClassAs3Date))
        Using ms As New MemoryStream()
            ser.WriteObject(ms, a)
            ms.Position = 0
            Dim b = CType(ser.ReadObject(ms), ClassAs3Date)
            Assert.Equal(a.ToDate(), b.ToDate())
            Assert.Equal(CShort(250), b.millisecondsUTC)
        End Using
    End Sub
End Class

Imports System.IO
Imports WindowsControlLibrary

Public Class CoreMemFileTests
    <Fact>
    Public Sub HashtableSavedAndReadBackEqual()
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".mem")
        Try
            ' Two entries with different key and value types, a string mapped to a
            ' SortedDictionary of dates and a UShort mapped to a byte array, must come back as
            ' those types with equal contents.
            Dim acks As New SortedDictionary(Of String, Date) From {{"015160422037", New Date(2026, 12, 15, 8, 0, 0)}}
            Dim table As Hashtable = Hashtable.Synchronized(New Hashtable())
            table.Add("3715000001", acks)
            table.Add(CUShort(7), New Byte() {1, 2, &H7E})
            ' Written with FileMode.Create to a fresh temp path, which Finally deletes.
            ModulePublicFunction.SaveMemFileFromHashtable(file, table, "test", FileMode.Create)

            Dim read As Hashtable = ModulePublicFunction.ReadMemFile2Hashtable(file)
            Assert.Equal(2, read.Count)
            Assert.Equal(acks, CType(read("3715000001"), SortedDictionary(Of String, Date)))
            Assert.Equal(New Byte() {1, 2, &H7E}, CType(read(CUShort(7)), Byte()))
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub MissingFileReadsAsNothing()
        ' A path that does not exist yields Nothing rather than an exception.
        Assert.Null(ModulePublicFunction.ReadMemFile2Hashtable(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".mem")))
    End Sub
End Class

Imports System.IO
Imports WindowsControlLibrary

''' <summary>
''' The rules the voice box's upload and its stored call time rest on: the AMBE upload data made from
''' a recording, and the call time in milliseconds since 1970 UTC.
''' </summary>
Public Class DeviceTests

    Private Shared Sub WriteWav(path As String, rate As Integer, samples As Short())
        Using w As New BinaryWriter(File.Create(path))
            w.Write(Text.Encoding.ASCII.GetBytes("RIFF"))
            w.Write(36 + samples.Length * 2)
            w.Write(Text.Encoding.ASCII.GetBytes("WAVEfmt "))
            w.Write(16)
            w.Write(CShort(1))
            w.Write(CShort(1))
            w.Write(rate)
            w.Write(rate * 2)
            w.Write(CShort(2))
            w.Write(CShort(16))
            w.Write(Text.Encoding.ASCII.GetBytes("data"))
            w.Write(samples.Length * 2)
            For Each s In samples
                w.Write(s)
            Next
        End Using
    End Sub

    Private Shared Function Tone(rate As Integer, count As Integer) As Short()
        Return Enumerable.Range(0, count).Select(Function(i) CShort(8000 * Math.Sin(2 * Math.PI * 400 * i / rate))).ToArray()
    End Function

    <Fact>
    Public Sub RecordingEncodesAndCompactsToWholeFramesForUpload()
        Dim wavPath = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".wav")
        ' 3 s and one sample: 151 frames of 20 ms, the last filled up with silence.
        WriteWav(wavPath, 8000, Tone(8000, 24001))
        Dim ambe = BatchEncodeWav2AMBE(wavPath, EnumAMBERate.BCMR_58bps)
        File.Delete(wavPath)
        Assert.Equal(151 * 48, ambe.Length)
        Assert.True(ambe.All(Function(b) b <= 1))

        Dim compact = BatchAMBECompact(ambe)
        Assert.Equal(151 * 6, compact.Length)
        For i = 0 To compact.Length - 1
            Dim packed As Integer = 0
            For b = 0 To 7
                packed = packed * 2 + ambe(i * 8 + b)
            Next
            Assert.Equal(packed, CInt(compact(i)))
        Next
        Assert.Null(BatchAMBECompact(Nothing))
    End Sub

    <Fact>
    Public Sub ConvertDateToUtcMsCountsFrom1970Utc()
        Dim d As New Date(2026, 12, 15, 16, 30, 15, 123, DateTimeKind.Utc)
        Assert.Equal(1797352215123L, ConvertDateToUtcMs(d))
        Assert.Equal(1797352215123L, ConvertDateToUtcMs(d.ToLocalTime()))
    End Sub

End Class

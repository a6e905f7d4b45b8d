''' <summary>
''' Stand-in for the AMBE vocoder (a native codec that no package serves). It keeps the vocoder's
''' frame shape: one 20 ms frame of 160 samples at 8 kHz gives the frame's bits, one bit per byte
''' (0 or 1). Rate 58 gives 48 bits, 2400 bps. Instead of AMBE's voice model the bits carry the
''' frame's log energy (8 bits), its zero crossings (8 bits) and the mean level of its eight 2.5 ms
''' parts (4 bits each); no decoder can turn them back into speech.
''' </summary>
Public Class AmbeEncoder

    Public Const FrameSamples As Integer = 160

    Public Shared Function BitsPerFrame(ByVal rate As Integer) As Integer
        If rate <> 58 Then Throw New ArgumentException("AMBE rate not supported: " & rate)
        Return 48
    End Function

    Public Shared Function EncodeFrame(ByVal pcm As Short(), ByVal rate As Integer) As Byte()
        Dim bits(BitsPerFrame(rate) - 1) As Byte
        Dim energy As Double = 0, crossings As Integer = 0
        For i = 0 To FrameSamples - 1
            energy += CDbl(pcm(i)) * pcm(i)
            If i > 0 AndAlso (pcm(i) < 0) <> (pcm(i - 1) < 0) Then crossings += 1
        Next
        Dim values As New List(Of Integer) From {
            Math.Min(255, CInt(Math.Log(1 + energy / FrameSamples, 2) * 8)), crossings}
        For part = 0 To 7
            Dim level As Integer = 0
            For i = part * 20 To part * 20 + 19
                level += Math.Abs(CInt(pcm(i)))
            Next
            values.Add(Math.Min(15, CInt(Math.Log(1 + level / 20, 2))))
        Next
        Dim n As Integer = 0
        For v = 0 To values.Count - 1
            Dim width As Integer = If(v < 2, 8, 4)
            For b = width - 1 To 0 Step -1
                bits(n) = CByte((values(v) >> b) And 1)
                n += 1
            Next
        Next
        Return bits
    End Function

End Class

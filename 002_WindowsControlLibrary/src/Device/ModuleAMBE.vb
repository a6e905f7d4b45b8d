Imports AmbeVocoder

''' <summary>
''' Turns a call recording into the AMBE data that is uploaded to the voice server. The vocoder
''' (AmbeEncoder) gives each 20 ms frame as bits, one per byte; BatchAMBECompact packs them 8 to a
''' byte. At 2400 bps (EnumAMBERate.BCMR_58bps) a frame is 48 bits, 6 bytes compacted, so an
''' upload chunk of 510 bytes holds 85 whole frames (1.7 s).
''' </summary>
Public Module ModuleAMBE

    ''' <summary>
    ''' Reads the samples of a 16-bit PCM WAV (8 kHz mono, as the phone box records) and encodes
    ''' them frame by frame; the last frame is filled up with silence.
    ''' </summary>
    Public Function BatchEncodeWav2AMBE(ByVal wavPath As String, ByVal rate As EnumAMBERate) As Byte()
        Dim wav As Byte() = IO.File.ReadAllBytes(wavPath)
        Dim dataOffset As Integer = 0, dataLength As Integer = 0
        Dim pos As Integer = 12
        While pos + 8 <= wav.Length
            Dim chunkLength As Integer = BitConverter.ToInt32(wav, pos + 4)
            If Text.Encoding.ASCII.GetString(wav, pos, 4) = "data" Then
                dataOffset = pos + 8
                dataLength = Math.Min(chunkLength, wav.Length - dataOffset)
                Exit While
            End If
            pos += 8 + chunkLength + (chunkLength And 1)
        End While

        Dim sampleCount As Integer = dataLength \ 2
        Dim frameCount As Integer = (sampleCount + AmbeEncoder.FrameSamples - 1) \ AmbeEncoder.FrameSamples
        Dim frameBits As Integer = AmbeEncoder.BitsPerFrame(rate)
        Dim ambe(frameCount * frameBits - 1) As Byte
        For f = 0 To frameCount - 1
            Dim pcm(AmbeEncoder.FrameSamples - 1) As Short
            For i = 0 To AmbeEncoder.FrameSamples - 1
                Dim s As Integer = f * AmbeEncoder.FrameSamples + i
                If s < sampleCount Then pcm(i) = BitConverter.ToInt16(wav, dataOffset + s * 2)
            Next
            Array.Copy(AmbeEncoder.EncodeFrame(pcm, rate), 0, ambe, f * frameBits, frameBits)
        Next
        Return ambe
    End Function

    ''' <summary>
    ''' Packs the encoder's bits, first bit in the high bit of each byte. Bits left over after the
    ''' last whole byte are dropped. Nothing in, Nothing out.
    ''' </summary>
    Public Function BatchAMBECompact(ByVal ambe As Byte()) As Byte()
        If ambe Is Nothing Then Return Nothing
        Dim compact(ambe.Length \ 8 - 1) As Byte
        For i = 0 To compact.Length - 1
            For b = 0 To 7
                compact(i) = CByte((compact(i) << 1) Or (ambe(i * 8 + b) And 1))
            Next
        Next
        Return compact
    End Function

End Module

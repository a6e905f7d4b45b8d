Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Threading
Imports WindowsControlLibrary

''' <summary>
''' The phone box through BriSdkLib, on the stand-in libqnviccub.so (built by make -C stubs/qnviccub
''' and copied beside the tests), and the AMBE upload data made from a recording.
''' </summary>
Public Class DeviceTests

    <UnmanagedFunctionPointer(CallingConvention.StdCall, CharSet:=CharSet.Ansi)> _
    Delegate Function PCallBack_Event(uChannelID As Short, dwUserData As UInteger, lType As Integer, lHandle As Integer,
                                      lResult As Integer, lParam As Integer, ByVal pdata As IntPtr,
                                      ByVal pDataEx As IntPtr) As Integer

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
    Public Sub OneCallIsAnsweredTippedRecordedAndHungUp()
        Dim dir = Path.Combine(Path.GetTempPath(), "qnv" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Dim tip = Path.Combine(dir, "tip.wav")
        WriteWav(tip, 8000, Tone(8000, 800))
        ' The caller's half second at 16 kHz becomes 4000 samples at 8 kHz.
        WriteWav(Path.Combine(dir, "speech.wav"), 16000, Tone(16000, 8000))
        File.WriteAllText(Path.Combine(dir, "call.txt"),
                          "ring 0" & vbLf & "cid 0 13800138000" & vbLf & "played 0" & vbLf &
                          "speak 0 " & Path.Combine(dir, "speech.wav") & vbLf & "hangup 0" & vbLf)
        Environment.SetEnvironmentVariable("QNV_SCRIPT", Path.Combine(dir, "call.txt"))

        Dim events As New List(Of Integer), number As String = "", recordHandle As Integer = 0, stopRet As Integer = 0
        Dim hungUp As New ManualResetEvent(False)
        ' As the service: answer and play the tip on the number, record after the tip, stop on hang-up.
        Dim callBack As New PCallBack_Event(
            Function(ch, user, type, handle, result, param, pData, pDataEx)
                events.Add(type)
                Select Case type
                    Case 4
                        number = Marshal.PtrToStringAnsi(pData)
                        If BriSdkLib.QNV_SetDevCtrl(ch, 2, 1) > 0 Then
                            Dim playHandle = BriSdkLib.QNV_PlayFile(ch, 1, 0, 1, tip)
                            If playHandle >= 0 Then BriSdkLib.QNV_PlayFile(ch, 8, playHandle, 0, "")
                        End If
                    Case 7
                        recordHandle = BriSdkLib.QNV_RecordFile(ch, 1, 0, 3, dir & "\record-0.wav")
                    Case 17
                        BriSdkLib.QNV_SetDevCtrl(ch, 2, 0)
                        stopRet = BriSdkLib.QNV_RecordFile(ch, 9, recordHandle, 0, "")
                        hungUp.Set()
                End Select
                Return 0
            End Function)

        Try
            Assert.True(BriSdkLib.QNV_OpenDevice(0, 0, "") > 0 And BriSdkLib.QNV_DevInfo(0, 7) > 0)
            Dim maxChannel As Short = BriSdkLib.QNV_DevInfo(-1, 7)
            For ii As Short = 0 To maxChannel
                BriSdkLib.QNV_SetDevCtrl(ii, 4, 1)
                BriSdkLib.QNV_SetParam(ii, 1, 3)
                BriSdkLib.QNV_Event(ii, 32, 0, Marshal.GetFunctionPointerForDelegate(callBack), IntPtr.Zero, 0)
            Next
            Assert.True(hungUp.WaitOne(10000))
        Finally
            BriSdkLib.QNV_CloseDevice(255, 0)
            GC.KeepAlive(callBack)
        End Try

        Assert.Equal({3, 4, 7, 17}, events)
        Assert.Equal("13800138000", number)
        Assert.True(recordHandle > 0)
        Assert.True(stopRet > 0)
        Dim wav = File.ReadAllBytes(Path.Combine(dir, "record-0.wav"))
        Assert.Equal(8000, BitConverter.ToInt32(wav, 24))
        Assert.Equal(1, CInt(BitConverter.ToInt16(wav, 22)))
        Assert.Equal(16, CInt(BitConverter.ToInt16(wav, 34)))
        Assert.Equal(8000, BitConverter.ToInt32(wav, 40))
        Dim expected = Tone(8000, 4000)
        For i = 0 To 3999
            Assert.InRange(BitConverter.ToInt16(wav, 44 + i * 2), expected(i) - 1000, expected(i) + 1000)
        Next
        Directory.Delete(dir, True)
    End Sub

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

Imports System.IO
Imports System.Threading
Imports System.Windows.Forms
Imports WindowsControlLibrary

''' <summary>
''' Form2, the voice box in a window, through its own Load and FormClosing, with VoiceBoxRig's voice
''' server, stand-ins and call script (under Xvfb).
''' </summary>
<Collection("VoiceBox")>
Public Class Form2Tests

    ' Form2 plays e:\聊城高唐.wav; the phone-box stand-in drops the drive letter, as MONO_IOMAP does.
    Private Const tipFile As String = "/聊城高唐.wav"

    <Fact>
    Public Sub CallsAreRecordedAndUploadedAndClosingLogsOut()
        WithForm(Nothing, Sub(rig, form, before)
            Assert.True(SpinWait.SpinUntil(Function() rig.BoxLoggedIn(), 10000), rig.LogText())
            Assert.True(SpinWait.SpinUntil(Function() rig.Received.Count = 2, 25000), rig.LogText())
            ' Form2 records into its start folder, one file per channel; the upload is that recording
            ' in AMBE, compacted, whole.
            Dim recordings As String() = Directory.GetFiles(Application.StartupPath, "*.wav").Except(before).OrderBy(Function(f) f.Substring(f.Length - 6)).ToArray()
            Assert.Equal(2, recordings.Length)
            For i As Integer = 0 To 1
                Assert.Equal({"13800138001", "13900139002"}(i), rig.Received(i).Key)
                Assert.EndsWith("-" & i & ".wav", recordings(i))
                Assert.Equal(BatchAMBECompact(BatchEncodeWav2AMBE(recordings(i), EnumAMBERate.BCMR_58bps)), rig.Received(i).Value)
            Next

            form.Close()
            Assert.True(SpinWait.SpinUntil(Function() Not rig.BoxLoggedIn(), 5000))
            Assert.True(rig.Logged("关闭设备成功"), rig.LogText())
        End Sub)
    End Sub

    <Fact>
    Public Sub CallerWhoHangsUpDuringTheTipIsNotQueued()
        WithForm("played 0", Sub(rig, form, before)
            Assert.True(SpinWait.SpinUntil(Function() rig.Received.Count = 1, 25000), rig.LogText())
            Assert.Equal("13900139002", rig.Received(0).Key)
        End Sub)
    End Sub

    ''' <summary>Form2 shown against a rig with two calls, the script less the given step; then all is ended.</summary>
    Private Sub WithForm(ByVal droppedStep As String, ByVal body As Action(Of VoiceBoxRig, VoiceBoxService.Form2, String()))
        Dim madeTip As Boolean = Not File.Exists(tipFile)
        If madeTip Then File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "tip.wav"), tipFile)
        Dim before As String() = Directory.GetFiles(Application.StartupPath, "*.wav")
        Dim rig As VoiceBoxRig = VoiceBoxRig.Create(Nothing, "13800138001", "13900139002")
        Dim script As String = Path.Combine(rig.Dir, "calls.txt")
        File.WriteAllLines(script, File.ReadAllLines(script).Where(Function(l) l <> droppedStep))
        Dim form As New VoiceBoxService.Form2()
        Try
            form.Show()
            body(rig, form, before)
        Finally
            VoiceBoxRig.StopBox(form)
            form.Dispose()
            rig.Dispose()
            VoiceBoxServiceTests.BoxLog(GetType(VoiceBoxService.Form2).Assembly).DefaultFileLogWriter.Close()
            For Each f As String In Directory.GetFiles(Application.StartupPath, "*.wav").Except(before)
                File.Delete(f)
            Next
            If madeTip Then File.Delete(tipFile)
        End Try
    End Sub

End Class

Imports System.IO
Imports VoiceBoxService

Public Class CoreIniTests
    Private Shared Function IniPath(ByVal name As String) As String
        'the library's application folder: the entry program's, or under a test runner the library's own
        Dim app As Reflection.Assembly = If(Reflection.Assembly.GetEntryAssembly(), GetType(WindowsControlLibrary.ClassIniOpr).Assembly)
        Return Path.Combine(Path.GetDirectoryName(app.Location), name & ".ini")
    End Function

    <Fact>
    Public Sub FreshIniGetsEverySettingAndWrittenValueReadsBack()
        ' A unique name per test keeps runs from sharing an ini file, and Finally removes the file
        ' even when an assertion fails.
        Dim name As String = "CoreIni" & Guid.NewGuid().ToString("N")
        Try
            Dim ini As New ClassIniManager(name)
            ' Constructing the manager writes the file at once, with a "key=" line for each
            ' EnumINI name.
            Dim lines As String() = File.ReadAllLines(IniPath(name))
            For Each key As String In [Enum].GetNames(GetType(ClassIniManager.EnumINI))
                Assert.Contains(lines, Function(l) l.StartsWith(key & "="))
            Next

            ' WriteIni returns 1 once the value is stored. A setting never written reads back as
            ' an empty string.
            Assert.Equal(1L, ini.WriteIni(ClassIniManager.EnumINI.serverIp, "127.0.0.1"))
            Assert.Equal("127.0.0.1", ini.ReadIniValue(ClassIniManager.EnumINI.serverIp))
            Assert.Equal("", ini.ReadIniValue(ClassIniManager.EnumINI.ServerPort))
        Finally
            File.Delete(IniPath(name))
        End Try
    End Sub

    <Fact>
    Public Sub RestartKeepsSavedSettings()
        Dim name As String = "CoreIni" & Guid.NewGuid().ToString("N")
        Try
            Dim first As New ClassIniManager(name)
            ' The value contains CJK characters, a space and an "=". It must read back unchanged
            ' through a second manager opened on the same file.
            first.WriteIni(ClassIniManager.EnumINI.tipFile, "/tmp/聊城 tip=1.wav")
            first.WriteIni(ClassIniManager.EnumINI.ServerPort, "9100")

            Dim second As New ClassIniManager(name)
            Assert.Equal("/tmp/聊城 tip=1.wav", second.ReadIniValue(ClassIniManager.EnumINI.tipFile))
            Assert.Equal("9100", second.ReadIniValue(ClassIniManager.EnumINI.ServerPort))
        Finally
            File.Delete(IniPath(name))
        End Try
    End Sub
End Class

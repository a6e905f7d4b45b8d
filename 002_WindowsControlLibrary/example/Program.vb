Imports System.IO

''' <summary>Reads the settings beside the program, starts the voice server and shows its window; at the window's close, stops it.</summary>
Module Program
    <STAThread()>
    Sub Main()
        Dim settings As ExampleSettings = ExampleSettings.Load(Path.Combine(My.Application.Info.DirectoryPath, "VoiceServerExample.settings.xml"))
        Dim host As New VoiceServerHost(settings)
        host.Start()
        Application.Run(New FormVoiceServer(host))
        host.Stop()
    End Sub
End Module

Imports VoiceBoxService.MainService
Namespace Global.VoiceBoxService
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VoiceBoxService
    Inherits System.ServiceProcess.ServiceBase

    'Service overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ' The main entry point for the process
    <MTAThread()> _
    <System.Diagnostics.DebuggerNonUserCode()> _
    Shared Sub Main(ByVal args() As String)
        Dim ServicesToRun() As System.ServiceProcess.ServiceBase

        ' /form runs the same work in Form2, a window, instead of the service.
        If args.Contains("/form") Then System.Windows.Forms.Application.Run(New Form2()) : Return
        ServicesToRun = New System.ServiceProcess.ServiceBase() {New VoiceBoxService()}

        System.ServiceProcess.ServiceBase.Run(ServicesToRun)
    End Sub

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        '
        'VoiceBoxService
        '
        Me.ServiceName = "VoiceBoxService"

    End Sub

End Class
End Namespace

' Registers the program as an automatically starting Windows service named VoiceBoxService under
' the LocalService account. RunInstaller lets install tools find this class, and the constructor
' adds both installers through InitializeComponent.
Imports VoiceBoxService.MainService
Imports System.ComponentModel
Imports System.Configuration.Install

Namespace Global.VoiceBoxService
<RunInstaller(True)> _
Public Class ProjectInstaller
    Inherits Installer

    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

    End Sub

    'Installer 重写 Dispose 以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally, so the base installer is disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 安装程序所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 安装程序所必需的
    '可以使用 Windows 安装程序修改它。  不要使用代码编辑
    '编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ServiceProcessInstaller1 = New System.ServiceProcess.ServiceProcessInstaller()
        Me.ServiceInstaller1 = New System.ServiceProcess.ServiceInstaller()
        '
        'ServiceProcessInstaller1
        '
        Me.ServiceProcessInstaller1.Account = System.ServiceProcess.ServiceAccount.LocalService
        Me.ServiceProcessInstaller1.Password = Nothing
        Me.ServiceProcessInstaller1.Username = Nothing
        '
        'ServiceInstaller1
        '
        Me.ServiceInstaller1.Description = "VoiceBoxService"
        Me.ServiceInstaller1.DisplayName = "VoiceBoxService"
        Me.ServiceInstaller1.ServiceName = "VoiceBoxService"
        Me.ServiceInstaller1.StartType = System.ServiceProcess.ServiceStartMode.Automatic
        '
        'ProjectInstaller
        '
        Me.Installers.AddRange(New System.Configuration.Install.Installer() {Me.ServiceProcessInstaller1, Me.ServiceInstaller1})

    End Sub
    Friend WithEvents ServiceProcessInstaller1 As System.ServiceProcess.ServiceProcessInstaller
    Friend WithEvents ServiceInstaller1 As System.ServiceProcess.ServiceInstaller

End Class
End Namespace

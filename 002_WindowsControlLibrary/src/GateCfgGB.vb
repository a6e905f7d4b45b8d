''' <summary>
''' Plain holder for connection settings, with auto-properties only and no validation; addresses are
''' strings and most ports are integers, but the local listen port is a string.
''' </summary>
Public Class GateCfgGB

    Public Property appCommAddr As String
    Public Property AppCommPort As Integer
    Public Property appDbAddr As String
    Public Property AppTransMitServerIP As String
    Public Property AppTransMitServerPort As Integer

    Public Property appLocalListenPort As String

    Public Property appDatabaseServerAddr As String
    Public Property appDatabaseServerPort As Integer
    Public Property appDatabaseServerUsername As String
    Public Property appDatabaseServerPass As String
End Class

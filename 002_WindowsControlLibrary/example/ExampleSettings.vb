Imports System.IO
Imports System.Xml.Serialization

''' <summary>
''' The example's settings file (VoiceServerExample.settings.xml beside the program): the gate settings
''' (listen address and port, database server), the database name, the SMS account, the GaoDe key, and the
''' addresses of the GaoDe and SMS services (empty: the services' own).
''' </summary>
Public Class ExampleSettings
    Public Property Gate As New GateCfgGB
    Public Property DatabaseName As String = "taxi"
    Public Property SmsCustomerId As Integer
    Public Property SmsUserName As String = ""
    Public Property SmsPassword As String = ""
    Public Property GaoDeKey As String = ""
    Public Property GaoDeRegeoUrl As String = ""
    Public Property LcqxtSmsUrl As String = ""

    Public Shared Function Load(ByVal fileName As String) As ExampleSettings
        Using fs As New FileStream(fileName, FileMode.Open, FileAccess.Read)
            Return CType(New XmlSerializer(GetType(ExampleSettings)).Deserialize(fs), ExampleSettings)
        End Using
    End Function

    Public Function GetConnectionString() As String
        Return String.Format("Data Source={0},{1};Initial Catalog={2};User ID={3};Password={4}", Gate.appDatabaseServerAddr, Gate.appDatabaseServerPort, DatabaseName, Gate.appDatabaseServerUsername, Gate.appDatabaseServerPass)
    End Function
End Class

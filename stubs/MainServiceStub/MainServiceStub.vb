' Stand-in for the MainService web service (SOAP 1.1, namespace http://tempuri.org/), the outside
' server behind the project's MainServiceSoapClient. It hosts, with System.ServiceModel and a
' BasicHttpBinding, the one operation the program calls: TaxiCallTTSRecordAdd, with the client's
' own message contracts and SOAP action, so the client reaches it unchanged.
' Each record it receives is appended as one tab-separated line to the records file:
'   number, time received, callPhone, callDateMs, call time (local, from callDateMs), companyId,
'   ttsTxt, recordFile, boxCallIndex
' and the answer (TaxiCallTTSRecordAddResult) is that stored line.
Imports System.IO
Imports System.ServiceModel
Imports VoiceBoxService.MainService

<ServiceContract(Name:="MainServiceSoap", [Namespace]:="http://tempuri.org/")>
Public Interface IMainServiceStub

    <OperationContract(Action:="http://tempuri.org/TaxiCallTTSRecordAdd")>
    Function TaxiCallTTSRecordAdd(request As TaxiCallTTSRecordAddRequest) As TaxiCallTTSRecordAddResponse

End Interface

<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single, ConcurrencyMode:=ConcurrencyMode.Multiple)>
Public Class StubMainService
    Implements IMainServiceStub

    Private ReadOnly recordsFile As String
    Private ReadOnly fileLock As New Object

    Public Sub New(recordsFile As String)
        Me.recordsFile = recordsFile
    End Sub

    ''' <summary>Opens a host of the stand-in at address, storing into recordsFile.</summary>
    Public Shared Function Open(address As String, recordsFile As String) As ServiceHost
        Dim host As New ServiceHost(New StubMainService(recordsFile))
        host.AddServiceEndpoint(GetType(IMainServiceStub), New BasicHttpBinding(), address)
        host.Open()
        Return host
    End Function

    Public Function TaxiCallTTSRecordAdd(request As TaxiCallTTSRecordAddRequest) As TaxiCallTTSRecordAddResponse Implements IMainServiceStub.TaxiCallTTSRecordAdd
        Dim r = request.Body
        Dim callDate = New Date(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc).AddMilliseconds(r.callDateMs).ToLocalTime()
        Dim line As String
        SyncLock fileLock
            Dim number = If(File.Exists(recordsFile), File.ReadAllLines(recordsFile).Length, 0) + 1
            line = String.Join(vbTab, number, Now.ToString("yyyy-MM-dd HH:mm:ss"), r.callPhone, r.callDateMs,
                               callDate.ToString("yyyy-MM-dd HH:mm:ss.fff"), r.companyId, OneLine(r.ttsTxt), r.recordFile, r.boxCallIndex)
            File.AppendAllText(recordsFile, line & vbLf, New Text.UTF8Encoding(False))
        End SyncLock
        Console.WriteLine(line)
        Return New TaxiCallTTSRecordAddResponse(New TaxiCallTTSRecordAddResponseBody(line))
    End Function

    ' a tab or line break in the text would split the record's line
    Private Shared Function OneLine(s As String) As String
        If s Is Nothing Then Return Nothing
        Return s.Replace(vbTab, " ").Replace(vbCr, " ").Replace(vbLf, " ")
    End Function

End Class

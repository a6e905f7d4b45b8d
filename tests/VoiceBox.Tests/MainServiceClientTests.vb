Imports System.IO
Imports System.ServiceModel
Imports System.Threading
Imports System.Threading.Tasks
Imports MainServiceStub
Imports VoiceBoxService.MainService

Public Class MainServiceClientTests

    ''' <summary>
    ''' This builds an endpoint URL on a free local port. Nothing listens there unless a stub host
    ''' is opened on it.
    ''' </summary>
    Private Shared Function FreeAddress() As String
        Return String.Format("http://127.0.0.1:{0}/MainService.asmx", FreePort())
    End Function

    ' The Async form's Completed event, on a thread without a synchronization context as in the service.
    Private Shared Function AddAsync(client As MainServiceSoapClient, phone As String, ms As Long, customer As String,
                                     text As String, file As String, index As Short) As TaxiCallTTSRecordAddCompletedEventArgs
        ' The TaskCompletionSource carries the Completed event's arguments to the test thread.
        ' TrySetResult ignores any raise after the first.
        Dim done As New TaskCompletionSource(Of TaxiCallTTSRecordAddCompletedEventArgs)
        AddHandler client.TaxiCallTTSRecordAddCompleted, Sub(s, e) done.TrySetResult(e)
        ' Task.Run starts the call on a thread-pool thread with no synchronization context, so
        ' Completed is raised on a worker thread, not posted back. Wait covers only the start;
        ' completion is awaited on the next line.
        Task.Run(Sub() client.TaxiCallTTSRecordAddAsync(phone, ms, customer, text, file, index)).Wait()
        Assert.True(done.Task.Wait(20000), "TaxiCallTTSRecordAddCompleted not raised")
        Return done.Task.Result
    End Function

    <Fact>
    Public Sub TaxiCallTTSRecordAddSyncAndAsyncStoreBothRecordsInOrder()
        Dim address = FreeAddress()
        Dim records = Path.Combine(Path.GetTempPath(), "records-" & Guid.NewGuid().ToString("N") & ".txt")
        ' The stub host appends one tab-separated line per stored record to the given file.
        Dim host = StubMainService.Open(address, records)
        Dim client As New MainServiceSoapClient(New BasicHttpBinding(), New EndpointAddress(address))
        Try
            ' The synchronous call returns the same text the stub stored as its first line.
            Dim first = client.TaxiCallTTSRecordAdd("13800000001", 1765800000123, "C01", "我在人民路口要一辆车", "recordFile\1_1.wav", 1)
            Dim e = AddAsync(client, "13900000002", 1765800060456, "C02", "到火车站", "recordFile\2_7.wav", 7)
            Assert.Null(e.Error)

            ' Two lines in call order: the synchronous record first, then the asynchronous one,
            ' each with its sequence number in field 0.
            Dim lines = File.ReadAllLines(records)
            Assert.Equal(2, lines.Length)
            Assert.Equal(lines(0), first)
            Assert.Equal(lines(1), e.Result)
            ' Fields 1 and 4 are skipped; only the fields the call supplied, plus the sequence
            ' number, are compared.
            Dim f1 = lines(0).Split(ControlChars.Tab)
            Dim f2 = lines(1).Split(ControlChars.Tab)
            Assert.Equal({"1", "13800000001", "1765800000123", "C01", "我在人民路口要一辆车", "recordFile\1_1.wav", "1"},
                         {f1(0), f1(2), f1(3), f1(5), f1(6), f1(7), f1(8)})
            Assert.Equal({"2", "13900000002", "1765800060456", "C02", "到火车站", "recordFile\2_7.wav", "7"},
                         {f2(0), f2(2), f2(3), f2(5), f2(6), f2(7), f2(8)})
        Finally
            ' Abort tears down the channel without a closing exchange, so cleanup does not depend
            ' on the host's state.
            client.Abort()
            host.Close()
            File.Delete(records)
        End Try
    End Sub

    <Fact>
    Public Sub TaxiCallTTSRecordAddWhereNothingListensFailsInBothForms()
        Dim address = FreeAddress()
        Dim client As New MainServiceSoapClient(New BasicHttpBinding(), New EndpointAddress(address))
        ' The synchronous form throws EndpointNotFoundException when nothing listens at the
        ' address.
        Assert.Throws(Of EndpointNotFoundException)(
            Function() client.TaxiCallTTSRecordAdd("13800000001", 1765800000123, "C01", "text", "a.wav", 1))

        ' A new client is made, so the asynchronous failure does not depend on the state the first
        ' failure left behind.
        client = New MainServiceSoapClient(New BasicHttpBinding(), New EndpointAddress(address))
        Dim e = AddAsync(client, "13800000001", 1765800000123, "C01", "text", "a.wav", 1)
        ' The asynchronous form does not throw; it reports the same exception type through
        ' e.Error.
        Assert.IsType(Of EndpointNotFoundException)(e.Error)
        client.Abort()
    End Sub

End Class

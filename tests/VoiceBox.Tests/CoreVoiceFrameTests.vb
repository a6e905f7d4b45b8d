Imports System.Net
Imports System.Net.Sockets
Imports WindowsControlLibrary
Imports WindowsControlLibrary.Voice

Public Class CoreVoiceFrameTests
    Private Const customerID As String = "3715000001"
    ''' <summary>
    ''' The terminal ID is the five characters "00066" followed by the ten-digit customer ID, 15
    ''' characters in all.
    ''' </summary>
    Private Const terminalID As String = "00066" & customerID

    ''' <summary>Reads a request frame the way ClassTaxiVoiceManager.BatchRec does.</summary>
    Private Shared Sub ParseRequest(ByVal frame As Byte(), ByRef cmd As EnumVoiceCmd, ByRef tid As String, ByRef userID As String, ByRef channelID As Byte, ByRef data As Byte())
        ' This is the request layout. Byte 0 is the 0x7E head and byte 1 the command. Bytes 2–11
        ' hold the terminal ID as 10 BCD bytes (20 digits) and bytes 12–16 the user ID as 5 BCD
        ' bytes (10 digits). Byte 17 is the channel, bytes 18–19 the data length, then the data,
        ' then the 0x7F tail.
        Assert.Equal(&H7E, frame(0))
        cmd = frame(1)
        tid = GetBCDStr(frame, 10, 2)
        userID = GetBCDStr(frame, 5, 12)
        channelID = frame(17)
        Dim dataLen As UInt16 = GetShortFromByteArray(frame, 18)
        ' A zero length gives New Byte(-1) {}, an empty array, because the UInt16 minus the
        ' Integer 1 is evaluated as an Integer. The login relies on this.
        data = New Byte(dataLen - 1) {}
        Array.Copy(frame, 20, data, 0, dataLen)
        Assert.Equal(&H7F, frame(20 + dataLen))
        ' A total of 20 header bytes + data + 1 tail byte proves there is nothing after the tail.
        Assert.Equal(21 + dataLen, frame.Length)
    End Sub

    <Fact>
    Public Sub LoginParsesInTheServerLayout()
        Dim cmd As EnumVoiceCmd, tid As String = Nothing, userID As String = Nothing, channel As Byte, data As Byte() = Nothing
        ParseRequest(ModuleFunction.SendLogin(customerID, terminalID, &HFF), cmd, tid, userID, channel, data)
        Assert.Equal(EnumVoiceCmd.登陆请求, cmd)
        ' The 15-character terminal ID fills 20 BCD digits, so it comes back padded with five
        ' leading zeros.
        Assert.Equal("00000" & terminalID, tid)
        Assert.Equal(customerID, userID)
        Assert.Equal(&HFF, channel)
        Assert.Empty(data)
    End Sub

    <Fact>
    Public Sub UploadRequestAndChunkParseInTheServerLayout()
        Dim cmd As EnumVoiceCmd, tid As String = Nothing, userID As String = Nothing, channel As Byte, data As Byte() = Nothing
        ' The upload request's data is: byte 0 the device type, byte 1 the 2, bytes 2–3 the 300 as
        ' a short, byte 4 the phone's length, then the phone from byte 5.
        ParseRequest(ModuleFunction.ReqSendCallVoice(customerID, terminalID, &HFF, EnumAccessDeviceType.CTI, 2, 300, "13800138000"), cmd, tid, userID, channel, data)
        Assert.Equal(EnumVoiceCmd.申请上传接车语音, cmd)
        ' CTI was passed, yet the byte reads back as 司机手机. The assertion holds only if CTI's value
        ' is 司机手机's.
        Assert.Equal(EnumAccessDeviceType.司机手机, CType(data(0), EnumAccessDeviceType))
        Assert.Equal(2, data(1))
        Assert.Equal(300US, GetShortFromByteArray(data, 2))
        Assert.Equal("13800138000", GetStringFromByteArray(data, data(4), 5))

        ' The chunk contains the head and tail values 0x7E and 0x7F. It comes back byte for byte,
        ' so the data is carried unescaped, and ParseRequest finds the tail by length rather than
        ' by searching.
        Dim chunk As Byte() = {&H7E, &H7F, 0, &HFF}
        ParseRequest(ModuleFunction.SendCallVoice(customerID, terminalID, &HFF, EnumAccessDeviceType.PhoneApp, 2, -1, "13800138000", chunk), cmd, tid, userID, channel, data)
        Assert.Equal(EnumVoiceCmd.上传叫车语音, cmd)
        ' The -1 passed for the short is written as its 16-bit two's complement, 0xFFFF = 65535.
        Assert.Equal(65535US, GetShortFromByteArray(data, 2))
        ' The voice bytes follow the 5-byte header plus the phone: 5 + 11 = 16 bytes in.
        Assert.Equal(chunk, data.Skip(5 + data(4)).ToArray())

        ParseRequest(ModuleFunction.EndSendCallVoice(customerID, terminalID, &HFF, EnumAccessDeviceType.CTI, 2, 300, "13800138000"), cmd, tid, userID, channel, data)
        Assert.Equal(EnumVoiceCmd.结束上传接车语音请求, cmd)
        ' The end request carries only the header and the 11-digit phone, with no voice bytes.
        Assert.Equal(5 + 11, data.Length)
    End Sub

    <Fact>
    Public Sub AckSentThroughTITCPParsesInTheClientsLayout()
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Try
            Using client As New TcpClient()
                client.Connect(IPAddress.Loopback, CType(listener.LocalEndpoint, IPEndPoint).Port)
                Using accepted As TcpClient = listener.AcceptTcpClient()
                    ' The ack is sent on the accepted server-side socket through TITCP. Its data
                    ' is 127 as a two-byte array, one of whose bytes equals the 0x7F tail value.
                    ModuleFunction.SendAckCmd(EnumVoiceCmd.申请上传叫车语音确认, EnumVoiceCmdResult.成功, ConvertShortToArray(127), New TITCP(accepted), False, terminalID)

                    client.ReceiveTimeout = 5000
                    Dim buffer As Byte() = New Byte(99) {}
                    Dim frames As New List(Of Byte())
                    ' ClassBatchEntirePacket gathers bytes between a 126 (0x7E) head and a 127
                    ' (0x7F) tail across reads. It raises RecEntirePacket for a complete frame, so
                    ' reading loops until one is raised.
                    Dim bep As New ClassBatchEntirePacket({126}, {127})
                    AddHandler bep.RecEntirePacket, Sub(s As Object, p As Byte()) frames.Add(p)
                    Do While frames.Count = 0
                        Dim n As Integer = client.GetStream().Read(buffer, 0, buffer.Length)
                        ' Read returning 0 means the peer closed before a whole frame came.
                        Assert.True(n > 0)
                        bep.BatchEntirePacket(buffer.Take(n).ToArray(), Nothing)
                    Loop

                    'head, cmd, result, 2-byte length, data, tail (VoiceBoxService.vb / Form2.vb)
                    Dim f As Byte() = frames(0)
                    Dim cmd As EnumVoiceCmd = f(1)
                    Assert.Equal(EnumVoiceCmd.VoiceCmdEndSendCallVoiceAck, cmd)
                    ' Both equalities hold on the same byte, so these two enum names must share
                    ' one value.
                    Assert.Equal(EnumVoiceCmd.ReqSendCallVoiceCodeID, cmd)
                    Assert.Equal(EnumVoiceCmdResult.成功, CType(f(2), EnumVoiceCmdResult))
                    Dim len As Integer = GetShortFromByteArray(f, 3)
                    Assert.Equal(2, len)
                    Assert.Equal(127US, GetShortFromByteArray(f, 5))
                    Assert.Equal(&H7F, f(5 + len))
                    ' The frame is head, cmd, result and 2 length bytes, then data, then the tail:
                    ' 6 + 2 = 8 bytes. This is shorter than a request and is read from offset 3
                    ' for the length.
                    Assert.Equal(6 + len, f.Length)
                End Using
            End Using
        Finally
            listener.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub EnumValuesFollowTheRulesTheCallersRelyOn()
        Dim uploadSteps As EnumVoiceCmd() = {EnumVoiceCmd.申请上传叫车语音确认, EnumVoiceCmd.上传叫车语音确认, EnumVoiceCmd.结束上传接车语音确认}
        ' Each upload step must equal, element by element, the other two names used for it.
        ' Distinct = 3 keeps the three steps apart.
        Assert.Equal(uploadSteps, {EnumVoiceCmd.VoiceCmdEndSendCallVoiceAck, EnumVoiceCmd.VoiceCmdSendCallVoiceAck, EnumVoiceCmd.VoiceCmdAgreeSendCallVoiceAck})
        Assert.Equal(uploadSteps, {EnumVoiceCmd.ReqSendCallVoiceCodeID, EnumVoiceCmd.ReqSendCallVoice, EnumVoiceCmd.ReqEndCallVoice})
        Assert.Equal(3, uploadSteps.Distinct().Count())
        'these empty cases come first in the clients' Select
        For Each firstCase As EnumVoiceCmd In {EnumVoiceCmd.VoiceCmdCallComing, EnumVoiceCmd.VoiceCmdReqSendCallVoiceAck, EnumVoiceCmd.SendTelData}
            ' In a Select Case the first matching case wins. An earlier empty case sharing an
            ' upload step's value would take that step and do nothing.
            Assert.DoesNotContain(firstCase, uploadSteps)
        Next
        Assert.Equal(EnumVoiceCmd.叫车语音下发, CType(143, EnumVoiceCmd))
        Assert.Equal(EnumVoiceCmd.非语音叫车下发, CType(147, EnumVoiceCmd))
        Assert.Equal(EnumVoiceCmdResult.成功, CType(1, EnumVoiceCmdResult))
        'the box's uploads are forwarded as voice calls only for these two sources
        Assert.Contains(EnumAccessDeviceType.CTI, {EnumAccessDeviceType.司机手机, EnumAccessDeviceType.未定义})
        Assert.Contains(EnumAccessDeviceType.PhoneApp, {EnumAccessDeviceType.司机手机, EnumAccessDeviceType.未定义})
        'a new call's isAcked is both 未应答 and 未知_失败; a timed-out one is no longer 未应答
        Assert.Equal(CInt(EnumTaxiCallAckResult.未知_失败), CInt(EnumIsAcked.未应答))
        ' New EnumTaxiCallAckResult() is 0, so 未知_失败 is the default value and also equals 未应答 as
        ' an Integer.
        Assert.Equal(CInt(EnumTaxiCallAckResult.未知_失败), CInt(New EnumTaxiCallAckResult()))
        Assert.NotEqual(CInt(EnumIsAcked.未应答), CInt(EnumTaxiCallAckResult.超时无应答))
    End Sub
End Class

Imports WindowsControlLibrary.Voice

''' <summary>
''' Voice TCP frames. To the server: 7E | cmd | tid 10 BCD | userID 5 BCD | channel | len(2) | data | 7F.
''' From the server: 7E | cmd | result | len(2) | data | 7F.
''' </summary>
Public Module ModuleFunction
    Private Const headFlag As Byte = &H7E
    Private Const endFlag As Byte = &H7F

    ''' <summary>Builds the server's reply frame and sends it on itcp.</summary>
    Public Sub SendAckCmd(ByVal cmd As EnumVoiceCmd, ByVal result As EnumVoiceCmdResult, ByVal data As Byte(), ByVal itcp As TITCP, ByVal writeFile As Boolean, ByVal tid As String)
        Try
            ' 6 + n bytes for n data bytes: head, cmd, result, two length bytes, data, tail; with
            ' 3 data bytes the frame is 9 bytes and the tail sits at index 8.
            Dim sendBytes As Byte() = New Byte(5 + data.Length) {}
            sendBytes(0) = headFlag
            sendBytes(1) = cmd
            sendBytes(2) = result
            ' The length counts the data only; ClassBatchEntirePacket reads this field high byte
            ' first and adds 5 plus the tail to find the frame's end.
            Array.Copy(ConvertShortToArray(CUShort(data.Length)), 0, sendBytes, 3, 2)
            Array.Copy(data, 0, sendBytes, 5, data.Length)
            sendBytes(5 + data.Length) = endFlag

            If writeFile Then
                My.Application.Log.WriteEntry(String.Format("发送 tid:{0},cmd:{1},result:{2},data:{3}", tid, cmd, result, BitConverter.ToString(sendBytes)))
            End If
            ' With no connection the frame is still built and, if asked, logged, but nothing is
            ' sent.
            If itcp IsNot Nothing Then
                itcp.Send(sendBytes)
            End If
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "SendAckCmd:" & tid)
        End Try
    End Sub

    Private Function GetRequestCmd(ByVal cmd As EnumVoiceCmd, ByVal customerID As String, ByVal terminalID As String, ByVal channelID As Byte, ByVal data As Byte()) As Byte()
        ' 21 + n bytes: head 1, cmd 1, tid 10, user 5, channel 1, length 2, data n, tail 1; a
        ' request with no data is 21 bytes with the tail at index 20.
        Dim sendBytes As Byte() = New Byte(20 + data.Length) {}
        Dim index As Integer = 0
        sendBytes(index) = headFlag
        index += 1
        sendBytes(index) = cmd
        index += 1
        ' 10 bytes are taken from the BCD array built for 20 digits, two digits per byte; the user
        ' ID likewise gets 5 bytes for 10 digits.
        Array.Copy(GetBCDArray(terminalID, 20), 0, sendBytes, index, 10)
        index += 10
        Array.Copy(GetBCDArray(customerID, 10), 0, sendBytes, index, 5)
        index += 5
        sendBytes(index) = channelID
        index += 1
        Array.Copy(ConvertShortToArray(CUShort(data.Length)), 0, sendBytes, index, 2)
        index += 2
        Array.Copy(data, 0, sendBytes, index, data.Length)
        index += data.Length
        sendBytes(index) = endFlag
        Return sendBytes
    End Function

    ''' <summary>[callSrc][callChannel][callIndex 2][phoneLen][phone][voice]</summary>
    Private Function GetCallVoiceData(ByVal callSrc As EnumAccessDeviceType, ByVal callChannel As Short, ByVal callIndex As Short, ByVal callPhone As String, ByVal voice As Byte()) As Byte()
        Dim phone As Byte() = ConvertStringToArray(callPhone)
        ' 5 + phone + voice bytes: an 11-byte phone and no voice give 16 bytes.
        Dim data As Byte() = New Byte(4 + phone.Length + voice.Length) {}
        data(0) = callSrc
        ' Only the low byte of the channel is sent.
        data(1) = CByte(callChannel And &HFF)
        ' The mask keeps a negative Short from overflowing CUShort: a callIndex of -1 widens to
        ' -1, and masking gives 65535, sent as FF FF.
        Array.Copy(ConvertShortToArray(CUShort(callIndex And &HFFFF)), 0, data, 2, 2)
        data(4) = CByte(phone.Length)
        Array.Copy(phone, 0, data, 5, phone.Length)
        Array.Copy(voice, 0, data, 5 + phone.Length, voice.Length)
        Return data
    End Function

    Public Function SendLogin(ByVal customerID As String, ByVal terminalID As String, ByVal channelID As Byte) As Byte()
        ' Login, logout and heartbeat carry no data, so each is a 21-byte frame with length 0.
        Return GetRequestCmd(EnumVoiceCmd.登陆请求, customerID, terminalID, channelID, New Byte() {})
    End Function

    Public Function SendLogOut(ByVal customerID As String, ByVal terminalID As String, ByVal channelID As Byte) As Byte()
        Return GetRequestCmd(EnumVoiceCmd.注销请求, customerID, terminalID, channelID, New Byte() {})
    End Function

    Public Function SendHeart(ByVal customerID As String, ByVal terminalID As String, ByVal channelID As Byte) As Byte()
        Return GetRequestCmd(EnumVoiceCmd.心跳包, customerID, terminalID, channelID, New Byte() {})
    End Function

    Public Function ReqSendCallVoice(ByVal customerID As String, ByVal terminalID As String, ByVal channelID As Byte, ByVal callSrc As EnumAccessDeviceType, ByVal callChannel As Short, ByVal callIndex As Short, ByVal callPhone As String) As Byte()
        ' The request and end frames use the same layout as the upload with an empty voice part,
        ' so only the upload itself carries audio.
        Return GetRequestCmd(EnumVoiceCmd.申请上传接车语音, customerID, terminalID, channelID, GetCallVoiceData(callSrc, callChannel, callIndex, callPhone, New Byte() {}))
    End Function

    Public Function SendCallVoice(ByVal customerID As String, ByVal terminalID As String, ByVal channelID As Byte, ByVal callSrc As EnumAccessDeviceType, ByVal callChannel As Short, ByVal callIndex As Short, ByVal callPhone As String, ByVal voice As Byte()) As Byte()
        Return GetRequestCmd(EnumVoiceCmd.上传叫车语音, customerID, terminalID, channelID, GetCallVoiceData(callSrc, callChannel, callIndex, callPhone, voice))
    End Function

    Public Function EndSendCallVoice(ByVal customerID As String, ByVal terminalID As String, ByVal channelID As Byte, ByVal callSrc As EnumAccessDeviceType, ByVal callChannel As Short, ByVal callIndex As Short, ByVal callPhone As String) As Byte()
        Return GetRequestCmd(EnumVoiceCmd.结束上传接车语音请求, customerID, terminalID, channelID, GetCallVoiceData(callSrc, callChannel, callIndex, callPhone, New Byte() {}))
    End Function

    ''' <summary>The address from the region name on (province and city left out); the whole address when it holds no region name.</summary>
    Public Function GetCompactAddr(ByVal address As String, ByVal regionName As String) As String
        ' An empty or Nothing address comes back unchanged, and so does any address when no region
        ' name is given.
        If String.IsNullOrEmpty(address) OrElse String.IsNullOrEmpty(regionName) Then
            Return address
        End If
        Dim index As Integer = address.IndexOf(regionName)
        If index < 0 Then
            Return address
        End If
        ' The text before the first occurrence of the region name is cut: with region 南山区,
        ' 广东省深圳市南山区科技园 becomes 南山区科技园.
        Return address.Substring(index)
    End Function
End Module

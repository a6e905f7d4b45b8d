Imports System.Net
Imports System.Net.Sockets
Imports WindowsControlLibrary.AndroidUdpClient
Imports WindowsControlLibrary.Voice

''' <summary>
''' A passenger or driver app for the tests: a UDP socket on 127.0.0.1 that sends the apps' frames
''' (7D 7D | serial | cmd | userType | deviceType | tidLen | tid | contentLen | content | check | 7E 7E)
''' and keeps every frame it receives.
''' </summary>
Public Class AndroidUdpApp
    Implements IDisposable

    Public Class Frame
        Public serial As UShort
        Public cmd As EnumAndroidUdpCmd
        Public content As Byte()
    End Class

    ''' <summary>
    ''' Port 0 lets the system pick a free loopback port, so several apps can run side by side, and
    ''' replies come back to that port.
    ''' </summary>
    Private ReadOnly udp As New UdpClient(New IPEndPoint(IPAddress.Loopback, 0))
    Private ReadOnly server As IPEndPoint
    ''' <summary>
    ''' Every received frame is kept and none is ever removed; the list is shared by the receive
    ''' thread and the test thread under SyncLock frames, which is also the monitor that WaitFor
    ''' sleeps on.
    ''' </summary>
    Private ReadOnly frames As New List(Of Frame)
    Private ReadOnly receiver As Threading.Thread
    ''' <summary>
    ''' Incremented before each send, so the first frame carries serial 1.
    ''' </summary>
    Private serialNo As UShort = 0
    Public ReadOnly tid As String
    Public ReadOnly userType As EnumClientUserType
    Public ReadOnly deviceType As EnumAccessDeviceType = EnumAccessDeviceType.中科软安卓客户端
    Public lng As Double
    Public lat As Double
    ''' <summary>
    ''' Each Position call reads lng, lat and loadOn again, so a test can change them between sends.
    ''' </summary>
    Public loadOn As EnumLoadOnState = EnumLoadOnState.反转

    Public Sub New(serverPort As Integer, tid As String, userType As EnumClientUserType, lng As Double, lat As Double)
        server = New IPEndPoint(IPAddress.Loopback, serverPort)
        Me.tid = tid
        Me.userType = userType
        Me.lng = lng
        Me.lat = lat
        ' A background thread does not keep the process alive, so a test run that never calls
        ' Dispose still ends.
        receiver = New Threading.Thread(AddressOf ReceiveLoop) With {.IsBackground = True}
        receiver.Start()
    End Sub

    Private Sub ReceiveLoop()
        Try
            Do
                Dim from As New IPEndPoint(IPAddress.Any, 0)
                ' Blocks until a datagram arrives; once Dispose closes the socket, Receive throws
                ' and the empty Catch ends the loop.
                Dim data = udp.Receive(from)
                Dim f As New Frame
                f.serial = CUShort(data(2) * 256 + data(3))
                f.cmd = CType(data(4), EnumAndroidUdpCmd)
                ' The offsets follow the frame layout: for tid "T1", n is 2, the content length
                ' sits at bytes 10 and 11, and the content starts at byte 12.
                Dim n = data(7)
                Dim m = data(8 + n) * 256 + data(9 + n)
                f.content = data.Skip(10 + n).Take(m).ToArray()
                SyncLock frames
                    frames.Add(f)
                    ' Wakes any WaitFor call that is blocked on frames.
                    Threading.Monitor.PulseAll(frames)
                End SyncLock
            Loop
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Sends one frame and returns its serial number.</summary>
    Public Function Send(cmd As EnumAndroidUdpCmd, content As Byte()) As UShort
        serialNo = CUShort(serialNo + 1)
        Dim tidBytes = Text.Encoding.ASCII.GetBytes(tid)
        Dim b As New List(Of Byte) From {&H7D, &H7D}
        b.AddRange(U16(serialNo))
        b.Add(cmd)
        b.Add(userType)
        b.Add(deviceType)
        b.Add(CByte(tidBytes.Length))
        b.AddRange(tidBytes)
        b.AddRange(U16(content.Length))
        b.AddRange(content)
        ' The check byte is written as 0, followed by the closing 7E 7E.
        b.AddRange({0, &H7E, &H7E})
        udp.Send(b.ToArray(), b.Count, server)
        Return serialNo
    End Function

    ''' <summary>Sends the 24-byte position block followed by more content.</summary>
    Public Function SendWithPosition(cmd As EnumAndroidUdpCmd, ParamArray more As Byte()()) As UShort
        ' The position block comes first, then each extra block in the order given.
        Dim b As New List(Of Byte)(Position())
        For Each m In more
            b.AddRange(m)
        Next
        Return Send(cmd, b.ToArray())
    End Function

    Public Function Position() As Byte()
        Dim b As New List(Of Byte)
        ' 14 digits pack into 7 bytes; with 4 bytes each for lng and lat, 2 plus 2 from the next
        ' two fields and 1+2+1+1 from the rest, the block is 24 bytes.
        b.AddRange(Bcd(Now.ToString("yyyyMMddHHmmss")))
        b.AddRange(Bcd(Coord(lng)))
        b.AddRange(Bcd(Coord(lat)))
        b.AddRange(Bcd("0300"))
        b.AddRange(Bcd("0100"))
        b.Add(EnumIsValideGps.高精度)
        b.AddRange(U16(90))
        b.Add(loadOn)
        b.Add(120)
        Return b.ToArray()
    End Function

    ''' <summary>The first received frame with this command that satisfies the condition, waiting up to 5 s.</summary>
    Public Function WaitFor(cmd As EnumAndroidUdpCmd, Optional cond As Func(Of Frame, Boolean) = Nothing, Optional timeoutMs As Integer = 5000) As Frame
        Dim until = Date.Now.AddMilliseconds(timeoutMs)
        SyncLock frames
            Do
                ' Frames already received are searched first, so a reply that arrived before the
                ' call is still found; because frames are kept, repeated calls return the same
                ' first match unless cond tells them apart, for example by serial.
                Dim f = frames.FirstOrDefault(Function(x) x.cmd = cmd AndAlso (cond Is Nothing OrElse cond(x)))
                If f IsNot Nothing Then Return f
                Dim left = until - Date.Now
                If left <= TimeSpan.Zero Then Return Nothing
                ' Wait releases the lock until ReceiveLoop pulses or the remaining time runs out;
                ' the loop then searches again.
                Threading.Monitor.Wait(frames, left)
            Loop
        End SyncLock
    End Function

    Public Function Received(cmd As EnumAndroidUdpCmd) As List(Of Frame)
        SyncLock frames
            ' Returns a copy, so the caller can enumerate it while new frames keep arriving.
            Return frames.Where(Function(x) x.cmd = cmd).ToList()
        End SyncLock
    End Function

    Public Shared Function U16(v As Integer) As Byte()
        ' Big-endian low 16 bits: 300 gives {&H01, &H2C}.
        Return {CByte(v >> 8 And &HFF), CByte(v And &HFF)}
    End Function

    Public Shared Function Coord(v As Double) As String
        ' Scales to five decimals as an 8-digit string: 116.39748 gives "11639748".
        Return CLng(Math.Round(v * 100000)).ToString("00000000")
    End Function

    Public Shared Function Bcd(digits As String) As Byte()
        ' Packs two digits per byte, high nibble first: "0300" gives {&H03, &H00}; with an odd
        ' count, the last digit is dropped.
        Dim r(digits.Length \ 2 - 1) As Byte
        For k = 0 To r.Length - 1
            r(k) = CByte((AscW(digits(2 * k)) - 48) * 16 + (AscW(digits(2 * k + 1)) - 48))
        Next
        Return r
    End Function

    Public Shared Function FromBcd(b As Byte(), offset As Integer, count As Integer) As Long
        Dim s = ""
        For k = offset To offset + count - 1
            ' The inverse of Bcd: {&H12, &H34} gives "1234", so the result is 1234.
            s &= (b(k) >> 4).ToString() & (b(k) And &HF).ToString()
        Next
        Return CLng(s)
    End Function

    Public Shared Function Str(s As String) As Byte()
        Dim t = Text.Encoding.ASCII.GetBytes(s)
        ' Length-prefixed ASCII: "ab" gives {2, &H61, &H62}; CByte throws when the text is longer
        ' than 255 bytes.
        Return (New Byte() {CByte(t.Length)}).Concat(t).ToArray()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        udp.Close()
    End Sub
End Class

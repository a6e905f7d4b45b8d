''' <summary>
''' Cuts a byte stream into whole frames that start with the head bytes and end with the tail bytes,
''' keeping a frame that is split across calls until the rest arrives. Payloads are binary and can
''' hold the tail bytes, so the frame's own length field gives its end:
''' a one-byte head is the voice server's reply (head, cmd, result, len(2), data, tail);
''' a two-byte head is the Android UDP frame (head(2), serial(2), cmd, user type, device type,
''' id len N, id, content len M (2), content, check byte, tail(2)).
''' </summary>
Public Class ClassBatchEntirePacket
    Public Event RecEntirePacket(ByVal sender As Object, ByVal entirePacket() As Byte)
    ''' <summary>Bytes that are not part of a whole frame and were dropped.</summary>
    Public Event RecEntirePacketLog(ByVal sender As Object, ByVal entirePacket() As Byte, ByVal isWriteLog As Boolean)

    Private headBytes As Byte()
    Private endBytes As Byte()
    Private remainBytes As New List(Of Byte)
    Private batchLock As New Object

    Public Sub New(ByVal head As Byte(), ByVal tail As Byte())
        headBytes = head
        endBytes = tail
    End Sub

    Public Sub BatchEntirePacket(ByVal recBytes As Byte(), ByVal state As Object)
        Dim packets As New List(Of Byte())
        Dim rejects As New List(Of Byte())
        SyncLock batchLock
            remainBytes.AddRange(recBytes)
            Do
                Dim headIndex As Integer = FindHead()
                If headIndex < 0 Then
                    '保留可能是包头开始的最后几个字节
                    Dim keep As Integer = Math.Min(headBytes.Length - 1, remainBytes.Count)
                    If remainBytes.Count > keep Then
                        rejects.Add(remainBytes.GetRange(0, remainBytes.Count - keep).ToArray())
                        remainBytes.RemoveRange(0, remainBytes.Count - keep)
                    End If
                    Exit Do
                End If
                If headIndex > 0 Then
                    rejects.Add(remainBytes.GetRange(0, headIndex).ToArray())
                    remainBytes.RemoveRange(0, headIndex)
                End If

                Dim packetLen As Integer = GetPacketLength()
                If packetLen < 0 OrElse remainBytes.Count < packetLen Then
                    Exit Do
                End If
                If IsMatchAt(endBytes, packetLen - endBytes.Length) Then
                    packets.Add(remainBytes.GetRange(0, packetLen).ToArray())
                    remainBytes.RemoveRange(0, packetLen)
                Else
                    '长度与包尾不符,丢弃包头,从下一个包头重新开始
                    rejects.Add(remainBytes.GetRange(0, headBytes.Length).ToArray())
                    remainBytes.RemoveRange(0, headBytes.Length)
                End If
            Loop
        End SyncLock

        For Each rejectBytes As Byte() In rejects
            RaiseEvent RecEntirePacketLog(state, rejectBytes, True)
        Next
        For Each packet As Byte() In packets
            RaiseEvent RecEntirePacket(state, packet)
        Next
    End Sub

    Private Function FindHead() As Integer
        For i As Integer = 0 To remainBytes.Count - headBytes.Length
            If IsMatchAt(headBytes, i) Then Return i
        Next
        Return -1
    End Function

    Private Function IsMatchAt(ByVal flag As Byte(), ByVal index As Integer) As Boolean
        For j As Integer = 0 To flag.Length - 1
            If remainBytes(index + j) <> flag(j) Then Return False
        Next
        Return True
    End Function

    ''' <summary>The whole length of the frame at the start of the buffer, or -1 while its length field has not arrived.</summary>
    Private Function GetPacketLength() As Integer
        If headBytes.Length = 1 Then
            If remainBytes.Count < 5 Then Return -1
            Return 5 + ReadShort(3) + endBytes.Length
        Else
            If remainBytes.Count < 8 Then Return -1
            Dim idLen As Integer = remainBytes(7)
            If remainBytes.Count < 10 + idLen Then Return -1
            Return 10 + idLen + ReadShort(8 + idLen) + 1 + endBytes.Length
        End If
    End Function

    Private Function ReadShort(ByVal index As Integer) As Integer
        Return (CInt(remainBytes(index)) << 8) Or remainBytes(index + 1)
    End Function
End Class

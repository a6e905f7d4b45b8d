Imports WindowsControlLibrary

Public Class CoreFramingTests
    ''' <summary>
    ''' Feeds the chunks in order to one ClassBatchEntirePacket, so a frame cut across chunks is
    ''' joined on a later call. Each frame raised must carry, as its sender, the state object passed
    ''' with the data.
    ''' </summary>
    Private Shared Function Collect(ByVal head As Byte(), ByVal tail As Byte(), ByVal chunks As Byte()(), ByVal state As Object) As List(Of Byte())
        Dim frames As New List(Of Byte())
        Dim bep As New ClassBatchEntirePacket(head, tail)
        AddHandler bep.RecEntirePacket, Sub(sender As Object, packet As Byte())
                                            Assert.Same(state, sender)
                                            frames.Add(packet)
                                        End Sub
        For Each chunk As Byte() In chunks
            bep.BatchEntirePacket(chunk, state)
        Next
        Return frames
    End Function

    <Fact>
    Public Sub TwoReplyFramesOneSplitWithNoiseBeforeTheHeadGiveExactlyTwoFrames()
        Dim f1 As Byte() = {&H7E, 129, 1, 0, 0, &H7F}
        Dim f2 As Byte() = {&H7E, 140, 1, 0, 2, &H12, &H34, &H7F}
        ' Three noise bytes, then f1 (6 bytes) and f2 (8 bytes), make 17 bytes. Cutting at 12
        ' leaves f1 whole in the first chunk but only f2's first three bytes (7E, 140, 1), so f2
        ' must be assembled across two calls.
        Dim stream As Byte() = New Byte() {1, 2, 3}.Concat(f1).Concat(f2).ToArray()
        Dim state As New TcpClientConnState
        Dim frames = Collect({&H7E}, {&H7F}, {stream.Take(12).ToArray(), stream.Skip(12).ToArray()}, state)

        Assert.Equal(2, frames.Count)
        Assert.Equal(f1, frames(0))
        Assert.Equal(f2, frames(1))
    End Sub

    <Fact>
    Public Sub ReplyWhoseDataHoldsTheTailByteStaysWhole()
        'callId 127 is 00 7F
        Dim f As Byte() = {&H7E, 140, 1, 0, 2, &H0, &H7F, &H7F}
        ' The data's 7F is followed by the real tail 7F. The frame must come out at all 8 bytes,
        ' not end at the first tail byte.
        Dim frames = Collect({&H7E}, {&H7F}, {f}, Nothing)
        Assert.Single(frames)
        Assert.Equal(f, frames(0))
    End Sub

    <Fact>
    Public Sub UdpFrameWithHeadAndTailBytesInItsContentStaysWhole()
        '7D 7D | serial | cmd | user type | device type | id len | id | content len | content | check | 7E 7E
        Dim f As Byte() = {&H7D, &H7D, 0, 5, 10, 1, 12, 2, &H41, &H42, 0, 4, &H7E, &H7E, &H7D, &H7D, 0, &H7E, &H7E}
        ' The frame is 19 bytes, and its content holds 7E 7E 7D 7D, the two-byte tail and head.
        ' Split after 5 bytes, it must still arrive whole.
        Dim frames = Collect({&H7D, &H7D}, {&H7E, &H7E}, {f.Take(5).ToArray(), f.Skip(5).ToArray()}, Nothing)
        Assert.Single(frames)
        Assert.Equal(f, frames(0))
    End Sub

    <Fact>
    Public Sub HeadWithoutItsTailIsDroppedAndTheNextFrameFound()
        ' bad starts with the head but reaches good's head without a tail byte.
        Dim bad As Byte() = {&H7E, 129, 1, 0, 0, &H11}
        Dim good As Byte() = {&H7E, 131, 1, 0, 0, &H7F}
        Dim rejected As New List(Of Byte())
        Dim frames As New List(Of Byte())
        Dim bep As New ClassBatchEntirePacket({&H7E}, {&H7F})
        AddHandler bep.RecEntirePacket, Sub(s As Object, p As Byte()) frames.Add(p)
        ' The rejected bytes may be reported in pieces, so they are joined before being compared
        ' with bad.
        AddHandler bep.RecEntirePacketLog, Sub(s As Object, p As Byte(), w As Boolean) rejected.Add(p)
        bep.BatchEntirePacket(bad.Concat(good).ToArray(), Nothing)

        Assert.Single(frames)
        Assert.Equal(good, frames(0))
        Assert.Equal(bad, rejected.SelectMany(Function(r) r).ToArray())
    End Sub
End Class

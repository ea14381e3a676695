''' <summary>
''' Checks that TransportStreamFile accepts eight null packets written bare or each behind a 4-byte
''' prefix, returns 188-byte packets starting 0x47 0x1F in both cases, and refuses a file holding
''' one 2,048-byte block of zeros.
''' </summary>
Public Class TransportStreamFileTests
    <Fact>
    Public Sub AcceptsPacketsOf188And192BytesAndRefusesOthers()
        Dim packets As List(Of Byte()) = NullPackets(8)
        For Each timestamp As Boolean In {False, True}
            Dim tsf As New TransportStreamFile(WriteStream(".ts", packets, timestamp), 0)
            Assert.True(tsf.IsEffectiveFile())
            Dim packet(187) As Byte
            Assert.Equal(188, tsf.GetPacket(packet))
            Assert.Equal(&H47, packet(0))
            Assert.Equal(&H1F, packet(1))
            tsf.Close()
        Next
        Dim other As New TransportStreamFile(WriteStream(".ts", {New Byte(2047) {}}), 0)
        Assert.False(other.IsEffectiveFile())
        other.Close()
    End Sub
End Class

Option Strict On

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends one extended event descriptor's two text runs to eedItem at eedItemIndex, so
    ''' successive descriptors build one buffer. The byte at offset 7 is the first run's length and
    ''' the run starts at offset 8; the byte just after it is the second run's length. In the test's
    ''' first descriptor, 6 bytes of 出演者 fill offsets 8 to 13, offset 14 holds 8, and 山田太郎 fills
    ''' offsets 15 to 22.
    ''' </summary>
    Private Sub parseExtendedEventDescriptor(ByVal pid As Integer, ByVal payloads() As m2tsViewerProc.Payload, ByVal descriptorIndex As Integer)
        Dim lengthOfItem As Integer
        Dim lengthOfText As Integer

        lengthOfItem = payloads(pid).data(descriptorIndex + 7)
        lengthOfText = payloads(pid).data(descriptorIndex + 8 + lengthOfItem)

        ' This is the most one call can add: 4 separator bytes, two 15-byte prefixes, a 2-byte
        ' line break and both runs. With a 100-byte buffer, the index at 90 and runs of 6 and 8,
        ' 140 bytes are needed, so the buffer grows to Max(140, 200) = 200; doubling spares later
        ' calls a resize.
        Dim required As Integer = eedItemIndex + 4 + 15 + lengthOfItem + 2 + 15 + lengthOfText
        If required > eedItem.Length Then
            ReDim Preserve eedItem(Math.Max(required, eedItem.Length * 2) - 1)
        End If

        Dim i, j As Integer

        ' A blank line goes between this descriptor's text and earlier text only when both exist;
        ' each 13 10 decodes as one line break.
        If (eedItemIndex > 0) And (lengthOfItem > 0) Then
            eedItem(eedItemIndex + 0) = 13
            eedItem(eedItemIndex + 1) = 10
            eedItem(eedItemIndex + 2) = 13
            eedItem(eedItemIndex + 3) = 10
            eedItemIndex += 4
        End If

        ' Each run gets a prefix of LS0, LS2R and designations to G0 through G3. Once the runs sit
        ' side by side, a shift or designation made inside one run then cannot change how the next
        ' is read.
        If (lengthOfItem > 0) Then
            eedItem(eedItemIndex + 0) = 15
            eedItem(eedItemIndex + 1) = 27
            eedItem(eedItemIndex + 2) = 125
            eedItem(eedItemIndex + 3) = 27

            eedItem(eedItemIndex + 4) = 36
            eedItem(eedItemIndex + 5) = 57

            eedItem(eedItemIndex + 6) = 27
            eedItem(eedItemIndex + 7) = 41
            eedItem(eedItemIndex + 8) = 54

            eedItem(eedItemIndex + 9) = 27
            eedItem(eedItemIndex + 10) = 42
            eedItem(eedItemIndex + 11) = 55

            eedItem(eedItemIndex + 12) = 27
            eedItem(eedItemIndex + 13) = 43
            eedItem(eedItemIndex + 14) = 56

            eedItemIndex += 15
        End If

        For i = 0 To lengthOfItem - 1
            eedItem(eedItemIndex) = payloads(pid).data(descriptorIndex + 7 + 1 + i)
            eedItemIndex += 1
        Next
        ' One line break separates the two runs. When the first run is empty, neither this break
        ' nor the second prefix is written, and the second run is copied bare.
        If (lengthOfItem > 0) Then
            eedItem(eedItemIndex + 0) = 13
            eedItem(eedItemIndex + 1) = 10
            eedItemIndex += 2
        End If

        If (lengthOfItem > 0) Then
            eedItem(eedItemIndex + 0) = 15
            eedItem(eedItemIndex + 1) = 27
            eedItem(eedItemIndex + 2) = 125
            eedItem(eedItemIndex + 3) = 27

            eedItem(eedItemIndex + 4) = 36
            eedItem(eedItemIndex + 5) = 57

            eedItem(eedItemIndex + 6) = 27
            eedItem(eedItemIndex + 7) = 41
            eedItem(eedItemIndex + 8) = 54

            eedItem(eedItemIndex + 9) = 27
            eedItem(eedItemIndex + 10) = 42
            eedItem(eedItemIndex + 11) = 55

            eedItem(eedItemIndex + 12) = 27
            eedItem(eedItemIndex + 13) = 43
            eedItem(eedItemIndex + 14) = 56

            eedItemIndex += 15
        End If

        For j = 0 To lengthOfText - 1
            eedItem(eedItemIndex) = payloads(pid).data(descriptorIndex + 8 + 1 + lengthOfItem + j)
            eedItemIndex += 1
        Next
    End Sub

    ''' <summary>
    ''' Shows up to three genre pairs. Each entry is two bytes from offset 2, and only its first
    ''' byte, holding two 4-bit levels, is read. Each length check exits once no entry is left, and
    ''' unreached boxes keep their text. The test's length-4 body 01 FF 70 FF gives levels 0 and 1,
    ''' then 7 and 0, and exits at 4 &lt; 6.
    ''' </summary>
    Private Sub parseContentDescriptor(ByVal pid As Integer, ByVal payloads() As m2tsViewerProc.Payload, ByVal descriptorIndex As Integer)
        Dim content1_1 As Integer
        Dim content1_2 As Integer
        Dim content2_1 As Integer
        Dim content2_2 As Integer
        Dim content3_1 As Integer
        Dim content3_2 As Integer
        Dim contentDescriptorLength As Integer
        Dim genreTable As New ContentGenre

        contentDescriptorLength = payloads(pid).data(descriptorIndex + 1)

        If contentDescriptorLength < 1 * 2 Then Exit Sub
        content1_1 = (payloads(pid).data(descriptorIndex + 2) And &HF0) >> 4
        content1_2 = payloads(pid).data(descriptorIndex + 2) And &HF
        tbCdContentNibbleLevel1_1.Text = genreTable.contentGenre1(content1_1)
        tbCdContentNibbleLevel1_2.Text = genreTable.contentGenre2(content1_1, content1_2)

        If contentDescriptorLength < 2 * 2 Then Exit Sub
        content2_1 = (payloads(pid).data(descriptorIndex + 4) And &HF0) >> 4
        content2_2 = payloads(pid).data(descriptorIndex + 4) And &HF
        tbCdContentNibbleLevel2_1.Text = genreTable.contentGenre1(content2_1)
        tbCdContentNibbleLevel2_2.Text = genreTable.contentGenre2(content2_1, content2_2)

        If contentDescriptorLength < 3 * 2 Then Exit Sub
        content3_1 = (payloads(pid).data(descriptorIndex + 6) And &HF0) >> 4
        content3_2 = payloads(pid).data(descriptorIndex + 6) And &HF
        tbCdContentNibbleLevel3_1.Text = genreTable.contentGenre1(content3_1)
        tbCdContentNibbleLevel3_2.Text = genreTable.contentGenre2(content3_1, content3_2)
    End Sub

    Private Sub parsePartialTransportStreamDescriptor(ByVal pid As Integer, ByVal payloads() As m2tsViewerProc.Payload, ByVal descriptorIndex As Integer)
        Dim peakRate As Integer

        peakRate = ((payloads(pid).data(descriptorIndex + 2) And &H3F) << 16) Or (CInt(payloads(pid).data(descriptorIndex + 3)) << 8) Or payloads(pid).data(descriptorIndex + 4)
    End Sub

    ''' <summary>
    ''' Offsets 3 and 4 hold the MJD, high byte first, and the times are BCD, so printing each byte
    ''' as two hex digits shows its decimal digits. The test's EC 11 21 30 00 00 30 00 gives MJD
    ''' 60433 (2024/05/03), 21:30:00 and 00:30:00.
    ''' </summary>
    Private Sub parsePartialTSTimeDescriptor(ByVal pid As Integer, ByVal payloads() As m2tsViewerProc.Payload, ByVal descriptorIndex As Integer)
        Dim mjd_ As Integer
        Dim hour_ As Integer
        Dim minute_ As Integer
        Dim second_ As Integer
        Dim duration_hour As Integer
        Dim duration_minute As Integer
        Dim duration_second As Integer

        mjd_ = payloads(pid).data(descriptorIndex + 3) * 256 + payloads(pid).data(descriptorIndex + 4)
        hour_ = payloads(pid).data(descriptorIndex + 5)
        minute_ = payloads(pid).data(descriptorIndex + 6)
        second_ = payloads(pid).data(descriptorIndex + 7)
        tbPtstdEventStartTimeMJD.Text = m2tsViewerProc.MJDtoDateString(mjd_)
        tbPtstdEventStartTimeBCD.Text = hour_.ToString("X2") + ":" + minute_.ToString("X2") + ":" + second_.ToString("X2")
        duration_hour = payloads(pid).data(descriptorIndex + 8)
        duration_minute = payloads(pid).data(descriptorIndex + 9)
        duration_second = payloads(pid).data(descriptorIndex + 10)
        tbPtstdDuration.Text = duration_hour.ToString("X2") + ":" + duration_minute.ToString("X2") + ":" + duration_second.ToString("X2")
    End Sub

    Private Sub parseTSInformationDescriptor(ByVal pid As Integer, ByVal payloads() As m2tsViewerProc.Payload, ByVal descriptorIndex As Integer)
        Dim RemoconKeyId As Integer
        Dim lengthOfTSName As Integer
        Dim TSName As String

        RemoconKeyId = payloads(pid).data(descriptorIndex + 2)
        tbTsidRemoteControlKeyId.Text = RemoconKeyId.ToString

        ' The name's length is the top six bits of offset 3, so 0 to 63 bytes, and the name starts
        ' at offset 4. The test writes 4 << 2 = 16, which shifts back to the 4 bytes of 東京.
        lengthOfTSName = (payloads(pid).data(descriptorIndex + 3) And &HFC) >> 2

        TSName = m2tsViewerProc.decodeString(payloads(pid).data, lengthOfTSName, descriptorIndex + 4)
        tbTsidTsName.Text = TSName

    End Sub

End Class

''' <summary>Files dropped on the main window, and the tables and descriptors it shows of them.</summary>
Public Class OpenFileTests
    ' Names in the kanji set, which is in GL at the start of a text.
    Shared ReadOnly テスト放送 As Byte() = {&H25, &H46, &H25, &H39, &H25, &H48, &H4A, &H7C, &H41, &H77}
    Shared ReadOnly 総合テレビ As Byte() = {&H41, &H6D, &H39, &H67, &H25, &H46, &H25, &H6C, &H25, &H53}
    Shared ReadOnly 東京 As Byte() = {&H45, &H6C, &H35, &H7E}
    ''' <summary>
    ''' The three ASCII bytes of the language code that the short and extended event descriptors
    ''' carry near their start.
    ''' </summary>
    Shared ReadOnly jpn As Byte() = {&H6A, &H70, &H6E}
    ' 2024/05/03 (MJD 60433) 21:30:00, for 30 minutes.
    Shared ReadOnly startAndDuration As Byte() = {&HEC, &H11, &H21, &H30, &H0, &H0, &H30, &H0}

    Shared Function Sdt(ByVal transportStreamId As Integer) As Byte()
        ' 0xC7 gives version_number 3 ((0xC7 >> 1) And 0x1F) and current_next_indicator 1. Section
        ' numbers 0 and 0 and original_network_id 0x7FE0 follow, then service 0x0400, whose loop
        ' holds a service descriptor and a TS information descriptor with key id 5.
        Return Section(&H42, {CByte(transportStreamId >> 8), CByte(transportStreamId And &HFF), &HC7, 0, 0, &H7F, &HE0, &HFF, &H4, &H0, &HFC},
                       DescriptorLoop(&H80,
                           Descriptor(&H48, {&H1}, Text(テスト放送), Text(総合テレビ)),
                           Descriptor(&HCD, {&H5, CByte(東京.Length << 2)}, 東京)))
    End Function

    ''' <summary>
    ''' The byte after the language code counts both texts with their own length bytes. The final 0
    ''' is an empty last text, so each descriptor adds one description and one item.
    ''' </summary>
    Shared Function ExtendedEvent(ByVal number As Byte, ByVal description As Byte(), ByVal item As Byte()) As Byte()
        Dim items As Byte() = Concat(Text(description), Text(item))
        Return Descriptor(&H4E, {number}, jpn, {CByte(items.Length)}, items, {0})
    End Function

    ' An EIT whose short event text (晴れ 50 times) carries it into a second packet.
    Shared ReadOnly eit As Byte() = Section(&H4E, {&H4, &H0, &HC3, 0, 1, &H7F, &HE0, &H7F, &HE0, 1, &H4E, &H0, &H1}, startAndDuration,
        DescriptorLoop(&H80,
            Descriptor(&H4D, jpn, Text(&H3A, &H23, &H46, &H7C, &HCE, &H45, &H37, &H35, &H24),
                       Text(Enumerable.Repeat(New Byte() {&H40, &H32, &H24, &H6C}, 50).SelectMany(Function(b) b).ToArray())),
            ExtendedEvent(&H1, {&H3D, &H50, &H31, &H69, &H3C, &H54}, {&H3B, &H33, &H45, &H44, &H42, &H40, &H4F, &H3A}),
            ExtendedEvent(&H11, {&H48, &H56, &H41, &H48, &H46, &H62, &H4D, &H46}, {&H45, &H37, &H35, &H24, &H4D, &H3D, &H4A, &H73}),
            Descriptor(&H54, {&H1, &HFF, &H70, &HFF})))

    ''' <summary>
    ''' 0xC5 gives version 2 and current_next 1. The transmission info loop holds one partial TS
    ''' time descriptor of 2 + 13 = 15 bytes, the length the test expects, and the service loop
    ''' repeats the SDT's service descriptor for 0x0400.
    ''' </summary>
    Shared ReadOnly sit As Byte() = Section(&H7F, {&HFF, &HFF, &HC5, 0, 0},
                                            DescriptorLoop(&HF0, Descriptor(&HC3, {0}, startAndDuration, {0, 0, 0, &HF8})),
                                            {&H4, &H0}, DescriptorLoop(&H80, Descriptor(&H48, {&H1}, Text(テスト放送), Text(総合テレビ))))

    Shared Function BroadcastStream(Optional ByVal adaptationField As Boolean = False) As String
        Return WriteStream(".ts", Packets(&H11, Sdt(&H7FE0), adaptationField).Concat(Packets(&H12, eit, adaptationField)).Concat(NullPackets(2)))
    End Function

    ''' <summary>
    ''' Each TextBox becomes "name=text", found by descending through every nested container in
    ''' Controls order, so two forms can be compared field by field.
    ''' </summary>
    Shared Function Fields(ByVal control As Control) As IEnumerable(Of String)
        Return control.Controls.Cast(Of Control)().SelectMany(Function(c) If(TypeOf c Is TextBox, {c.Name & "=" & c.Text}, Fields(c)))
    End Function

    <Fact>
    Public Sub ShowsTheSdtAndEitOfATsFile()
        Using form As New DropTarget()
            Dim path As String = BroadcastStream()
            form.trbConfigReadPosition.Value = 0
            form.Drop(path)
            Assert.Equal(path & " - m2ts Viewer", form.Text)
            ' section_length counts the bytes after it, so it is the built section less table_id
            ' and the two length bytes.
            Assert.Equal({"0x42", (Sdt(&H7FE0).Length - 3).ToString(), "0x7FE0", "3", "1", "0", "0", "0x7FE0"},
                         {form.tbSdtTableId.Text, form.tbSdtSectionLength.Text, form.tbSdtTransportStreamId.Text, form.tbSdtVersionNumber.Text,
                          form.tbSdtCurrentNextIndicator.Text, form.tbSdtSectionNumber.Text, form.tbSdtLastSectionNumber.Text, form.tbSdtOriginalNetworkId.Text})
            Assert.Equal("テスト放送", form.tbSdServiceProviderName.Text)
            Assert.Equal("総合テレビ", form.tbSdServiceName.Text)
            Assert.Equal("5", form.tbTsidRemoteControlKeyId.Text)
            Assert.Equal("東京", form.tbTsidTsName.Text)

            ' 0xC3 gives version 1 and current_next 1, and the section is 0 of last 1. Start and
            ' duration are startAndDuration's BCD bytes shown as digits.
            Assert.Equal({"0x4E", (eit.Length - 3).ToString(), "0x0400", "1", "1", "0", "1", "0x7FE0", "0x7FE0", "1", "0x4E", "2024/05/03", "21:30:00", "00:30:00"},
                         {form.tbEitTableId.Text, form.tbEitSectionLength.Text, form.tbEitServiceId.Text, form.tbEitVersionNumber.Text,
                          form.tbEitCurrentNextIndicator.Text, form.tbEitSectionNumber.Text, form.tbEitLastSectionNumber.Text,
                          form.tbEitTransportStreamId.Text, form.tbEitOriginalNetworkId.Text, form.tbEitSegmentLastSectionNumber.Text,
                          form.tbEitLastTableId.Text, form.tbEitStartTimeMJD.Text, form.tbEitStartTimeBCD.Text, form.tbEitDuration.Text})
            Assert.Equal("今日の天気", form.tbSedProgramName.Text)
            Assert.Equal(String.Concat(Enumerable.Repeat("晴れ", 50)), form.tbSedProgramDescription.Text)
            ' The two extended event descriptors join as description, line break, item, with a
            ' blank line between descriptors.
            Assert.Equal("出演者" & vbCrLf & "山田太郎" & vbCrLf & vbCrLf & "番組内容" & vbCrLf & "天気予報", form.tbEedItem.Text)
            ' The content descriptor's bytes 0x01 and 0x70 give two level pairs, and its length of
            ' 4 leaves the third pair empty.
            Assert.Equal({"ニュース／報道", "天気", "アニメ／特撮", "国内アニメ", "", ""},
                         {form.tbCdContentNibbleLevel1_1.Text, form.tbCdContentNibbleLevel1_2.Text, form.tbCdContentNibbleLevel2_1.Text,
                          form.tbCdContentNibbleLevel2_2.Text, form.tbCdContentNibbleLevel3_1.Text, form.tbCdContentNibbleLevel3_2.Text})
        End Using
    End Sub

    <Fact>
    Public Sub ReadsSectionsAfterAnAdaptationField()
        Using plain As New DropTarget(), adapted As New DropTarget()
            plain.trbConfigReadPosition.Value = 0
            plain.Drop(BroadcastStream())
            adapted.trbConfigReadPosition.Value = 0
            adapted.Drop(BroadcastStream(adaptationField:=True))
            ' Checked on its own, so the comparison below cannot pass when neither form read
            ' anything.
            Assert.Equal("0x4E", adapted.tbEitTableId.Text)
            Assert.Equal(Fields(plain), Fields(adapted))
        End Using
    End Sub

    <Fact>
    Public Sub ShowsTheSitOfAnM2tsFile()
        Using form As New DropTarget()
            form.trbConfigReadPosition.Value = 0
            ' Each packet gets a 4-byte prefix, so the file is read as 192-byte packets, and the
            ' SIT alone fills the SIT, partial TS time and service name fields.
            form.Drop(WriteStream(".m2ts", Packets(&H1F, sit).Concat(NullPackets(3)), timestamp:=True))
            Assert.Equal({"0x7F", (sit.Length - 3).ToString(), "2", "1", "0", "0", "15"},
                         {form.tbSitTableId.Text, form.tbSitSectionLength.Text, form.tbSitVersionNumber.Text, form.tbSitCurrentNextIndicator.Text,
                          form.tbSitSectionNumber.Text, form.tbSitLastSectionNumber.Text, form.tbSitTransmissionInfoLoopLength.Text})
            Assert.Equal({"2024/05/03", "21:30:00", "00:30:00"},
                         {form.tbPtstdEventStartTimeMJD.Text, form.tbPtstdEventStartTimeBCD.Text, form.tbPtstdDuration.Text})
            Assert.Equal("総合テレビ", form.tbSdServiceName.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ReadsOnUntilATableItHasBegunIsWhole()
        ' The SIT is whole (a second one begins) while the EIT's second packet is still to come.
        Dim eitPackets As List(Of Byte()) = Packets(&H12, eit)
        Using form As New DropTarget()
            form.trbConfigReadPosition.Value = 0
            ' The description and the genre both lie beyond the EIT's first 184 payload bytes, so
            ' they show only if reading goes on past both SITs.
            form.Drop(WriteStream(".ts", {eitPackets(0)}.Concat(Packets(&H1F, sit)).Concat(Packets(&H1F, sit)).Concat(eitPackets.Skip(1)).Concat(NullPackets(2))))
            Assert.Equal("0x7F", form.tbSitTableId.Text)
            Assert.Equal(String.Concat(Enumerable.Repeat("晴れ", 50)), form.tbSedProgramDescription.Text)
            Assert.Equal("天気", form.tbCdContentNibbleLevel1_2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ShowsAnEitSectionOfNearlyTheLargestLength()
        ' 4,073 bytes: with the stuffing after it, its packets carry more than the section holds.
        Dim filler As Byte() = Concat(Enumerable.Repeat(Descriptor(&HC1, New Byte(249) {}), 16).ToArray())
        ' Sixteen fillers of 2 + 250 bytes make 4,032. Adding the 11-byte short event descriptor,
        ' the 2-byte loop length, 21 fixed bytes, 3 for table_id and length and 4 for CRC gives
        ' 4,073, so the box must show 4,070.
        Dim longEit As Byte() = Section(&H4E, {&H4, &H0, &HC3, 0, 0, &H7F, &HE0, &H7F, &HE0, 0, &H4E, &H0, &H1}, startAndDuration,
                                        DescriptorLoop(&H80, Descriptor(&H4D, jpn, Text(&H45, &H37, &H35, &H24), Text()), filler))
        Using form As New DropTarget()
            form.trbConfigReadPosition.Value = 0
            form.Drop(WriteStream(".ts", Packets(&H12, longEit).Concat(NullPackets(2))))
            Assert.Equal((longEit.Length - 3).ToString(), form.tbEitSectionLength.Text)
            Assert.Equal("天気", form.tbSedProgramName.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ReadsFromTheReadPosition()
        ' Each half of the file carries its own SDT.
        Dim path As String = WriteStream(".ts", Packets(&H11, Sdt(&H7FE1)).Concat(NullPackets(3)).Concat(Packets(&H11, Sdt(&H7FE2))).Concat(NullPackets(3)))
        Using form As New DropTarget()
            form.trbConfigReadPosition.Value = 0
            form.Drop(path)
            Assert.Equal("0x7FE1", form.tbSdtTransportStreamId.Text)
            ' Dropping the same file again reads it afresh from the new position, and the second
            ' SDT's values replace the first's.
            form.trbConfigReadPosition.Value = 50
            form.Drop(path)
            Assert.Equal("0x7FE2", form.tbSdtTransportStreamId.Text)
        End Using
    End Sub
End Class

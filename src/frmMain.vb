' Main window of a viewer that reads one MPEG-2 transport stream file and shows header fields and
' selected descriptors of its SDT, EIT and SIT sections in text boxes. A file name can come from
' the command line, a drag-and-drop or the Open dialog, and each path goes to OpenFile. OpenFile
' clears the form and lets parsePayload gather the first section of each of the three PIDs into
' per-PID buffers, then decodes each table it gathered. The table parsers read fixed byte offsets
' and walk their descriptor loops through parseDescriptor, which hands each known tag to a routine
' that fills the matching boxes.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' GetCommandLineArgs puts the program path at element 0, so a length above 1 means a file
        ' name was passed; only that first argument is opened.
        Dim args As String() = System.Environment.GetCommandLineArgs
        If Not IsNothing(args) AndAlso args.Length > 1 Then
            '第一コマンドライン引数がある場合
            OpenFile(args(1))
        End If
    End Sub

    ''' <summary>
    ''' ドラッグオーバー時の処理
    ''' </summary>
    ''' <param name="sender">イベントの発生元(本ウィンドウ)</param>
    ''' <param name="e">イベント発生時の状態</param>
    ''' <remarks>ドラッグされているデータがファイルであれば受け付ける</remarks>
    Private Sub frmMain_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragEnter
        ' Copy is signalled only for file-list data; leaving the effect None for anything else
        ' keeps WinForms from raising DragDrop, so the drop handler can assume it gets a file
        ' list.
        If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub
    ''' <summary>
    ''' ドロップ時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元(本ウィンドウ)</param>
    ''' <param name="e">イベント発生時の状態</param>
    ''' <remarks>ファイル解析を行う</remarks>
    Private Sub frmMain_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragDrop
        ' Only the first dropped file is analysed; any others in the same drop are ignored, as
        ' OpenFile takes a single file.
        Dim FileName As String() = CType(e.Data.GetData(DataFormats.FileDrop, False), String())
        OpenFile(FileName(0))
    End Sub

    ''' <summary>
    ''' [新規作成]メニュー選択時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント発生時の状態</param>
    ''' <remarks>表示内容の初期化を行う</remarks>
    Private Sub 新規作成NToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新規作成NToolStripMenuItem.Click
        ClearForm()
    End Sub
    ''' <summary>
    ''' ツールバー[新規作成]選択時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント発生時の状態</param>
    ''' <remarks>メニュー選択時の処理へ</remarks>
    Private Sub 新規作成NToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新規作成NToolStripButton.Click
        新規作成NToolStripMenuItem_Click(sender, e)
    End Sub

    ''' <summary>
    ''' [開く]メニュー選択時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント発生時の状態</param>
    ''' <remarks>ファイル解析時の処理へ</remarks>
    Private Sub 開くOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 開くOToolStripMenuItem.Click
        ' A cancelled dialog leaves the form as it is; only OK leads to OpenFile, which clears the
        ' previous results itself.
        Dim dialogResult As DialogResult = OpenFileDialog1.ShowDialog

        If dialogResult = DialogResult.OK Then
            OpenFile(OpenFileDialog1.FileName)
        End If
    End Sub
    ''' <summary>
    ''' ツールバー[開く]選択時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント発生時の状態</param>
    ''' <remarks>メニュー選択時の処理へ</remarks>
    Private Sub 開くOToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 開くOToolStripButton.Click
        開くOToolStripMenuItem_Click(sender, e)
    End Sub

    ''' <summary>
    ''' 終了メニュー選択時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント発生時の状態</param>
    ''' <remarks>プログラムを終了する</remarks>
    Private Sub 終了XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了XToolStripMenuItem.Click
        End
    End Sub

    ''' <summary>
    ''' [オプション]メニュー選択時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント発生時の状態</param>
    ''' <remarks>タブの選択をオプションに変更する</remarks>
    Private Sub オプションOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles オプションOToolStripMenuItem.Click
        ' Tabs are chosen by position, so this handler and the version-info handler depend on the
        ' option page being fourth and the version page fifth in tcMain; reordering the tabs
        ' changes what these menus show.
        tcMain.SelectedIndex = 3
    End Sub

    ''' <summary>
    ''' [バージョン情報]メニュー選択時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント発生時の状態</param>
    Private Sub バージョン情報AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報AToolStripMenuItem.Click
        tcMain.SelectedIndex = 4
    End Sub
    ''' <summary>
    ''' ツールバー[ヘルプ]選択時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント発生時の状態</param>
    ''' <remarks>メニュー選択時の処理へ</remarks>
    Private Sub ヘルプLToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ヘルプLToolStripButton.Click
        バージョン情報AToolStripMenuItem_Click(sender, e)
    End Sub

    ''' <summary>
    ''' 隠し拡張操作[読み込み開始位置] スクロール時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント発生時の状態</param>
    Private Sub trbReadPosition_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trbConfigReadPosition.Scroll
        ' This only mirrors the trackbar into the text box; OpenFile reads
        ' trbConfigReadPosition.Value directly, so text entered in the box is not what sets the
        ' read position.
        tbConfigReadPosition.Text = CStr(trbConfigReadPosition.Value)
    End Sub

    ''' <summary>
    ''' 作者サイトリンククリック時の処理
    ''' </summary>
    Private Sub llURL_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llURL.LinkClicked
        ' Process.Start is given an address rather than a program, so what opens depends on the
        ' system's handler for that scheme; the mail and reference links below work the same way.
        Process.Start("http://www.viewer-author.example/")
    End Sub
    ''' <summary>
    ''' Eメールアドレスリンククリック時の処理
    ''' </summary>
    Private Sub llEMail_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llEMail.LinkClicked
        Process.Start("mailto:author@viewer-author.example")
    End Sub
    ''' <summary>
    ''' 参考サイトリンククリック時の処理
    ''' </summary>
    Private Sub llERB_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llERB.LinkClicked
        Process.Start("http://www.dtv-reference.example/")
    End Sub

    ''' <summary>
    ''' 表示テキストの初期化
    ''' </summary>
    Private Sub ClearForm()
        ' The title goes back to FormText here, and OpenFile adds the file name only after the
        ' file passes IsEffectiveFile, so a rejected file leaves the plain title.
        Text = FormText

        ' EIT
        tbEitTableId.Text = ""
        tbEitSectionLength.Text = ""
        tbEitServiceId.Text = ""
        tbEitVersionNumber.Text = ""
        tbEitCurrentNextIndicator.Text = ""
        tbEitSectionNumber.Text = ""
        tbEitLastSectionNumber.Text = ""
        tbEitTransportStreamId.Text = ""
        tbEitOriginalNetworkId.Text = ""
        tbEitSegmentLastSectionNumber.Text = ""
        tbEitLastTableId.Text = ""
        tbEitStartTimeMJD.Text = ""
        tbEitStartTimeBCD.Text = ""
        tbEitDuration.Text = ""

        ' SIT
        tbSitTableId.Text = ""
        tbSitSectionLength.Text = ""
        tbSitVersionNumber.Text = ""
        tbSitCurrentNextIndicator.Text = ""
        tbSitSectionNumber.Text = ""
        tbSitLastSectionNumber.Text = ""
        tbSitTransmissionInfoLoopLength.Text = ""

        ' SDT
        tbSdtTableId.Text = ""
        tbSdtSectionLength.Text = ""
        tbSdtTransportStreamId.Text = ""
        tbSdtVersionNumber.Text = ""
        tbSdtCurrentNextIndicator.Text = ""
        tbSdtSectionNumber.Text = ""
        tbSdtLastSectionNumber.Text = ""
        tbSdtOriginalNetworkId.Text = ""

        '　SD
        tbSdServiceProviderName.Text = ""
        tbSdServiceName.Text = ""

        '　CD
        tbCdContentNibbleLevel1_1.Text = ""
        tbCdContentNibbleLevel1_2.Text = ""
        tbCdContentNibbleLevel2_1.Text = ""
        tbCdContentNibbleLevel2_2.Text = ""
        tbCdContentNibbleLevel3_1.Text = ""
        tbCdContentNibbleLevel3_2.Text = ""

        ' PTSTD
        tbPtstdEventStartTimeMJD.Text = ""
        tbPtstdEventStartTimeBCD.Text = ""
        tbPtstdDuration.Text = ""

        ' TSID
        tbTsidRemoteControlKeyId.Text = ""
        tbTsidTsName.Text = ""

        ' SED
        tbSedProgramName.Text = ""
        tbSedProgramDescription.Text = ""

        ' EED
        tbEedItem.Text = ""
        ' OpenFile passes eedItemIndex to decodeString as the number of eedItem bytes to show, so
        ' zeroing it here means nothing from before this clear is counted unless the parse sets it
        ' again.
        eedItemIndex = 0

        ' 隠し拡張操作
        tbConfigReadPosition.Text = trbConfigReadPosition.Value.ToString()
    End Sub

    ''' <summary>
    ''' 引数に指定されたファイルの情報を解析する
    ''' </summary>
    ''' <param name="FileName">読み込み対象ファイル名</param>
    Private Sub OpenFile(ByVal FileName As String)
        ' ペイロード管理用(256 * 32 = 8192)
        Dim payloads(&H2000 - 1) As Payload '8192 = 256 * 32
        ' Clearing first means a file that fails the check, or carries none of the three tables,
        ' leaves empty boxes instead of the previous file's values.
        ClearForm()     ' 前回のデータは全て消去
        ' The array has one entry per possible 13-bit PID (0 to 8191), so parsePayload can index
        ' it directly by PID; each entry gets its own 4,097-byte buffer (indices 0 to 4096), a
        ' zero index and start, and a cleared completion flag.
        For i As Integer = 0 To payloads.Length - 1
            ReDim payloads(i).data(4096)
            payloads(i).payloadIndex = 0
            payloads(i).start = 0
            payloads(i).payloadComplete = False
        Next
        Dim tsf As TransportStreamFile
        ' The trackbar value is passed to the constructor, so the read position takes effect when
        ' a file is opened, not when the trackbar moves.
        tsf = New TransportStreamFile(FileName, trbConfigReadPosition.Value)

        If tsf.IsEffectiveFile() = False Then
            MsgBox("有効なMPEG2-TSファイルではありません。", MsgBoxStyle.Critical)
        Else
            Me.Text = FileName + " - " + FormText

            ' PATの解析(今のところ実装しない)

            ' PMTの解析(今のところ実装しない)

            ' PID=xのParts(要はSDT)の管理用
            parsePayload(payloads, tsf)
            ' The file is closed as soon as the payloads are gathered; everything after this works
            ' only on the buffered bytes.
            tsf.Close()

            ' SDTの解析
            If payloads(PID_SDT).payloadIndex > 0 Then
                ' payloadIndex above zero means parsePayload saw at least the start of that
                ' table's section; a table that never started is skipped and its boxes stay empty.
                parseSDT(payloads)
            End If

            ' EITの解析
            If payloads(PID_EIT).payloadIndex > 0 Then
                parseEIT(payloads)
            End If

            ' SITの解析
            If payloads(PID_SIT).payloadIndex > 0 Then
                ' SIT is parsed after SDT, and both route service descriptors to the same boxes,
                ' so when each carries one, the SIT's values are the ones left showing.
                parseSIT(payloads)
            End If

            ' TSIDのEED解析はEITの中で一緒にやる

            tbEedItem.Text = decodeString(eedItem, eedItemIndex, 0)
        End If
    End Sub

    ''' <summary>
    ''' パケットを読み込み、SDT・EIT・SITのペイロードを組み立てる
    ''' </summary>
    ''' <param name="payloads">ペイロード管理用配列</param>
    ''' <param name="tsf">読み込み対象ファイル</param>
    Private Sub parsePayload(ByRef payloads As Payload(), ByVal tsf As TransportStreamFile)
        Dim adaptationFieldControl As Integer
        Dim packet(187) As Byte
        Dim pid As Integer
        Dim payloadUnitStartIndicator As Integer
        Dim readSize As Integer

        ' Each pass reads one 188-byte packet and looks only at the three table PIDs; packets on
        ' any other PID are passed over. A section counts as complete only when a later packet on
        ' the same PID starts a new section, since section_length is never consulted here.
        Do
            readSize = tsf.GetPacket(packet)
            payloadUnitStartIndicator = GetPayloadUnitStartIndicator(packet)
            pid = GetPID(packet)
            If pid = PID_SDT Or pid = PID_EIT Or pid = PID_SIT Then
                ' The first 4 bytes are the transport packet header; start is recomputed for every
                ' packet, so it describes only the packet in hand.
                payloads(pid).start = 4
                adaptationFieldControl = GetAdaptationFieldControl(packet)
                If adaptationFieldControl = 2 Or adaptationFieldControl = 3 Then
                    ' Control values 2 and 3 mean an adaptation field follows the header, with its
                    ' length at byte 4, so start moves past the length byte and the field; a
                    ' length of 7 gives start = 4 + 7 + 1 = 12.
                    payloads(pid).start += packet(payloads(pid).start) + 1
                End If
                ' With the payload unit start indicator set, the byte at start is the pointer
                ' field, counting bytes that still belong to a section begun in an earlier packet.
                If payloadUnitStartIndicator = 1 Then
                    ' With nothing gathered yet, those leftover bytes belong to a section whose
                    ' start was never seen, so start skips the pointer byte and them; continuing
                    ' the example, a pointer of 0 at byte 12 gives start 13, and bytes 13 to 187
                    ' (175 bytes) are copied.
                    If payloads(pid).payloadIndex = 0 Then
                        ' セクションの先頭
                        payloads(pid).start += packet(payloads(pid).start) + 1
                        ' Filling with 0xFF first makes every byte past the gathered data read as
                        ' 0xFF, which the table parsers take as the end of a descriptor loop.
                        For i As Integer = 0 To payloads(pid).data.Length - 1
                            payloads(pid).data(i) = &HFF
                        Next
                        ' This copy needs no bound check because the buffer is empty and one
                        ' packet supplies at most 184 bytes.
                        For i As Integer = payloads(pid).start To packet.Length - 1
                            payloads(pid).data(payloads(pid).payloadIndex) = packet(i)
                            payloads(pid).payloadIndex += 1
                        Next
                    Else
                        ' 前のセクションの残り
                        payloads(pid).start += 1
                        ' Once a section is complete, later starting packets on this PID add
                        ' nothing to its buffer.
                        If Not payloads(pid).payloadComplete Then
                            ' Here start was moved one past the pointer field, so packet(start -
                            ' 1) is the pointer value and exactly that many bytes are copied as
                            ' the tail of the section being gathered; a pointer of 20 at byte 4
                            ' gives start 5 and copies bytes 5 to 24.
                            For i As Integer = payloads(pid).start To payloads(pid).start + packet(payloads(pid).start - 1) - 1
                                ' A section is at most 4,096 bytes, so what would run past the buffer
                                ' is stuffing or a later section, and is not kept.
                                If payloads(pid).payloadIndex = payloads(pid).data.Length Then Exit For
                                payloads(pid).data(payloads(pid).payloadIndex) = packet(i)
                                payloads(pid).payloadIndex += 1
                            Next
                        End If
                        ' The bytes after that tail, where the next section begins, are never
                        ' read, so each buffer keeps only the first section seen on its PID.
                        payloads(pid).payloadComplete = True
                    End If
                Else
                    ' Packets without a section start count only as continuations: they are
                    ' dropped before any section has begun on this PID and after it is complete,
                    ' and the copy stops at the end of the buffer.
                    If payloads(pid).payloadIndex > 0 Then
                        If Not payloads(pid).payloadComplete Then
                            For i As Integer = payloads(pid).start To packet.Length - 1
                                If payloads(pid).payloadIndex = payloads(pid).data.Length Then Exit For
                                payloads(pid).data(payloads(pid).payloadIndex) = packet(i)
                                payloads(pid).payloadIndex += 1
                            Next
                        End If
                    End If
                End If
            End If
            ' Reading stops once the SDT and EIT, or the SIT, are whole, but not while a table that has
            ' begun is still short of its end.
        Loop While readSize = 188 And ((Not payloads(PID_SDT).payloadComplete Or Not payloads(PID_EIT).payloadComplete) And Not payloads(PID_SIT).payloadComplete _
            Or payloads(PID_SDT).payloadIndex > 0 And Not payloads(PID_SDT).payloadComplete _
            Or payloads(PID_EIT).payloadIndex > 0 And Not payloads(PID_EIT).payloadComplete _
            Or payloads(PID_SIT).payloadIndex > 0 And Not payloads(PID_SIT).payloadComplete)
    End Sub

    ''' <summary>
    ''' SDTの解析
    ''' </summary>
    ''' <param name="payloads">ペイロード管理用配列</param>
    Private Sub parseSDT(ByVal payloads As Payload())
        Dim index As Integer
        Dim descriptorLength As Integer
        Dim descriptorTag As Integer
        Dim currentNextIndicator As Integer
        Dim descriptorsLoopLength As Integer
        Dim lastSectionNumber As Integer
        Dim originalNetworkId As Integer
        Dim sectionLength As Integer
        Dim sectionNumber As Integer

        ' The header is read at fixed offsets from the section start; a 12-bit length is the low
        ' nibble of the first byte times 256 plus the second byte, so bytes 0xF1 and 0x2C give 1 *
        ' 256 + 44 = 300.
        Dim tableId As Integer = payloads(PID_SDT).data(0)
        sectionLength = (payloads(PID_SDT).data(1) And &HF) * 256 + payloads(PID_SDT).data(2)
        Dim transportStreamId As Integer = payloads(PID_SDT).data(3) * 256 + payloads(PID_SDT).data(4)
        ' The version is the five bits above the lowest bit of byte 5, and the current/next flag
        ' is that lowest bit; for 0xC7, And 0x3E gives 0x06, shifted right gives version 3, and
        ' And 1 gives 1.
        Dim versionNumber As Integer = (payloads(PID_SDT).data(5) And &H3E) >> 1
        currentNextIndicator = payloads(PID_SDT).data(5) And &H1
        sectionNumber = payloads(PID_SDT).data(6)
        lastSectionNumber = payloads(PID_SDT).data(7)
        originalNetworkId = payloads(PID_SDT).data(8) * 256 + payloads(PID_SDT).data(9)

        tbSdtTableId.Text = "0x" + tableId.ToString("X2")
        tbSdtSectionLength.Text = sectionLength.ToString()
        ' X2 sets only a minimum of two hex digits, so a 16-bit id such as 0x7FE0 still prints in
        ' full while a small one is padded, as in 0x05.
        tbSdtTransportStreamId.Text = "0x" + transportStreamId.ToString("X2")
        tbSdtVersionNumber.Text = versionNumber.ToString()
        tbSdtCurrentNextIndicator.Text = currentNextIndicator.ToString()
        tbSdtSectionNumber.Text = sectionNumber.ToString()
        tbSdtLastSectionNumber.Text = lastSectionNumber.ToString()
        tbSdtOriginalNetworkId.Text = "0x" + originalNetworkId.ToString("X2")

        ' 記述子の解析
        descriptorsLoopLength = (payloads(PID_SDT).data(14) And &HF) * 256 + payloads(PID_SDT).data(15)
        ' Bytes 10 to 15 hold a reserved byte, the first service's id, its flags and its
        ' descriptor loop length, so descriptors start at 16 and only that first service entry is
        ' read.
        index = 16
        Do
            descriptorTag = payloads(PID_SDT).data(index)
            descriptorLength = payloads(PID_SDT).data(index + 1)
            ' A 0xFF tag is treated as the end of the data, which relies on the fill done in
            ' parsePayload; without this check the filler would be parsed as a descriptor.
            If descriptorTag = &HFF Then
                Exit Do
            End If
            Console.WriteLine("SDT記述子タグ=" + descriptorTag.ToString("X2"))
            Console.WriteLine("SDT記述子長=" & descriptorLength)
            parseDescriptor(PID_SDT, payloads, descriptorTag, index)
            ' Each descriptor is a tag byte, a length byte and that many data bytes, so the next
            ' one begins length + 2 further on; the loop ends once index reaches 16 plus the loop
            ' length.
            index = index + descriptorLength + 2
        Loop While index < 16 + descriptorsLoopLength
    End Sub

    ''' <summary>
    ''' EITの解析
    ''' </summary>
    ''' <param name="payloads">ペイロード管理用配列</param>
    Private Sub parseEIT(ByVal payloads As Payload())
        Dim index As Integer
        Dim descriptorLength As Integer
        Dim descriptorTag As Integer
        Dim currentNextIndicator As Integer
        Dim descriptorsLoopLength As Integer
        Dim durationHour As Integer
        Dim durationMinute As Integer
        Dim durationSecond As Integer
        Dim lastSectionNumber As Integer
        Dim lastTableId As Integer
        Dim originalNetworkId As Integer
        Dim sectionLength As Integer
        Dim sectionNumber As Integer
        Dim segmentLastSectionNumber As Integer
        Dim serviceId As Integer
        Dim startTimeHour As Integer
        Dim startTimeMinute As Integer
        Dim startTimeMJD As Integer
        Dim startTimeSecond As Integer

        Dim tableId As Integer = payloads(PID_EIT).data(0)
        sectionLength = (payloads(PID_EIT).data(1) And &HF) * 256 + payloads(PID_EIT).data(2)
        ' Where the SDT has the transport stream id, the EIT has the service id; the transport
        ' stream and original network ids follow at bytes 8 to 11.
        serviceId = payloads(PID_EIT).data(3) * 256 + payloads(PID_EIT).data(4)
        Dim transportStreamId As Integer
        Dim versionNumber As Integer = (payloads(PID_EIT).data(5) And &H3E) >> 1
        currentNextIndicator = payloads(PID_EIT).data(5) And &H1
        sectionNumber = payloads(PID_EIT).data(6)
        lastSectionNumber = payloads(PID_EIT).data(7)
        transportStreamId = payloads(PID_EIT).data(8) * 256 + payloads(PID_EIT).data(9)
        originalNetworkId = payloads(PID_EIT).data(10) * 256 + payloads(PID_EIT).data(11)
        segmentLastSectionNumber = payloads(PID_EIT).data(12)
        lastTableId = payloads(PID_EIT).data(13)
        ' Bytes 14 and 15, the first event's id, are skipped; the start time is a 16-bit MJD day
        ' at 16 and 17 plus three BCD bytes for hour, minute and second, and the duration is three
        ' more BCD bytes.
        startTimeMJD = payloads(PID_EIT).data(16) * 256 + payloads(PID_EIT).data(17)
        startTimeHour = payloads(PID_EIT).data(18)
        startTimeMinute = payloads(PID_EIT).data(19)
        startTimeSecond = payloads(PID_EIT).data(20)
        durationHour = payloads(PID_EIT).data(21)
        durationMinute = payloads(PID_EIT).data(22)
        durationSecond = payloads(PID_EIT).data(23)

        tbEitTableId.Text = "0x" + tableId.ToString("X2")
        tbEitSectionLength.Text = sectionLength.ToString()
        tbEitServiceId.Text = "0x" + serviceId.ToString("X4")
        tbEitVersionNumber.Text = versionNumber.ToString()
        tbEitCurrentNextIndicator.Text = currentNextIndicator.ToString()
        tbEitSectionNumber.Text = sectionNumber.ToString()
        tbEitLastSectionNumber.Text = lastSectionNumber.ToString()
        tbEitTransportStreamId.Text = "0x" + transportStreamId.ToString("X4")
        tbEitOriginalNetworkId.Text = "0x" + originalNetworkId.ToString("X4")
        tbEitSegmentLastSectionNumber.Text = segmentLastSectionNumber.ToString()
        tbEitLastTableId.Text = "0x" + lastTableId.ToString("X2")
        tbEitStartTimeMJD.Text = MJDtoDateString(startTimeMJD)
        ' Formatting a BCD byte as hex prints its digits directly, so 0x21 shows as "21"; a
        ' decimal format would show 33.
        tbEitStartTimeBCD.Text = startTimeHour.ToString("X2") + ":" + startTimeMinute.ToString("X2") + ":" + startTimeSecond.ToString("X2")
        tbEitDuration.Text = durationHour.ToString("X2") + ":" + durationMinute.ToString("X2") + ":" + durationSecond.ToString("X2")

        ' 記述子の解析
        descriptorsLoopLength = (payloads(PID_EIT).data(24) And &HF) * 256 + payloads(PID_EIT).data(25)
        ' The first event's descriptors start at byte 26, after its 12-bit loop length at 24 and
        ' 25; later events in the section are not read.
        index = 26
        Do
            descriptorTag = payloads(PID_EIT).data(index)
            descriptorLength = payloads(PID_EIT).data(index + 1)
            If descriptorTag = &HFF Then
                Exit Do
            End If
            Console.WriteLine("EIT記述子タグ=" + descriptorTag.ToString("X2"))
            Console.WriteLine("EIT記述子長=" & descriptorLength)
            ' Descriptors reach parseDescriptor with PID_EIT, so the short event descriptor fills
            ' the program name and description boxes from this buffer.
            parseDescriptor(PID_EIT, payloads, descriptorTag, index)
            index = index + descriptorLength + 2
        Loop While index < 26 + descriptorsLoopLength
    End Sub

    ''' <summary>
    ''' SITの解析
    ''' </summary>
    ''' <param name="payloads">ペイロード管理用配列</param>
    Private Sub parseSIT(ByVal payloads As Payload())
        Dim index As Integer
        Dim descriptorLength As Integer
        Dim descriptorTag As Integer
        Dim serviceLoopStart As Integer
        Dim currentNextIndicator As Integer
        Dim lastSectionNumber As Integer
        Dim sectionLength As Integer
        Dim sectionNumber As Integer
        Dim serviceLoopLength As Integer

        ' Bytes 3 and 4 are not read; the transmission info loop length at bytes 8 and 9 uses the
        ' same low-nibble 12-bit form as the section length.
        Dim tableId As Integer = payloads(PID_SIT).data(0)
        sectionLength = (payloads(PID_SIT).data(1) And &HF) * 256 + payloads(PID_SIT).data(2)
        Dim transmissionInfoLoopLength As Integer
        Dim versionNumber As Integer = (payloads(PID_SIT).data(5) And &H3E) >> 1
        currentNextIndicator = payloads(PID_SIT).data(5) And &H1
        sectionNumber = payloads(PID_SIT).data(6)
        lastSectionNumber = payloads(PID_SIT).data(7)
        transmissionInfoLoopLength = (payloads(PID_SIT).data(8) And &HF) * 256 + payloads(PID_SIT).data(9)

        tbSitTableId.Text = "0x" + tableId.ToString("X2")
        tbSitSectionLength.Text = sectionLength.ToString()
        tbSitVersionNumber.Text = versionNumber.ToString()
        tbSitCurrentNextIndicator.Text = currentNextIndicator.ToString()
        tbSitSectionNumber.Text = sectionNumber.ToString()
        tbSitLastSectionNumber.Text = lastSectionNumber.ToString()
        tbSitTransmissionInfoLoopLength.Text = transmissionInfoLoopLength.ToString()

        ' 伝送情報ループの記述子の解析
        index = 10
        ' Transmission info descriptors run from byte 10 for the stated loop length, and the loop
        ' leaves index at the first byte after them, where the service loop begins.
        Do
            descriptorTag = payloads(PID_SIT).data(index)
            descriptorLength = payloads(PID_SIT).data(index + 1)
            If descriptorTag = &HFF Then
                Exit Do
            End If
            parseDescriptor(PID_SIT, payloads, descriptorTag, index)
            index = index + descriptorLength + 2
        Loop While index < 10 + transmissionInfoLoopLength

        ' サービスループの記述子の解析
        serviceLoopStart = index
        ' A service entry starts with a 2-byte service id and then a 2-byte field whose low 12
        ' bits give its descriptor length, so descriptors begin 4 bytes on; with serviceLoopStart
        ' 30 and length 40 they are read while index is below 74.
        serviceLoopLength = (payloads(PID_SIT).data(index + 2) And &HF) * 256 + payloads(PID_SIT).data(index + 3)
        index = index + 4
        Do
            descriptorTag = payloads(PID_SIT).data(index)
            descriptorLength = payloads(PID_SIT).data(index + 1)
            If descriptorTag = &HFF Then
                Exit Do
            End If
            Console.WriteLine("SIT記述子タグ=" + descriptorTag.ToString("X2"))
            Console.WriteLine("SIT記述子長=" & descriptorLength)
            ' Only the first service entry is walked; later entries in the section are not
            ' reached.
            parseDescriptor(PID_SIT, payloads, descriptorTag, index)
            index = index + descriptorLength + 2
        Loop While index < serviceLoopStart + 4 + serviceLoopLength
    End Sub

    ''' <summary>
    ''' 記述子タグに応じた記述子の解析
    ''' </summary>
    ''' <param name="pid">PID</param>
    ''' <param name="payloads">ペイロード管理用配列</param>
    ''' <param name="descriptorTag">記述子タグ</param>
    ''' <param name="descriptorIndex">記述子の開始位置</param>
    Private Sub parseDescriptor(ByVal pid As Integer, ByVal payloads As Payload(), ByVal descriptorTag As Integer, ByVal descriptorIndex As Integer)
        ' サービス記述子
        If descriptorTag = &H48 Then
            ' Tags are tested in turn, and a tag matching none of them is passed over here while
            ' the caller still steps past it by its length byte.
            parseServiceDescriptor(pid, payloads, descriptorIndex)
        End If
        ' 短形式イベント記述子
        If descriptorTag = &H4D Then
            parseShortEventDescriptor(pid, payloads, descriptorIndex)
        End If
        ' 拡張形式イベント記述子
        If descriptorTag = &H4E Then
            parseExtendedEventDescriptor(pid, payloads, descriptorIndex)
        End If
        ' コンテント記述子
        If descriptorTag = &H54 Then
            parseContentDescriptor(pid, payloads, descriptorIndex)
        End If
        ' パーシャルトランスポートストリーム記述子
        If descriptorTag = &H63 Then
            parsePartialTransportStreamDescriptor(pid, payloads, descriptorIndex)
        End If
        ' パーシャルTSタイム記述子
        If descriptorTag = &HC3 Then
            parsePartialTSTimeDescriptor(pid, payloads, descriptorIndex)
        End If
        ' TS情報記述子
        If descriptorTag = &HCD Then
            parseTSInformationDescriptor(pid, payloads, descriptorIndex)
        End If
    End Sub

    ''' <summary>
    ''' サービス記述子の解析
    ''' </summary>
    ''' <param name="pid">PID</param>
    ''' <param name="payloads">ペイロード管理用配列</param>
    ''' <param name="descriptorIndex">記述子の開始位置</param>
    Private Sub parseServiceDescriptor(ByVal pid As Integer, ByVal payloads As Payload(), ByVal descriptorIndex As Integer)
        Dim serviceName As String
        Dim serviceNameLength As Integer
        Dim serviceProviderName As String

        ' Within the descriptor, byte 0 is the tag, 1 the length and 2 the service type, which is
        ' not read; byte 3 is the provider name length, and the name starts at 4.
        Dim serviceProviderNameLength As Integer = payloads(pid).data(descriptorIndex + 3)
        serviceProviderName = decodeString(payloads(pid).data, serviceProviderNameLength, descriptorIndex + 4)
        ' The service name length sits just after the provider name, so a 10-byte provider name
        ' puts it at offset 14 and the name at 15.
        serviceNameLength = payloads(pid).data(descriptorIndex + 3 + serviceProviderNameLength + 1)
        serviceName = decodeString(payloads(pid).data, serviceNameLength, descriptorIndex + 4 + serviceProviderNameLength + 1)

        ' These boxes are overwritten on each call, so when several service descriptors are
        ' parsed, the last one parsed is what shows.
        tbSdServiceProviderName.Text = serviceProviderName
        tbSdServiceName.Text = serviceName
    End Sub

    ''' <summary>
    ''' 短形式イベント記述子の解析
    ''' </summary>
    ''' <param name="pid">PID</param>
    ''' <param name="payloads">ペイロード管理用配列</param>
    ''' <param name="descriptorIndex">記述子の開始位置</param>
    Private Sub parseShortEventDescriptor(ByVal pid As Integer, ByVal payloads As Payload(), ByVal descriptorIndex As Integer)
        Dim programDescription As String
        Dim programDescriptionLength As Integer
        Dim programName As String

        ' Bytes 2 to 4 hold a three-byte language code, which is skipped; the event name length is
        ' at byte 5 and the name starts at 6.
        Dim programNameLength As Integer = payloads(pid).data(descriptorIndex + 5)
        programName = decodeString(payloads(pid).data, programNameLength, descriptorIndex + 6)
        tbSedProgramName.Text = programName

        ' The description length follows the name, so a 12-byte name puts it at offset 18 and the
        ' text at 19.
        programDescriptionLength = payloads(pid).data(descriptorIndex + 5 + 1 + programNameLength)
        programDescription = decodeString(payloads(pid).data, programDescriptionLength, descriptorIndex + 6 + 1 + programNameLength)
        tbSedProgramDescription.Text = programDescription
    End Sub

End Class

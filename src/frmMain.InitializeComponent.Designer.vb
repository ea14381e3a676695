Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新規作成NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.開くOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.上書き保存SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.名前を付けて保存AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.印刷PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.印刷プレビューVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.終了XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.編集EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.元に戻すUToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.やり直しRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.切り取りTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.コピーCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.貼り付けPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.すべて選択AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ツールTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.カスタマイズCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.オプションOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.内容CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.インデックスIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.検索SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.バージョン情報AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.新規作成NToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.開くOToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.上書き保存SToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.印刷PToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.切り取りUToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.コピーCToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.貼り付けPToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ヘルプLToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.tcMain = New System.Windows.Forms.TabControl()
        Me.tpPSI_SI = New System.Windows.Forms.TabPage()
        Me.gbSdt = New System.Windows.Forms.GroupBox()
        Me.tbSdtOriginalNetworkId = New System.Windows.Forms.TextBox()
        Me.lblSdtOriginalNetworkId = New System.Windows.Forms.Label()
        Me.tbSdtLastSectionNumber = New System.Windows.Forms.TextBox()
        Me.lblSdtLastSectionNumber = New System.Windows.Forms.Label()
        Me.tbSdtSectionNumber = New System.Windows.Forms.TextBox()
        Me.lblSdtSectionNumber = New System.Windows.Forms.Label()
        Me.tbSdtCurrentNextIndicator = New System.Windows.Forms.TextBox()
        Me.lblSdtCurrentNextIndicator = New System.Windows.Forms.Label()
        Me.tbSdtTransportStreamId = New System.Windows.Forms.TextBox()
        Me.lblSdtTransportStreamId = New System.Windows.Forms.Label()
        Me.tbSdtVersionNumber = New System.Windows.Forms.TextBox()
        Me.lblSdtVersionNumber = New System.Windows.Forms.Label()
        Me.tbSdtSectionLength = New System.Windows.Forms.TextBox()
        Me.lblSdtSectionLength = New System.Windows.Forms.Label()
        Me.tbSdtTableId = New System.Windows.Forms.TextBox()
        Me.lblSdtTableId = New System.Windows.Forms.Label()
        Me.gbSit = New System.Windows.Forms.GroupBox()
        Me.tbSitTransmissionInfoLoopLength = New System.Windows.Forms.TextBox()
        Me.tbSitLastSectionNumber = New System.Windows.Forms.TextBox()
        Me.tbSitSectionNumber = New System.Windows.Forms.TextBox()
        Me.tbSitCurrentNextIndicator = New System.Windows.Forms.TextBox()
        Me.tbSitVersionNumber = New System.Windows.Forms.TextBox()
        Me.lblSitTransmissionInfoLoopLength = New System.Windows.Forms.Label()
        Me.lblSitLastSectionNumber = New System.Windows.Forms.Label()
        Me.lblSitSectionNumber = New System.Windows.Forms.Label()
        Me.lblSitCurrentNextIndicator = New System.Windows.Forms.Label()
        Me.lblSitVersionNumber = New System.Windows.Forms.Label()
        Me.tbSitSectionLength = New System.Windows.Forms.TextBox()
        Me.lblSitSectionLength = New System.Windows.Forms.Label()
        Me.tbSitTableId = New System.Windows.Forms.TextBox()
        Me.lblSitTableId = New System.Windows.Forms.Label()
        Me.gbEit = New System.Windows.Forms.GroupBox()
        Me.tbEitDuration = New System.Windows.Forms.TextBox()
        Me.lblEitDuration = New System.Windows.Forms.Label()
        Me.tbEitStartTimeBCD = New System.Windows.Forms.TextBox()
        Me.tbEitStartTimeMJD = New System.Windows.Forms.TextBox()
        Me.lblEitStartTime = New System.Windows.Forms.Label()
        Me.tbEitLastTableId = New System.Windows.Forms.TextBox()
        Me.tbEitSegmentLastSectionNumber = New System.Windows.Forms.TextBox()
        Me.tbEitOriginalNetworkId = New System.Windows.Forms.TextBox()
        Me.tbEitTransportStreamId = New System.Windows.Forms.TextBox()
        Me.tbEitLastSectionNumber = New System.Windows.Forms.TextBox()
        Me.tbEitSectionNumber = New System.Windows.Forms.TextBox()
        Me.tbEitCurrentNextIndicator = New System.Windows.Forms.TextBox()
        Me.tbEitVersionNumber = New System.Windows.Forms.TextBox()
        Me.tbEitServiceId = New System.Windows.Forms.TextBox()
        Me.lblEitLastTableId = New System.Windows.Forms.Label()
        Me.lblEitSegmentLastSectionNumber = New System.Windows.Forms.Label()
        Me.lblEitOriginalNetworkId = New System.Windows.Forms.Label()
        Me.lblEitTransportStreamId = New System.Windows.Forms.Label()
        Me.lblEitLastSectionNumber = New System.Windows.Forms.Label()
        Me.lblEitSectionNumber = New System.Windows.Forms.Label()
        Me.lblEitCurrentNextIndicator = New System.Windows.Forms.Label()
        Me.lblEitVersionNumber = New System.Windows.Forms.Label()
        Me.lblEitServiceId = New System.Windows.Forms.Label()
        Me.tbEitSectionLength = New System.Windows.Forms.TextBox()
        Me.lblEitSectionLength = New System.Windows.Forms.Label()
        Me.tbEitTableId = New System.Windows.Forms.TextBox()
        Me.lblEitTableId = New System.Windows.Forms.Label()
        Me.tpDescriptor1 = New System.Windows.Forms.TabPage()
        Me.gbContentDescriptor = New System.Windows.Forms.GroupBox()
        Me.tbCdContentNibbleLevel3_2 = New System.Windows.Forms.TextBox()
        Me.tbCdContentNibbleLevel3_1 = New System.Windows.Forms.TextBox()
        Me.lblCdContentNibbleLevel3_2 = New System.Windows.Forms.Label()
        Me.lblCdContentNibbleLevel3_1 = New System.Windows.Forms.Label()
        Me.tbCdContentNibbleLevel2_2 = New System.Windows.Forms.TextBox()
        Me.tbCdContentNibbleLevel2_1 = New System.Windows.Forms.TextBox()
        Me.lblCdContentNibbleLevel2_2 = New System.Windows.Forms.Label()
        Me.lblCdContentNibbleLevel2_1 = New System.Windows.Forms.Label()
        Me.tbCdContentNibbleLevel1_2 = New System.Windows.Forms.TextBox()
        Me.tbCdContentNibbleLevel1_1 = New System.Windows.Forms.TextBox()
        Me.lblCdContentNibbleLevel1_2 = New System.Windows.Forms.Label()
        Me.lblCdContentNibbleLevel1_1 = New System.Windows.Forms.Label()
        Me.gbServiceDescriptor = New System.Windows.Forms.GroupBox()
        Me.tbSdServiceName = New System.Windows.Forms.TextBox()
        Me.lblSdServiceName = New System.Windows.Forms.Label()
        Me.tbSdServiceProviderName = New System.Windows.Forms.TextBox()
        Me.lblSdServiceProviderName = New System.Windows.Forms.Label()
        Me.gbPartialTSTimeDescriptor = New System.Windows.Forms.GroupBox()
        Me.tbPtstdDuration = New System.Windows.Forms.TextBox()
        Me.lblPtstdDuration = New System.Windows.Forms.Label()
        Me.tbPtstdEventStartTimeBCD = New System.Windows.Forms.TextBox()
        Me.tbPtstdEventStartTimeMJD = New System.Windows.Forms.TextBox()
        Me.lblPtstdEventStartTime = New System.Windows.Forms.Label()
        Me.gbTsInformationDescriptor = New System.Windows.Forms.GroupBox()
        Me.tbTsidTsName = New System.Windows.Forms.TextBox()
        Me.lblTsidTsName = New System.Windows.Forms.Label()
        Me.tbTsidRemoteControlKeyId = New System.Windows.Forms.TextBox()
        Me.lblTsidRemoteControlKeyId = New System.Windows.Forms.Label()
        Me.tpDescriptor2 = New System.Windows.Forms.TabPage()
        Me.gbExtendedEventDescriptor = New System.Windows.Forms.GroupBox()
        Me.tbEedItem = New System.Windows.Forms.TextBox()
        Me.lblEedItem = New System.Windows.Forms.Label()
        Me.gbShortEventDescriptor = New System.Windows.Forms.GroupBox()
        Me.tbSedProgramDescription = New System.Windows.Forms.TextBox()
        Me.lblSedProgramDescription = New System.Windows.Forms.Label()
        Me.tbSedProgramName = New System.Windows.Forms.TextBox()
        Me.lblSedProgramName = New System.Windows.Forms.Label()
        Me.tpConfiguration = New System.Windows.Forms.TabPage()
        Me.gbConfiguration = New System.Windows.Forms.GroupBox()
        Me.trbConfigReadPosition = New System.Windows.Forms.TrackBar()
        Me.tbConfigReadPosition = New System.Windows.Forms.TextBox()
        Me.lblConfigReadPosition = New System.Windows.Forms.Label()
        Me.tpAbout = New System.Windows.Forms.TabPage()
        Me.llERB = New System.Windows.Forms.LinkLabel()
        Me.llEMail = New System.Windows.Forms.LinkLabel()
        Me.llURL = New System.Windows.Forms.LinkLabel()
        Me.lblCopyright = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.pbIcon = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.tcMain.SuspendLayout()
        Me.tpPSI_SI.SuspendLayout()
        Me.gbSdt.SuspendLayout()
        Me.gbSit.SuspendLayout()
        Me.gbEit.SuspendLayout()
        Me.tpDescriptor1.SuspendLayout()
        Me.gbContentDescriptor.SuspendLayout()
        Me.gbServiceDescriptor.SuspendLayout()
        Me.gbPartialTSTimeDescriptor.SuspendLayout()
        Me.gbTsInformationDescriptor.SuspendLayout()
        Me.tpDescriptor2.SuspendLayout()
        Me.gbExtendedEventDescriptor.SuspendLayout()
        Me.gbShortEventDescriptor.SuspendLayout()
        Me.tpConfiguration.SuspendLayout()
        Me.gbConfiguration.SuspendLayout()
        CType(Me.trbConfigReadPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpAbout.SuspendLayout()
        CType(Me.pbIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.編集EToolStripMenuItem, Me.ツールTToolStripMenuItem, Me.ヘルプHToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(564, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新規作成NToolStripMenuItem, Me.開くOToolStripMenuItem, Me.toolStripSeparator, Me.上書き保存SToolStripMenuItem, Me.名前を付けて保存AToolStripMenuItem, Me.toolStripSeparator1, Me.印刷PToolStripMenuItem, Me.印刷プレビューVToolStripMenuItem, Me.toolStripSeparator2, Me.終了XToolStripMenuItem})
        Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
        Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        '新規作成NToolStripMenuItem
        '
        Me.新規作成NToolStripMenuItem.Image = CType(resources.GetObject("新規作成NToolStripMenuItem.Image"), System.Drawing.Image)
        Me.新規作成NToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.新規作成NToolStripMenuItem.Name = "新規作成NToolStripMenuItem"
        Me.新規作成NToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.新規作成NToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.新規作成NToolStripMenuItem.Text = "新規作成(&N)"
        '
        '開くOToolStripMenuItem
        '
        Me.開くOToolStripMenuItem.Image = CType(resources.GetObject("開くOToolStripMenuItem.Image"), System.Drawing.Image)
        Me.開くOToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.開くOToolStripMenuItem.Name = "開くOToolStripMenuItem"
        Me.開くOToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.開くOToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.開くOToolStripMenuItem.Text = "開く(&O)"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(176, 6)
        '
        '上書き保存SToolStripMenuItem
        '
        Me.上書き保存SToolStripMenuItem.Enabled = False
        Me.上書き保存SToolStripMenuItem.Image = CType(resources.GetObject("上書き保存SToolStripMenuItem.Image"), System.Drawing.Image)
        Me.上書き保存SToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.上書き保存SToolStripMenuItem.Name = "上書き保存SToolStripMenuItem"
        Me.上書き保存SToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.上書き保存SToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.上書き保存SToolStripMenuItem.Text = "上書き保存(&S)"
        '
        '名前を付けて保存AToolStripMenuItem
        '
        Me.名前を付けて保存AToolStripMenuItem.Enabled = False
        Me.名前を付けて保存AToolStripMenuItem.Name = "名前を付けて保存AToolStripMenuItem"
        Me.名前を付けて保存AToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.名前を付けて保存AToolStripMenuItem.Text = "名前を付けて保存(&A)"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(176, 6)
        '
        '印刷PToolStripMenuItem
        '
        Me.印刷PToolStripMenuItem.Enabled = False
        Me.印刷PToolStripMenuItem.Image = CType(resources.GetObject("印刷PToolStripMenuItem.Image"), System.Drawing.Image)
        Me.印刷PToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.印刷PToolStripMenuItem.Name = "印刷PToolStripMenuItem"
        Me.印刷PToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.印刷PToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.印刷PToolStripMenuItem.Text = "印刷(&P)"
        '
        '印刷プレビューVToolStripMenuItem
        '
        Me.印刷プレビューVToolStripMenuItem.Enabled = False
        Me.印刷プレビューVToolStripMenuItem.Image = CType(resources.GetObject("印刷プレビューVToolStripMenuItem.Image"), System.Drawing.Image)
        Me.印刷プレビューVToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.印刷プレビューVToolStripMenuItem.Name = "印刷プレビューVToolStripMenuItem"
        Me.印刷プレビューVToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.印刷プレビューVToolStripMenuItem.Text = "印刷プレビュー(&V)"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(176, 6)
        '
        '終了XToolStripMenuItem
        '
        Me.終了XToolStripMenuItem.Name = "終了XToolStripMenuItem"
        Me.終了XToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.終了XToolStripMenuItem.Text = "終了(&X)"
        '
        '編集EToolStripMenuItem
        '
        Me.編集EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.元に戻すUToolStripMenuItem, Me.やり直しRToolStripMenuItem, Me.toolStripSeparator3, Me.切り取りTToolStripMenuItem, Me.コピーCToolStripMenuItem, Me.貼り付けPToolStripMenuItem, Me.toolStripSeparator4, Me.すべて選択AToolStripMenuItem})
        Me.編集EToolStripMenuItem.Enabled = False
        Me.編集EToolStripMenuItem.Name = "編集EToolStripMenuItem"
        Me.編集EToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.編集EToolStripMenuItem.Text = "編集(&E)"
        '
        '元に戻すUToolStripMenuItem
        '
        Me.元に戻すUToolStripMenuItem.Enabled = False
        Me.元に戻すUToolStripMenuItem.Name = "元に戻すUToolStripMenuItem"
        Me.元に戻すUToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.元に戻すUToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.元に戻すUToolStripMenuItem.Text = "元に戻す(&U)"
        '
        'やり直しRToolStripMenuItem
        '
        Me.やり直しRToolStripMenuItem.Enabled = False
        Me.やり直しRToolStripMenuItem.Name = "やり直しRToolStripMenuItem"
        Me.やり直しRToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.やり直しRToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.やり直しRToolStripMenuItem.Text = "やり直し(&R)"
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(163, 6)
        '
        '切り取りTToolStripMenuItem
        '
        Me.切り取りTToolStripMenuItem.Enabled = False
        Me.切り取りTToolStripMenuItem.Image = CType(resources.GetObject("切り取りTToolStripMenuItem.Image"), System.Drawing.Image)
        Me.切り取りTToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.切り取りTToolStripMenuItem.Name = "切り取りTToolStripMenuItem"
        Me.切り取りTToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.切り取りTToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.切り取りTToolStripMenuItem.Text = "切り取り(&T)"
        '
        'コピーCToolStripMenuItem
        '
        Me.コピーCToolStripMenuItem.Enabled = False
        Me.コピーCToolStripMenuItem.Image = CType(resources.GetObject("コピーCToolStripMenuItem.Image"), System.Drawing.Image)
        Me.コピーCToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.コピーCToolStripMenuItem.Name = "コピーCToolStripMenuItem"
        Me.コピーCToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.コピーCToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.コピーCToolStripMenuItem.Text = "コピー(&C)"
        '
        '貼り付けPToolStripMenuItem
        '
        Me.貼り付けPToolStripMenuItem.Enabled = False
        Me.貼り付けPToolStripMenuItem.Image = CType(resources.GetObject("貼り付けPToolStripMenuItem.Image"), System.Drawing.Image)
        Me.貼り付けPToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.貼り付けPToolStripMenuItem.Name = "貼り付けPToolStripMenuItem"
        Me.貼り付けPToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.貼り付けPToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.貼り付けPToolStripMenuItem.Text = "貼り付け(&P)"
        '
        'toolStripSeparator4
        '
        Me.toolStripSeparator4.Name = "toolStripSeparator4"
        Me.toolStripSeparator4.Size = New System.Drawing.Size(163, 6)
        '
        'すべて選択AToolStripMenuItem
        '
        Me.すべて選択AToolStripMenuItem.Enabled = False
        Me.すべて選択AToolStripMenuItem.Name = "すべて選択AToolStripMenuItem"
        Me.すべて選択AToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.すべて選択AToolStripMenuItem.Text = "すべて選択(&A)"
        '
        'ツールTToolStripMenuItem
        '
        Me.ツールTToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.カスタマイズCToolStripMenuItem, Me.オプションOToolStripMenuItem})
        Me.ツールTToolStripMenuItem.Name = "ツールTToolStripMenuItem"
        Me.ツールTToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.ツールTToolStripMenuItem.Text = "ツール(&T)"
        '
        'カスタマイズCToolStripMenuItem
        '
        Me.カスタマイズCToolStripMenuItem.Enabled = False
        Me.カスタマイズCToolStripMenuItem.Name = "カスタマイズCToolStripMenuItem"
        Me.カスタマイズCToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.カスタマイズCToolStripMenuItem.Text = "カスタマイズ(&C)"
        '
        'オプションOToolStripMenuItem
        '
        Me.オプションOToolStripMenuItem.Name = "オプションOToolStripMenuItem"
        Me.オプションOToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.オプションOToolStripMenuItem.Text = "オプション(&O)"
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.内容CToolStripMenuItem, Me.インデックスIToolStripMenuItem, Me.検索SToolStripMenuItem, Me.toolStripSeparator5, Me.バージョン情報AToolStripMenuItem})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        '内容CToolStripMenuItem
        '
        Me.内容CToolStripMenuItem.Enabled = False
        Me.内容CToolStripMenuItem.Name = "内容CToolStripMenuItem"
        Me.内容CToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.内容CToolStripMenuItem.Text = "内容(&C)"
        '
        'インデックスIToolStripMenuItem
        '
        Me.インデックスIToolStripMenuItem.Enabled = False
        Me.インデックスIToolStripMenuItem.Name = "インデックスIToolStripMenuItem"
        Me.インデックスIToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.インデックスIToolStripMenuItem.Text = "インデックス(&I)"
        '
        '検索SToolStripMenuItem
        '
        Me.検索SToolStripMenuItem.Enabled = False
        Me.検索SToolStripMenuItem.Name = "検索SToolStripMenuItem"
        Me.検索SToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.検索SToolStripMenuItem.Text = "検索(&S)"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(158, 6)
        '
        'バージョン情報AToolStripMenuItem
        '
        Me.バージョン情報AToolStripMenuItem.Name = "バージョン情報AToolStripMenuItem"
        Me.バージョン情報AToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.バージョン情報AToolStripMenuItem.Text = "バージョン情報(&A)..."
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新規作成NToolStripButton, Me.開くOToolStripButton, Me.上書き保存SToolStripButton, Me.印刷PToolStripButton, Me.toolStripSeparator6, Me.切り取りUToolStripButton, Me.コピーCToolStripButton, Me.貼り付けPToolStripButton, Me.toolStripSeparator7, Me.ヘルプLToolStripButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(564, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        '新規作成NToolStripButton
        '
        Me.新規作成NToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.新規作成NToolStripButton.Image = CType(resources.GetObject("新規作成NToolStripButton.Image"), System.Drawing.Image)
        Me.新規作成NToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.新規作成NToolStripButton.Name = "新規作成NToolStripButton"
        Me.新規作成NToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.新規作成NToolStripButton.Text = "新規作成(&N)"
        '
        '開くOToolStripButton
        '
        Me.開くOToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.開くOToolStripButton.Image = CType(resources.GetObject("開くOToolStripButton.Image"), System.Drawing.Image)
        Me.開くOToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.開くOToolStripButton.Name = "開くOToolStripButton"
        Me.開くOToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.開くOToolStripButton.Text = "開く(&O)"
        '
        '上書き保存SToolStripButton
        '
        Me.上書き保存SToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.上書き保存SToolStripButton.Enabled = False
        Me.上書き保存SToolStripButton.Image = CType(resources.GetObject("上書き保存SToolStripButton.Image"), System.Drawing.Image)
        Me.上書き保存SToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.上書き保存SToolStripButton.Name = "上書き保存SToolStripButton"
        Me.上書き保存SToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.上書き保存SToolStripButton.Text = "上書き保存(&S)"
        '
        '印刷PToolStripButton
        '
        Me.印刷PToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.印刷PToolStripButton.Enabled = False
        Me.印刷PToolStripButton.Image = CType(resources.GetObject("印刷PToolStripButton.Image"), System.Drawing.Image)
        Me.印刷PToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.印刷PToolStripButton.Name = "印刷PToolStripButton"
        Me.印刷PToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.印刷PToolStripButton.Text = "印刷(&P)"
        '
        'toolStripSeparator6
        '
        Me.toolStripSeparator6.Name = "toolStripSeparator6"
        Me.toolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        '切り取りUToolStripButton
        '
        Me.切り取りUToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.切り取りUToolStripButton.Enabled = False
        Me.切り取りUToolStripButton.Image = CType(resources.GetObject("切り取りUToolStripButton.Image"), System.Drawing.Image)
        Me.切り取りUToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.切り取りUToolStripButton.Name = "切り取りUToolStripButton"
        Me.切り取りUToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.切り取りUToolStripButton.Text = "切り取り(&U)"
        '
        'コピーCToolStripButton
        '
        Me.コピーCToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.コピーCToolStripButton.Enabled = False
        Me.コピーCToolStripButton.Image = CType(resources.GetObject("コピーCToolStripButton.Image"), System.Drawing.Image)
        Me.コピーCToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.コピーCToolStripButton.Name = "コピーCToolStripButton"
        Me.コピーCToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.コピーCToolStripButton.Text = "コピー(&C)"
        '
        '貼り付けPToolStripButton
        '
        Me.貼り付けPToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.貼り付けPToolStripButton.Enabled = False
        Me.貼り付けPToolStripButton.Image = CType(resources.GetObject("貼り付けPToolStripButton.Image"), System.Drawing.Image)
        Me.貼り付けPToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.貼り付けPToolStripButton.Name = "貼り付けPToolStripButton"
        Me.貼り付けPToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.貼り付けPToolStripButton.Text = "貼り付け(&P)"
        '
        'toolStripSeparator7
        '
        Me.toolStripSeparator7.Name = "toolStripSeparator7"
        Me.toolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ヘルプLToolStripButton
        '
        Me.ヘルプLToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ヘルプLToolStripButton.Image = CType(resources.GetObject("ヘルプLToolStripButton.Image"), System.Drawing.Image)
        Me.ヘルプLToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ヘルプLToolStripButton.Name = "ヘルプLToolStripButton"
        Me.ヘルプLToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.ヘルプLToolStripButton.Text = "ヘルプ(&L)"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 503)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(564, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "MPEG2-TSファイル (*.ts,*.m2ts,*.m2t,*.mpg,*.mpeg)|*.ts;*.m2ts;*.m2t;*.mpg;*.mpe" & _
            "g|すべてのファイル (*.*)|*.*"
        '
        'tcMain
        '
        Me.tcMain.Controls.Add(Me.tpPSI_SI)
        Me.tcMain.Controls.Add(Me.tpDescriptor1)
        Me.tcMain.Controls.Add(Me.tpDescriptor2)
        Me.tcMain.Controls.Add(Me.tpConfiguration)
        Me.tcMain.Controls.Add(Me.tpAbout)
        Me.tcMain.Location = New System.Drawing.Point(12, 52)
        Me.tcMain.Name = "tcMain"
        Me.tcMain.SelectedIndex = 0
        Me.tcMain.Size = New System.Drawing.Size(539, 448)
        Me.tcMain.TabIndex = 28
        '
        'tpPSI_SI
        '
        Me.tpPSI_SI.Controls.Add(Me.gbSdt)
        Me.tpPSI_SI.Controls.Add(Me.gbSit)
        Me.tpPSI_SI.Controls.Add(Me.gbEit)
        Me.tpPSI_SI.Location = New System.Drawing.Point(4, 22)
        Me.tpPSI_SI.Name = "tpPSI_SI"
        Me.tpPSI_SI.Padding = New System.Windows.Forms.Padding(3)
        Me.tpPSI_SI.Size = New System.Drawing.Size(531, 422)
        Me.tpPSI_SI.TabIndex = 0
        Me.tpPSI_SI.Text = "PSI/SI"
        Me.tpPSI_SI.UseVisualStyleBackColor = True
        '
        'gbSdt
        '
        Me.gbSdt.Controls.Add(Me.tbSdtOriginalNetworkId)
        Me.gbSdt.Controls.Add(Me.lblSdtOriginalNetworkId)
        Me.gbSdt.Controls.Add(Me.tbSdtLastSectionNumber)
        Me.gbSdt.Controls.Add(Me.lblSdtLastSectionNumber)
        Me.gbSdt.Controls.Add(Me.tbSdtSectionNumber)
        Me.gbSdt.Controls.Add(Me.lblSdtSectionNumber)
        Me.gbSdt.Controls.Add(Me.tbSdtCurrentNextIndicator)
        Me.gbSdt.Controls.Add(Me.lblSdtCurrentNextIndicator)
        Me.gbSdt.Controls.Add(Me.tbSdtTransportStreamId)
        Me.gbSdt.Controls.Add(Me.lblSdtTransportStreamId)
        Me.gbSdt.Controls.Add(Me.tbSdtVersionNumber)
        Me.gbSdt.Controls.Add(Me.lblSdtVersionNumber)
        Me.gbSdt.Controls.Add(Me.tbSdtSectionLength)
        Me.gbSdt.Controls.Add(Me.lblSdtSectionLength)
        Me.gbSdt.Controls.Add(Me.tbSdtTableId)
        Me.gbSdt.Controls.Add(Me.lblSdtTableId)
        Me.gbSdt.Location = New System.Drawing.Point(266, 193)
        Me.gbSdt.Name = "gbSdt"
        Me.gbSdt.Size = New System.Drawing.Size(254, 203)
        Me.gbSdt.TabIndex = 24
        Me.gbSdt.TabStop = False
        Me.gbSdt.Text = "SDT"
        '
        'tbSdtOriginalNetworkId
        '
        Me.tbSdtOriginalNetworkId.Location = New System.Drawing.Point(152, 170)
        Me.tbSdtOriginalNetworkId.Name = "tbSdtOriginalNetworkId"
        Me.tbSdtOriginalNetworkId.ReadOnly = True
        Me.tbSdtOriginalNetworkId.Size = New System.Drawing.Size(87, 19)
        Me.tbSdtOriginalNetworkId.TabIndex = 27
        Me.tbSdtOriginalNetworkId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSdtOriginalNetworkId
        '
        Me.lblSdtOriginalNetworkId.AutoSize = True
        Me.lblSdtOriginalNetworkId.Location = New System.Drawing.Point(19, 173)
        Me.lblSdtOriginalNetworkId.Name = "lblSdtOriginalNetworkId"
        Me.lblSdtOriginalNetworkId.Size = New System.Drawing.Size(127, 12)
        Me.lblSdtOriginalNetworkId.TabIndex = 26
        Me.lblSdtOriginalNetworkId.Text = "オリジナルネットワーク識別"
        '
        'tbSdtLastSectionNumber
        '
        Me.tbSdtLastSectionNumber.Location = New System.Drawing.Point(152, 147)
        Me.tbSdtLastSectionNumber.Name = "tbSdtLastSectionNumber"
        Me.tbSdtLastSectionNumber.ReadOnly = True
        Me.tbSdtLastSectionNumber.Size = New System.Drawing.Size(87, 19)
        Me.tbSdtLastSectionNumber.TabIndex = 25
        Me.tbSdtLastSectionNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSdtLastSectionNumber
        '
        Me.lblSdtLastSectionNumber.AutoSize = True
        Me.lblSdtLastSectionNumber.Location = New System.Drawing.Point(50, 150)
        Me.lblSdtLastSectionNumber.Name = "lblSdtLastSectionNumber"
        Me.lblSdtLastSectionNumber.Size = New System.Drawing.Size(96, 12)
        Me.lblSdtLastSectionNumber.TabIndex = 24
        Me.lblSdtLastSectionNumber.Text = "最終セクション番号"
        '
        'tbSdtSectionNumber
        '
        Me.tbSdtSectionNumber.Location = New System.Drawing.Point(152, 126)
        Me.tbSdtSectionNumber.Name = "tbSdtSectionNumber"
        Me.tbSdtSectionNumber.ReadOnly = True
        Me.tbSdtSectionNumber.Size = New System.Drawing.Size(87, 19)
        Me.tbSdtSectionNumber.TabIndex = 23
        Me.tbSdtSectionNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSdtSectionNumber
        '
        Me.lblSdtSectionNumber.AutoSize = True
        Me.lblSdtSectionNumber.Location = New System.Drawing.Point(74, 129)
        Me.lblSdtSectionNumber.Name = "lblSdtSectionNumber"
        Me.lblSdtSectionNumber.Size = New System.Drawing.Size(72, 12)
        Me.lblSdtSectionNumber.TabIndex = 22
        Me.lblSdtSectionNumber.Text = "セクション番号"
        '
        'tbSdtCurrentNextIndicator
        '
        Me.tbSdtCurrentNextIndicator.Location = New System.Drawing.Point(152, 105)
        Me.tbSdtCurrentNextIndicator.Name = "tbSdtCurrentNextIndicator"
        Me.tbSdtCurrentNextIndicator.ReadOnly = True
        Me.tbSdtCurrentNextIndicator.Size = New System.Drawing.Size(87, 19)
        Me.tbSdtCurrentNextIndicator.TabIndex = 21
        Me.tbSdtCurrentNextIndicator.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSdtCurrentNextIndicator
        '
        Me.lblSdtCurrentNextIndicator.AutoSize = True
        Me.lblSdtCurrentNextIndicator.Location = New System.Drawing.Point(47, 108)
        Me.lblSdtCurrentNextIndicator.Name = "lblSdtCurrentNextIndicator"
        Me.lblSdtCurrentNextIndicator.Size = New System.Drawing.Size(99, 12)
        Me.lblSdtCurrentNextIndicator.TabIndex = 20
        Me.lblSdtCurrentNextIndicator.Text = "カレントネクスト指示"
        '
        'tbSdtTransportStreamId
        '
        Me.tbSdtTransportStreamId.Location = New System.Drawing.Point(152, 63)
        Me.tbSdtTransportStreamId.Name = "tbSdtTransportStreamId"
        Me.tbSdtTransportStreamId.ReadOnly = True
        Me.tbSdtTransportStreamId.Size = New System.Drawing.Size(87, 19)
        Me.tbSdtTransportStreamId.TabIndex = 19
        Me.tbSdtTransportStreamId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSdtTransportStreamId
        '
        Me.lblSdtTransportStreamId.AutoSize = True
        Me.lblSdtTransportStreamId.Location = New System.Drawing.Point(11, 66)
        Me.lblSdtTransportStreamId.Name = "lblSdtTransportStreamId"
        Me.lblSdtTransportStreamId.Size = New System.Drawing.Size(135, 12)
        Me.lblSdtTransportStreamId.TabIndex = 16
        Me.lblSdtTransportStreamId.Text = "トランスポートストリーム識別"
        '
        'tbSdtVersionNumber
        '
        Me.tbSdtVersionNumber.Location = New System.Drawing.Point(152, 84)
        Me.tbSdtVersionNumber.Name = "tbSdtVersionNumber"
        Me.tbSdtVersionNumber.ReadOnly = True
        Me.tbSdtVersionNumber.Size = New System.Drawing.Size(87, 19)
        Me.tbSdtVersionNumber.TabIndex = 15
        Me.tbSdtVersionNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSdtVersionNumber
        '
        Me.lblSdtVersionNumber.AutoSize = True
        Me.lblSdtVersionNumber.Location = New System.Drawing.Point(72, 87)
        Me.lblSdtVersionNumber.Name = "lblSdtVersionNumber"
        Me.lblSdtVersionNumber.Size = New System.Drawing.Size(74, 12)
        Me.lblSdtVersionNumber.TabIndex = 6
        Me.lblSdtVersionNumber.Text = "バージョン番号"
        '
        'tbSdtSectionLength
        '
        Me.tbSdtSectionLength.Location = New System.Drawing.Point(152, 41)
        Me.tbSdtSectionLength.Name = "tbSdtSectionLength"
        Me.tbSdtSectionLength.ReadOnly = True
        Me.tbSdtSectionLength.Size = New System.Drawing.Size(87, 19)
        Me.tbSdtSectionLength.TabIndex = 4
        Me.tbSdtSectionLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSdtSectionLength
        '
        Me.lblSdtSectionLength.AutoSize = True
        Me.lblSdtSectionLength.Location = New System.Drawing.Point(86, 44)
        Me.lblSdtSectionLength.Name = "lblSdtSectionLength"
        Me.lblSdtSectionLength.Size = New System.Drawing.Size(60, 12)
        Me.lblSdtSectionLength.TabIndex = 3
        Me.lblSdtSectionLength.Text = "セクション長"
        '
        'tbSdtTableId
        '
        Me.tbSdtTableId.Location = New System.Drawing.Point(152, 20)
        Me.tbSdtTableId.Name = "tbSdtTableId"
        Me.tbSdtTableId.ReadOnly = True
        Me.tbSdtTableId.Size = New System.Drawing.Size(87, 19)
        Me.tbSdtTableId.TabIndex = 2
        Me.tbSdtTableId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSdtTableId
        '
        Me.lblSdtTableId.AutoSize = True
        Me.lblSdtTableId.Location = New System.Drawing.Point(79, 23)
        Me.lblSdtTableId.Name = "lblSdtTableId"
        Me.lblSdtTableId.Size = New System.Drawing.Size(67, 12)
        Me.lblSdtTableId.TabIndex = 1
        Me.lblSdtTableId.Text = "テーブル識別"
        '
        'gbSit
        '
        Me.gbSit.Controls.Add(Me.tbSitTransmissionInfoLoopLength)
        Me.gbSit.Controls.Add(Me.tbSitLastSectionNumber)
        Me.gbSit.Controls.Add(Me.tbSitSectionNumber)
        Me.gbSit.Controls.Add(Me.tbSitCurrentNextIndicator)
        Me.gbSit.Controls.Add(Me.tbSitVersionNumber)
        Me.gbSit.Controls.Add(Me.lblSitTransmissionInfoLoopLength)
        Me.gbSit.Controls.Add(Me.lblSitLastSectionNumber)
        Me.gbSit.Controls.Add(Me.lblSitSectionNumber)
        Me.gbSit.Controls.Add(Me.lblSitCurrentNextIndicator)
        Me.gbSit.Controls.Add(Me.lblSitVersionNumber)
        Me.gbSit.Controls.Add(Me.tbSitSectionLength)
        Me.gbSit.Controls.Add(Me.lblSitSectionLength)
        Me.gbSit.Controls.Add(Me.tbSitTableId)
        Me.gbSit.Controls.Add(Me.lblSitTableId)
        Me.gbSit.Location = New System.Drawing.Point(266, 6)
        Me.gbSit.Name = "gbSit"
        Me.gbSit.Size = New System.Drawing.Size(254, 181)
        Me.gbSit.TabIndex = 23
        Me.gbSit.TabStop = False
        Me.gbSit.Text = "SIT"
        '
        'tbSitTransmissionInfoLoopLength
        '
        Me.tbSitTransmissionInfoLoopLength.Location = New System.Drawing.Point(152, 144)
        Me.tbSitTransmissionInfoLoopLength.Name = "tbSitTransmissionInfoLoopLength"
        Me.tbSitTransmissionInfoLoopLength.ReadOnly = True
        Me.tbSitTransmissionInfoLoopLength.Size = New System.Drawing.Size(87, 19)
        Me.tbSitTransmissionInfoLoopLength.TabIndex = 21
        Me.tbSitTransmissionInfoLoopLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbSitLastSectionNumber
        '
        Me.tbSitLastSectionNumber.Location = New System.Drawing.Point(152, 123)
        Me.tbSitLastSectionNumber.Name = "tbSitLastSectionNumber"
        Me.tbSitLastSectionNumber.ReadOnly = True
        Me.tbSitLastSectionNumber.Size = New System.Drawing.Size(87, 19)
        Me.tbSitLastSectionNumber.TabIndex = 17
        Me.tbSitLastSectionNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbSitSectionNumber
        '
        Me.tbSitSectionNumber.Location = New System.Drawing.Point(152, 102)
        Me.tbSitSectionNumber.Name = "tbSitSectionNumber"
        Me.tbSitSectionNumber.ReadOnly = True
        Me.tbSitSectionNumber.Size = New System.Drawing.Size(87, 19)
        Me.tbSitSectionNumber.TabIndex = 16
        Me.tbSitSectionNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbSitCurrentNextIndicator
        '
        Me.tbSitCurrentNextIndicator.Location = New System.Drawing.Point(152, 81)
        Me.tbSitCurrentNextIndicator.Name = "tbSitCurrentNextIndicator"
        Me.tbSitCurrentNextIndicator.ReadOnly = True
        Me.tbSitCurrentNextIndicator.Size = New System.Drawing.Size(87, 19)
        Me.tbSitCurrentNextIndicator.TabIndex = 15
        Me.tbSitCurrentNextIndicator.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbSitVersionNumber
        '
        Me.tbSitVersionNumber.Location = New System.Drawing.Point(152, 60)
        Me.tbSitVersionNumber.Name = "tbSitVersionNumber"
        Me.tbSitVersionNumber.ReadOnly = True
        Me.tbSitVersionNumber.Size = New System.Drawing.Size(87, 19)
        Me.tbSitVersionNumber.TabIndex = 14
        Me.tbSitVersionNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSitTransmissionInfoLoopLength
        '
        Me.lblSitTransmissionInfoLoopLength.AutoSize = True
        Me.lblSitTransmissionInfoLoopLength.Location = New System.Drawing.Point(52, 147)
        Me.lblSitTransmissionInfoLoopLength.Name = "lblSitTransmissionInfoLoopLength"
        Me.lblSitTransmissionInfoLoopLength.Size = New System.Drawing.Size(94, 12)
        Me.lblSitTransmissionInfoLoopLength.TabIndex = 12
        Me.lblSitTransmissionInfoLoopLength.Text = "伝送情報ループ長"
        '
        'lblSitLastSectionNumber
        '
        Me.lblSitLastSectionNumber.AutoSize = True
        Me.lblSitLastSectionNumber.Location = New System.Drawing.Point(50, 126)
        Me.lblSitLastSectionNumber.Name = "lblSitLastSectionNumber"
        Me.lblSitLastSectionNumber.Size = New System.Drawing.Size(96, 12)
        Me.lblSitLastSectionNumber.TabIndex = 8
        Me.lblSitLastSectionNumber.Text = "最終セクション番号"
        '
        'lblSitSectionNumber
        '
        Me.lblSitSectionNumber.AutoSize = True
        Me.lblSitSectionNumber.Location = New System.Drawing.Point(74, 105)
        Me.lblSitSectionNumber.Name = "lblSitSectionNumber"
        Me.lblSitSectionNumber.Size = New System.Drawing.Size(72, 12)
        Me.lblSitSectionNumber.TabIndex = 7
        Me.lblSitSectionNumber.Text = "セクション番号"
        '
        'lblSitCurrentNextIndicator
        '
        Me.lblSitCurrentNextIndicator.AutoSize = True
        Me.lblSitCurrentNextIndicator.Location = New System.Drawing.Point(47, 84)
        Me.lblSitCurrentNextIndicator.Name = "lblSitCurrentNextIndicator"
        Me.lblSitCurrentNextIndicator.Size = New System.Drawing.Size(99, 12)
        Me.lblSitCurrentNextIndicator.TabIndex = 6
        Me.lblSitCurrentNextIndicator.Text = "カレントネクスト指示"
        '
        'lblSitVersionNumber
        '
        Me.lblSitVersionNumber.AutoSize = True
        Me.lblSitVersionNumber.Location = New System.Drawing.Point(72, 63)
        Me.lblSitVersionNumber.Name = "lblSitVersionNumber"
        Me.lblSitVersionNumber.Size = New System.Drawing.Size(74, 12)
        Me.lblSitVersionNumber.TabIndex = 5
        Me.lblSitVersionNumber.Text = "バージョン番号"
        '
        'tbSitSectionLength
        '
        Me.tbSitSectionLength.Location = New System.Drawing.Point(152, 39)
        Me.tbSitSectionLength.Name = "tbSitSectionLength"
        Me.tbSitSectionLength.ReadOnly = True
        Me.tbSitSectionLength.Size = New System.Drawing.Size(87, 19)
        Me.tbSitSectionLength.TabIndex = 3
        Me.tbSitSectionLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSitSectionLength
        '
        Me.lblSitSectionLength.AutoSize = True
        Me.lblSitSectionLength.Location = New System.Drawing.Point(86, 42)
        Me.lblSitSectionLength.Name = "lblSitSectionLength"
        Me.lblSitSectionLength.Size = New System.Drawing.Size(60, 12)
        Me.lblSitSectionLength.TabIndex = 2
        Me.lblSitSectionLength.Text = "セクション長"
        '
        'tbSitTableId
        '
        Me.tbSitTableId.Location = New System.Drawing.Point(152, 18)
        Me.tbSitTableId.Name = "tbSitTableId"
        Me.tbSitTableId.ReadOnly = True
        Me.tbSitTableId.Size = New System.Drawing.Size(87, 19)
        Me.tbSitTableId.TabIndex = 1
        Me.tbSitTableId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSitTableId
        '
        Me.lblSitTableId.AutoSize = True
        Me.lblSitTableId.Location = New System.Drawing.Point(79, 21)
        Me.lblSitTableId.Name = "lblSitTableId"
        Me.lblSitTableId.Size = New System.Drawing.Size(67, 12)
        Me.lblSitTableId.TabIndex = 0
        Me.lblSitTableId.Text = "テーブル識別"
        '
        'gbEit
        '
        Me.gbEit.Controls.Add(Me.tbEitDuration)
        Me.gbEit.Controls.Add(Me.lblEitDuration)
        Me.gbEit.Controls.Add(Me.tbEitStartTimeBCD)
        Me.gbEit.Controls.Add(Me.tbEitStartTimeMJD)
        Me.gbEit.Controls.Add(Me.lblEitStartTime)
        Me.gbEit.Controls.Add(Me.tbEitLastTableId)
        Me.gbEit.Controls.Add(Me.tbEitSegmentLastSectionNumber)
        Me.gbEit.Controls.Add(Me.tbEitOriginalNetworkId)
        Me.gbEit.Controls.Add(Me.tbEitTransportStreamId)
        Me.gbEit.Controls.Add(Me.tbEitLastSectionNumber)
        Me.gbEit.Controls.Add(Me.tbEitSectionNumber)
        Me.gbEit.Controls.Add(Me.tbEitCurrentNextIndicator)
        Me.gbEit.Controls.Add(Me.tbEitVersionNumber)
        Me.gbEit.Controls.Add(Me.tbEitServiceId)
        Me.gbEit.Controls.Add(Me.lblEitLastTableId)
        Me.gbEit.Controls.Add(Me.lblEitSegmentLastSectionNumber)
        Me.gbEit.Controls.Add(Me.lblEitOriginalNetworkId)
        Me.gbEit.Controls.Add(Me.lblEitTransportStreamId)
        Me.gbEit.Controls.Add(Me.lblEitLastSectionNumber)
        Me.gbEit.Controls.Add(Me.lblEitSectionNumber)
        Me.gbEit.Controls.Add(Me.lblEitCurrentNextIndicator)
        Me.gbEit.Controls.Add(Me.lblEitVersionNumber)
        Me.gbEit.Controls.Add(Me.lblEitServiceId)
        Me.gbEit.Controls.Add(Me.tbEitSectionLength)
        Me.gbEit.Controls.Add(Me.lblEitSectionLength)
        Me.gbEit.Controls.Add(Me.tbEitTableId)
        Me.gbEit.Controls.Add(Me.lblEitTableId)
        Me.gbEit.Location = New System.Drawing.Point(6, 6)
        Me.gbEit.Name = "gbEit"
        Me.gbEit.Size = New System.Drawing.Size(254, 324)
        Me.gbEit.TabIndex = 4
        Me.gbEit.TabStop = False
        Me.gbEit.Text = "EIT"
        '
        'tbEitDuration
        '
        Me.tbEitDuration.Location = New System.Drawing.Point(184, 282)
        Me.tbEitDuration.Name = "tbEitDuration"
        Me.tbEitDuration.ReadOnly = True
        Me.tbEitDuration.Size = New System.Drawing.Size(55, 19)
        Me.tbEitDuration.TabIndex = 26
        Me.tbEitDuration.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEitDuration
        '
        Me.lblEitDuration.AutoSize = True
        Me.lblEitDuration.Location = New System.Drawing.Point(125, 285)
        Me.lblEitDuration.Name = "lblEitDuration"
        Me.lblEitDuration.Size = New System.Drawing.Size(53, 12)
        Me.lblEitDuration.TabIndex = 25
        Me.lblEitDuration.Text = "継続時間"
        '
        'tbEitStartTimeBCD
        '
        Me.tbEitStartTimeBCD.Location = New System.Drawing.Point(184, 257)
        Me.tbEitStartTimeBCD.Name = "tbEitStartTimeBCD"
        Me.tbEitStartTimeBCD.ReadOnly = True
        Me.tbEitStartTimeBCD.Size = New System.Drawing.Size(55, 19)
        Me.tbEitStartTimeBCD.TabIndex = 24
        Me.tbEitStartTimeBCD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbEitStartTimeMJD
        '
        Me.tbEitStartTimeMJD.Location = New System.Drawing.Point(103, 257)
        Me.tbEitStartTimeMJD.Name = "tbEitStartTimeMJD"
        Me.tbEitStartTimeMJD.ReadOnly = True
        Me.tbEitStartTimeMJD.Size = New System.Drawing.Size(75, 19)
        Me.tbEitStartTimeMJD.TabIndex = 23
        Me.tbEitStartTimeMJD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEitStartTime
        '
        Me.lblEitStartTime.AutoSize = True
        Me.lblEitStartTime.Location = New System.Drawing.Point(44, 260)
        Me.lblEitStartTime.Name = "lblEitStartTime"
        Me.lblEitStartTime.Size = New System.Drawing.Size(53, 12)
        Me.lblEitStartTime.TabIndex = 22
        Me.lblEitStartTime.Text = "開始時間"
        '
        'tbEitLastTableId
        '
        Me.tbEitLastTableId.Location = New System.Drawing.Point(152, 232)
        Me.tbEitLastTableId.Name = "tbEitLastTableId"
        Me.tbEitLastTableId.ReadOnly = True
        Me.tbEitLastTableId.Size = New System.Drawing.Size(87, 19)
        Me.tbEitLastTableId.TabIndex = 21
        Me.tbEitLastTableId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbEitSegmentLastSectionNumber
        '
        Me.tbEitSegmentLastSectionNumber.Location = New System.Drawing.Point(152, 210)
        Me.tbEitSegmentLastSectionNumber.Name = "tbEitSegmentLastSectionNumber"
        Me.tbEitSegmentLastSectionNumber.ReadOnly = True
        Me.tbEitSegmentLastSectionNumber.Size = New System.Drawing.Size(87, 19)
        Me.tbEitSegmentLastSectionNumber.TabIndex = 20
        Me.tbEitSegmentLastSectionNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbEitOriginalNetworkId
        '
        Me.tbEitOriginalNetworkId.Location = New System.Drawing.Point(152, 189)
        Me.tbEitOriginalNetworkId.Name = "tbEitOriginalNetworkId"
        Me.tbEitOriginalNetworkId.ReadOnly = True
        Me.tbEitOriginalNetworkId.Size = New System.Drawing.Size(87, 19)
        Me.tbEitOriginalNetworkId.TabIndex = 19
        Me.tbEitOriginalNetworkId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbEitTransportStreamId
        '
        Me.tbEitTransportStreamId.Location = New System.Drawing.Point(152, 166)
        Me.tbEitTransportStreamId.Name = "tbEitTransportStreamId"
        Me.tbEitTransportStreamId.ReadOnly = True
        Me.tbEitTransportStreamId.Size = New System.Drawing.Size(87, 19)
        Me.tbEitTransportStreamId.TabIndex = 18
        Me.tbEitTransportStreamId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbEitLastSectionNumber
        '
        Me.tbEitLastSectionNumber.Location = New System.Drawing.Point(152, 145)
        Me.tbEitLastSectionNumber.Name = "tbEitLastSectionNumber"
        Me.tbEitLastSectionNumber.ReadOnly = True
        Me.tbEitLastSectionNumber.Size = New System.Drawing.Size(87, 19)
        Me.tbEitLastSectionNumber.TabIndex = 17
        Me.tbEitLastSectionNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbEitSectionNumber
        '
        Me.tbEitSectionNumber.Location = New System.Drawing.Point(152, 123)
        Me.tbEitSectionNumber.Name = "tbEitSectionNumber"
        Me.tbEitSectionNumber.ReadOnly = True
        Me.tbEitSectionNumber.Size = New System.Drawing.Size(87, 19)
        Me.tbEitSectionNumber.TabIndex = 16
        Me.tbEitSectionNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbEitCurrentNextIndicator
        '
        Me.tbEitCurrentNextIndicator.Location = New System.Drawing.Point(152, 102)
        Me.tbEitCurrentNextIndicator.Name = "tbEitCurrentNextIndicator"
        Me.tbEitCurrentNextIndicator.ReadOnly = True
        Me.tbEitCurrentNextIndicator.Size = New System.Drawing.Size(87, 19)
        Me.tbEitCurrentNextIndicator.TabIndex = 15
        Me.tbEitCurrentNextIndicator.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbEitVersionNumber
        '
        Me.tbEitVersionNumber.Location = New System.Drawing.Point(152, 81)
        Me.tbEitVersionNumber.Name = "tbEitVersionNumber"
        Me.tbEitVersionNumber.ReadOnly = True
        Me.tbEitVersionNumber.Size = New System.Drawing.Size(87, 19)
        Me.tbEitVersionNumber.TabIndex = 14
        Me.tbEitVersionNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbEitServiceId
        '
        Me.tbEitServiceId.Location = New System.Drawing.Point(152, 60)
        Me.tbEitServiceId.Name = "tbEitServiceId"
        Me.tbEitServiceId.ReadOnly = True
        Me.tbEitServiceId.Size = New System.Drawing.Size(87, 19)
        Me.tbEitServiceId.TabIndex = 13
        Me.tbEitServiceId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEitLastTableId
        '
        Me.lblEitLastTableId.AutoSize = True
        Me.lblEitLastTableId.Location = New System.Drawing.Point(55, 235)
        Me.lblEitLastTableId.Name = "lblEitLastTableId"
        Me.lblEitLastTableId.Size = New System.Drawing.Size(91, 12)
        Me.lblEitLastTableId.TabIndex = 12
        Me.lblEitLastTableId.Text = "最終テーブル識別"
        '
        'lblEitSegmentLastSectionNumber
        '
        Me.lblEitSegmentLastSectionNumber.AutoSize = True
        Me.lblEitSegmentLastSectionNumber.Location = New System.Drawing.Point(6, 213)
        Me.lblEitSegmentLastSectionNumber.Name = "lblEitSegmentLastSectionNumber"
        Me.lblEitSegmentLastSectionNumber.Size = New System.Drawing.Size(140, 12)
        Me.lblEitSegmentLastSectionNumber.TabIndex = 11
        Me.lblEitSegmentLastSectionNumber.Text = "セグメント最終セクション番号"
        '
        'lblEitOriginalNetworkId
        '
        Me.lblEitOriginalNetworkId.AutoSize = True
        Me.lblEitOriginalNetworkId.Location = New System.Drawing.Point(19, 192)
        Me.lblEitOriginalNetworkId.Name = "lblEitOriginalNetworkId"
        Me.lblEitOriginalNetworkId.Size = New System.Drawing.Size(127, 12)
        Me.lblEitOriginalNetworkId.TabIndex = 10
        Me.lblEitOriginalNetworkId.Text = "オリジナルネットワーク識別"
        '
        'lblEitTransportStreamId
        '
        Me.lblEitTransportStreamId.AutoSize = True
        Me.lblEitTransportStreamId.Location = New System.Drawing.Point(11, 169)
        Me.lblEitTransportStreamId.Name = "lblEitTransportStreamId"
        Me.lblEitTransportStreamId.Size = New System.Drawing.Size(135, 12)
        Me.lblEitTransportStreamId.TabIndex = 9
        Me.lblEitTransportStreamId.Text = "トランスポートストリーム識別"
        '
        'lblEitLastSectionNumber
        '
        Me.lblEitLastSectionNumber.AutoSize = True
        Me.lblEitLastSectionNumber.Location = New System.Drawing.Point(50, 148)
        Me.lblEitLastSectionNumber.Name = "lblEitLastSectionNumber"
        Me.lblEitLastSectionNumber.Size = New System.Drawing.Size(96, 12)
        Me.lblEitLastSectionNumber.TabIndex = 8
        Me.lblEitLastSectionNumber.Text = "最終セクション番号"
        '
        'lblEitSectionNumber
        '
        Me.lblEitSectionNumber.AutoSize = True
        Me.lblEitSectionNumber.Location = New System.Drawing.Point(74, 126)
        Me.lblEitSectionNumber.Name = "lblEitSectionNumber"
        Me.lblEitSectionNumber.Size = New System.Drawing.Size(72, 12)
        Me.lblEitSectionNumber.TabIndex = 7
        Me.lblEitSectionNumber.Text = "セクション番号"
        '
        'lblEitCurrentNextIndicator
        '
        Me.lblEitCurrentNextIndicator.AutoSize = True
        Me.lblEitCurrentNextIndicator.Location = New System.Drawing.Point(47, 105)
        Me.lblEitCurrentNextIndicator.Name = "lblEitCurrentNextIndicator"
        Me.lblEitCurrentNextIndicator.Size = New System.Drawing.Size(99, 12)
        Me.lblEitCurrentNextIndicator.TabIndex = 6
        Me.lblEitCurrentNextIndicator.Text = "カレントネクスト指示"
        '
        'lblEitVersionNumber
        '
        Me.lblEitVersionNumber.AutoSize = True
        Me.lblEitVersionNumber.Location = New System.Drawing.Point(72, 84)
        Me.lblEitVersionNumber.Name = "lblEitVersionNumber"
        Me.lblEitVersionNumber.Size = New System.Drawing.Size(74, 12)
        Me.lblEitVersionNumber.TabIndex = 5
        Me.lblEitVersionNumber.Text = "バージョン番号"
        '
        'lblEitServiceId
        '
        Me.lblEitServiceId.AutoSize = True
        Me.lblEitServiceId.Location = New System.Drawing.Point(80, 63)
        Me.lblEitServiceId.Name = "lblEitServiceId"
        Me.lblEitServiceId.Size = New System.Drawing.Size(66, 12)
        Me.lblEitServiceId.TabIndex = 4
        Me.lblEitServiceId.Text = "サービス識別"
        '
        'tbEitSectionLength
        '
        Me.tbEitSectionLength.Location = New System.Drawing.Point(152, 39)
        Me.tbEitSectionLength.Name = "tbEitSectionLength"
        Me.tbEitSectionLength.ReadOnly = True
        Me.tbEitSectionLength.Size = New System.Drawing.Size(87, 19)
        Me.tbEitSectionLength.TabIndex = 3
        Me.tbEitSectionLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEitSectionLength
        '
        Me.lblEitSectionLength.AutoSize = True
        Me.lblEitSectionLength.Location = New System.Drawing.Point(86, 42)
        Me.lblEitSectionLength.Name = "lblEitSectionLength"
        Me.lblEitSectionLength.Size = New System.Drawing.Size(60, 12)
        Me.lblEitSectionLength.TabIndex = 2
        Me.lblEitSectionLength.Text = "セクション長"
        '
        'tbEitTableId
        '
        Me.tbEitTableId.Location = New System.Drawing.Point(152, 18)
        Me.tbEitTableId.Name = "tbEitTableId"
        Me.tbEitTableId.ReadOnly = True
        Me.tbEitTableId.Size = New System.Drawing.Size(87, 19)
        Me.tbEitTableId.TabIndex = 1
        Me.tbEitTableId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEitTableId
        '
        Me.lblEitTableId.AutoSize = True
        Me.lblEitTableId.Location = New System.Drawing.Point(79, 21)
        Me.lblEitTableId.Name = "lblEitTableId"
        Me.lblEitTableId.Size = New System.Drawing.Size(67, 12)
        Me.lblEitTableId.TabIndex = 0
        Me.lblEitTableId.Text = "テーブル識別"
        '
        'tpDescriptor1
        '
        Me.tpDescriptor1.Controls.Add(Me.gbContentDescriptor)
        Me.tpDescriptor1.Controls.Add(Me.gbServiceDescriptor)
        Me.tpDescriptor1.Controls.Add(Me.gbPartialTSTimeDescriptor)
        Me.tpDescriptor1.Controls.Add(Me.gbTsInformationDescriptor)
        Me.tpDescriptor1.Location = New System.Drawing.Point(4, 22)
        Me.tpDescriptor1.Name = "tpDescriptor1"
        Me.tpDescriptor1.Padding = New System.Windows.Forms.Padding(3)
        Me.tpDescriptor1.Size = New System.Drawing.Size(531, 422)
        Me.tpDescriptor1.TabIndex = 1
        Me.tpDescriptor1.Text = "記述子1"
        Me.tpDescriptor1.UseVisualStyleBackColor = True
        '
        'gbContentDescriptor
        '
        Me.gbContentDescriptor.Controls.Add(Me.tbCdContentNibbleLevel3_2)
        Me.gbContentDescriptor.Controls.Add(Me.tbCdContentNibbleLevel3_1)
        Me.gbContentDescriptor.Controls.Add(Me.lblCdContentNibbleLevel3_2)
        Me.gbContentDescriptor.Controls.Add(Me.lblCdContentNibbleLevel3_1)
        Me.gbContentDescriptor.Controls.Add(Me.tbCdContentNibbleLevel2_2)
        Me.gbContentDescriptor.Controls.Add(Me.tbCdContentNibbleLevel2_1)
        Me.gbContentDescriptor.Controls.Add(Me.lblCdContentNibbleLevel2_2)
        Me.gbContentDescriptor.Controls.Add(Me.lblCdContentNibbleLevel2_1)
        Me.gbContentDescriptor.Controls.Add(Me.tbCdContentNibbleLevel1_2)
        Me.gbContentDescriptor.Controls.Add(Me.tbCdContentNibbleLevel1_1)
        Me.gbContentDescriptor.Controls.Add(Me.lblCdContentNibbleLevel1_2)
        Me.gbContentDescriptor.Controls.Add(Me.lblCdContentNibbleLevel1_1)
        Me.gbContentDescriptor.Location = New System.Drawing.Point(6, 84)
        Me.gbContentDescriptor.Name = "gbContentDescriptor"
        Me.gbContentDescriptor.Size = New System.Drawing.Size(254, 153)
        Me.gbContentDescriptor.TabIndex = 30
        Me.gbContentDescriptor.TabStop = False
        Me.gbContentDescriptor.Text = "コンテント記述子"
        '
        'tbCdContentNibbleLevel3_2
        '
        Me.tbCdContentNibbleLevel3_2.Location = New System.Drawing.Point(70, 126)
        Me.tbCdContentNibbleLevel3_2.Name = "tbCdContentNibbleLevel3_2"
        Me.tbCdContentNibbleLevel3_2.ReadOnly = True
        Me.tbCdContentNibbleLevel3_2.Size = New System.Drawing.Size(173, 19)
        Me.tbCdContentNibbleLevel3_2.TabIndex = 40
        '
        'tbCdContentNibbleLevel3_1
        '
        Me.tbCdContentNibbleLevel3_1.Location = New System.Drawing.Point(70, 105)
        Me.tbCdContentNibbleLevel3_1.Name = "tbCdContentNibbleLevel3_1"
        Me.tbCdContentNibbleLevel3_1.ReadOnly = True
        Me.tbCdContentNibbleLevel3_1.Size = New System.Drawing.Size(173, 19)
        Me.tbCdContentNibbleLevel3_1.TabIndex = 39
        '
        'lblCdContentNibbleLevel3_2
        '
        Me.lblCdContentNibbleLevel3_2.AutoSize = True
        Me.lblCdContentNibbleLevel3_2.Location = New System.Drawing.Point(16, 129)
        Me.lblCdContentNibbleLevel3_2.Name = "lblCdContentNibbleLevel3_2"
        Me.lblCdContentNibbleLevel3_2.Size = New System.Drawing.Size(48, 12)
        Me.lblCdContentNibbleLevel3_2.TabIndex = 38
        Me.lblCdContentNibbleLevel3_2.Text = "ジャンル2"
        '
        'lblCdContentNibbleLevel3_1
        '
        Me.lblCdContentNibbleLevel3_1.AutoSize = True
        Me.lblCdContentNibbleLevel3_1.Location = New System.Drawing.Point(16, 108)
        Me.lblCdContentNibbleLevel3_1.Name = "lblCdContentNibbleLevel3_1"
        Me.lblCdContentNibbleLevel3_1.Size = New System.Drawing.Size(48, 12)
        Me.lblCdContentNibbleLevel3_1.TabIndex = 37
        Me.lblCdContentNibbleLevel3_1.Text = "ジャンル1"
        '
        'tbCdContentNibbleLevel2_2
        '
        Me.tbCdContentNibbleLevel2_2.Location = New System.Drawing.Point(70, 83)
        Me.tbCdContentNibbleLevel2_2.Name = "tbCdContentNibbleLevel2_2"
        Me.tbCdContentNibbleLevel2_2.ReadOnly = True
        Me.tbCdContentNibbleLevel2_2.Size = New System.Drawing.Size(173, 19)
        Me.tbCdContentNibbleLevel2_2.TabIndex = 36
        '
        'tbCdContentNibbleLevel2_1
        '
        Me.tbCdContentNibbleLevel2_1.Location = New System.Drawing.Point(70, 62)
        Me.tbCdContentNibbleLevel2_1.Name = "tbCdContentNibbleLevel2_1"
        Me.tbCdContentNibbleLevel2_1.ReadOnly = True
        Me.tbCdContentNibbleLevel2_1.Size = New System.Drawing.Size(173, 19)
        Me.tbCdContentNibbleLevel2_1.TabIndex = 35
        '
        'lblCdContentNibbleLevel2_2
        '
        Me.lblCdContentNibbleLevel2_2.AutoSize = True
        Me.lblCdContentNibbleLevel2_2.Location = New System.Drawing.Point(16, 86)
        Me.lblCdContentNibbleLevel2_2.Name = "lblCdContentNibbleLevel2_2"
        Me.lblCdContentNibbleLevel2_2.Size = New System.Drawing.Size(48, 12)
        Me.lblCdContentNibbleLevel2_2.TabIndex = 34
        Me.lblCdContentNibbleLevel2_2.Text = "ジャンル2"
        '
        'lblCdContentNibbleLevel2_1
        '
        Me.lblCdContentNibbleLevel2_1.AutoSize = True
        Me.lblCdContentNibbleLevel2_1.Location = New System.Drawing.Point(16, 65)
        Me.lblCdContentNibbleLevel2_1.Name = "lblCdContentNibbleLevel2_1"
        Me.lblCdContentNibbleLevel2_1.Size = New System.Drawing.Size(48, 12)
        Me.lblCdContentNibbleLevel2_1.TabIndex = 33
        Me.lblCdContentNibbleLevel2_1.Text = "ジャンル1"
        '
        'tbCdContentNibbleLevel1_2
        '
        Me.tbCdContentNibbleLevel1_2.Location = New System.Drawing.Point(70, 39)
        Me.tbCdContentNibbleLevel1_2.Name = "tbCdContentNibbleLevel1_2"
        Me.tbCdContentNibbleLevel1_2.ReadOnly = True
        Me.tbCdContentNibbleLevel1_2.Size = New System.Drawing.Size(173, 19)
        Me.tbCdContentNibbleLevel1_2.TabIndex = 32
        '
        'tbCdContentNibbleLevel1_1
        '
        Me.tbCdContentNibbleLevel1_1.Location = New System.Drawing.Point(70, 18)
        Me.tbCdContentNibbleLevel1_1.Name = "tbCdContentNibbleLevel1_1"
        Me.tbCdContentNibbleLevel1_1.ReadOnly = True
        Me.tbCdContentNibbleLevel1_1.Size = New System.Drawing.Size(173, 19)
        Me.tbCdContentNibbleLevel1_1.TabIndex = 31
        '
        'lblCdContentNibbleLevel1_2
        '
        Me.lblCdContentNibbleLevel1_2.AutoSize = True
        Me.lblCdContentNibbleLevel1_2.Location = New System.Drawing.Point(16, 42)
        Me.lblCdContentNibbleLevel1_2.Name = "lblCdContentNibbleLevel1_2"
        Me.lblCdContentNibbleLevel1_2.Size = New System.Drawing.Size(48, 12)
        Me.lblCdContentNibbleLevel1_2.TabIndex = 29
        Me.lblCdContentNibbleLevel1_2.Text = "ジャンル2"
        '
        'lblCdContentNibbleLevel1_1
        '
        Me.lblCdContentNibbleLevel1_1.AutoSize = True
        Me.lblCdContentNibbleLevel1_1.Location = New System.Drawing.Point(16, 21)
        Me.lblCdContentNibbleLevel1_1.Name = "lblCdContentNibbleLevel1_1"
        Me.lblCdContentNibbleLevel1_1.Size = New System.Drawing.Size(48, 12)
        Me.lblCdContentNibbleLevel1_1.TabIndex = 28
        Me.lblCdContentNibbleLevel1_1.Text = "ジャンル1"
        '
        'gbServiceDescriptor
        '
        Me.gbServiceDescriptor.Controls.Add(Me.tbSdServiceName)
        Me.gbServiceDescriptor.Controls.Add(Me.lblSdServiceName)
        Me.gbServiceDescriptor.Controls.Add(Me.tbSdServiceProviderName)
        Me.gbServiceDescriptor.Controls.Add(Me.lblSdServiceProviderName)
        Me.gbServiceDescriptor.Location = New System.Drawing.Point(6, 6)
        Me.gbServiceDescriptor.Name = "gbServiceDescriptor"
        Me.gbServiceDescriptor.Size = New System.Drawing.Size(254, 72)
        Me.gbServiceDescriptor.TabIndex = 29
        Me.gbServiceDescriptor.TabStop = False
        Me.gbServiceDescriptor.Text = "サービス記述子"
        '
        'tbSdServiceName
        '
        Me.tbSdServiceName.Location = New System.Drawing.Point(70, 45)
        Me.tbSdServiceName.Name = "tbSdServiceName"
        Me.tbSdServiceName.ReadOnly = True
        Me.tbSdServiceName.Size = New System.Drawing.Size(173, 19)
        Me.tbSdServiceName.TabIndex = 32
        '
        'lblSdServiceName
        '
        Me.lblSdServiceName.AutoSize = True
        Me.lblSdServiceName.Location = New System.Drawing.Point(10, 48)
        Me.lblSdServiceName.Name = "lblSdServiceName"
        Me.lblSdServiceName.Size = New System.Drawing.Size(54, 12)
        Me.lblSdServiceName.TabIndex = 31
        Me.lblSdServiceName.Text = "サービス名"
        '
        'tbSdServiceProviderName
        '
        Me.tbSdServiceProviderName.Location = New System.Drawing.Point(70, 22)
        Me.tbSdServiceProviderName.Name = "tbSdServiceProviderName"
        Me.tbSdServiceProviderName.ReadOnly = True
        Me.tbSdServiceProviderName.Size = New System.Drawing.Size(173, 19)
        Me.tbSdServiceProviderName.TabIndex = 30
        '
        'lblSdServiceProviderName
        '
        Me.lblSdServiceProviderName.AutoSize = True
        Me.lblSdServiceProviderName.Location = New System.Drawing.Point(11, 25)
        Me.lblSdServiceProviderName.Name = "lblSdServiceProviderName"
        Me.lblSdServiceProviderName.Size = New System.Drawing.Size(53, 12)
        Me.lblSdServiceProviderName.TabIndex = 27
        Me.lblSdServiceProviderName.Text = "事業者名"
        '
        'gbPartialTSTimeDescriptor
        '
        Me.gbPartialTSTimeDescriptor.Controls.Add(Me.tbPtstdDuration)
        Me.gbPartialTSTimeDescriptor.Controls.Add(Me.lblPtstdDuration)
        Me.gbPartialTSTimeDescriptor.Controls.Add(Me.tbPtstdEventStartTimeBCD)
        Me.gbPartialTSTimeDescriptor.Controls.Add(Me.tbPtstdEventStartTimeMJD)
        Me.gbPartialTSTimeDescriptor.Controls.Add(Me.lblPtstdEventStartTime)
        Me.gbPartialTSTimeDescriptor.Location = New System.Drawing.Point(266, 6)
        Me.gbPartialTSTimeDescriptor.Name = "gbPartialTSTimeDescriptor"
        Me.gbPartialTSTimeDescriptor.Size = New System.Drawing.Size(254, 72)
        Me.gbPartialTSTimeDescriptor.TabIndex = 28
        Me.gbPartialTSTimeDescriptor.TabStop = False
        Me.gbPartialTSTimeDescriptor.Text = "パーシャルトランスポートストリームタイム記述子"
        '
        'tbPtstdDuration
        '
        Me.tbPtstdDuration.Location = New System.Drawing.Point(188, 44)
        Me.tbPtstdDuration.Name = "tbPtstdDuration"
        Me.tbPtstdDuration.ReadOnly = True
        Me.tbPtstdDuration.Size = New System.Drawing.Size(55, 19)
        Me.tbPtstdDuration.TabIndex = 4
        Me.tbPtstdDuration.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPtstdDuration
        '
        Me.lblPtstdDuration.AutoSize = True
        Me.lblPtstdDuration.Location = New System.Drawing.Point(129, 47)
        Me.lblPtstdDuration.Name = "lblPtstdDuration"
        Me.lblPtstdDuration.Size = New System.Drawing.Size(53, 12)
        Me.lblPtstdDuration.TabIndex = 3
        Me.lblPtstdDuration.Text = "継続時間"
        '
        'tbPtstdEventStartTimeBCD
        '
        Me.tbPtstdEventStartTimeBCD.Location = New System.Drawing.Point(188, 23)
        Me.tbPtstdEventStartTimeBCD.Name = "tbPtstdEventStartTimeBCD"
        Me.tbPtstdEventStartTimeBCD.ReadOnly = True
        Me.tbPtstdEventStartTimeBCD.Size = New System.Drawing.Size(55, 19)
        Me.tbPtstdEventStartTimeBCD.TabIndex = 2
        Me.tbPtstdEventStartTimeBCD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbPtstdEventStartTimeMJD
        '
        Me.tbPtstdEventStartTimeMJD.Location = New System.Drawing.Point(107, 23)
        Me.tbPtstdEventStartTimeMJD.Name = "tbPtstdEventStartTimeMJD"
        Me.tbPtstdEventStartTimeMJD.ReadOnly = True
        Me.tbPtstdEventStartTimeMJD.Size = New System.Drawing.Size(75, 19)
        Me.tbPtstdEventStartTimeMJD.TabIndex = 1
        Me.tbPtstdEventStartTimeMJD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPtstdEventStartTime
        '
        Me.lblPtstdEventStartTime.AutoSize = True
        Me.lblPtstdEventStartTime.Location = New System.Drawing.Point(12, 26)
        Me.lblPtstdEventStartTime.Name = "lblPtstdEventStartTime"
        Me.lblPtstdEventStartTime.Size = New System.Drawing.Size(89, 12)
        Me.lblPtstdEventStartTime.TabIndex = 0
        Me.lblPtstdEventStartTime.Text = "イベント開始時間"
        '
        'gbTsInformationDescriptor
        '
        Me.gbTsInformationDescriptor.Controls.Add(Me.tbTsidTsName)
        Me.gbTsInformationDescriptor.Controls.Add(Me.lblTsidTsName)
        Me.gbTsInformationDescriptor.Controls.Add(Me.tbTsidRemoteControlKeyId)
        Me.gbTsInformationDescriptor.Controls.Add(Me.lblTsidRemoteControlKeyId)
        Me.gbTsInformationDescriptor.Location = New System.Drawing.Point(266, 84)
        Me.gbTsInformationDescriptor.Name = "gbTsInformationDescriptor"
        Me.gbTsInformationDescriptor.Size = New System.Drawing.Size(254, 73)
        Me.gbTsInformationDescriptor.TabIndex = 24
        Me.gbTsInformationDescriptor.TabStop = False
        Me.gbTsInformationDescriptor.Text = "TS情報記述子"
        '
        'tbTsidTsName
        '
        Me.tbTsidTsName.Location = New System.Drawing.Point(99, 45)
        Me.tbTsidTsName.Name = "tbTsidTsName"
        Me.tbTsidTsName.ReadOnly = True
        Me.tbTsidTsName.Size = New System.Drawing.Size(144, 19)
        Me.tbTsidTsName.TabIndex = 29
        '
        'lblTsidTsName
        '
        Me.lblTsidTsName.AutoSize = True
        Me.lblTsidTsName.Location = New System.Drawing.Point(62, 48)
        Me.lblTsidTsName.Name = "lblTsidTsName"
        Me.lblTsidTsName.Size = New System.Drawing.Size(31, 12)
        Me.lblTsidTsName.TabIndex = 28
        Me.lblTsidTsName.Text = "TS名"
        '
        'tbTsidRemoteControlKeyId
        '
        Me.tbTsidRemoteControlKeyId.Location = New System.Drawing.Point(99, 21)
        Me.tbTsidRemoteControlKeyId.Name = "tbTsidRemoteControlKeyId"
        Me.tbTsidRemoteControlKeyId.ReadOnly = True
        Me.tbTsidRemoteControlKeyId.Size = New System.Drawing.Size(55, 19)
        Me.tbTsidRemoteControlKeyId.TabIndex = 27
        Me.tbTsidRemoteControlKeyId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTsidRemoteControlKeyId
        '
        Me.lblTsidRemoteControlKeyId.AutoSize = True
        Me.lblTsidRemoteControlKeyId.Location = New System.Drawing.Point(11, 24)
        Me.lblTsidRemoteControlKeyId.Name = "lblTsidRemoteControlKeyId"
        Me.lblTsidRemoteControlKeyId.Size = New System.Drawing.Size(82, 12)
        Me.lblTsidRemoteControlKeyId.TabIndex = 26
        Me.lblTsidRemoteControlKeyId.Text = "リモコンキー識別"
        '
        'tpDescriptor2
        '
        Me.tpDescriptor2.Controls.Add(Me.gbExtendedEventDescriptor)
        Me.tpDescriptor2.Controls.Add(Me.gbShortEventDescriptor)
        Me.tpDescriptor2.Location = New System.Drawing.Point(4, 22)
        Me.tpDescriptor2.Name = "tpDescriptor2"
        Me.tpDescriptor2.Padding = New System.Windows.Forms.Padding(3)
        Me.tpDescriptor2.Size = New System.Drawing.Size(531, 422)
        Me.tpDescriptor2.TabIndex = 2
        Me.tpDescriptor2.Text = "記述子2"
        Me.tpDescriptor2.UseVisualStyleBackColor = True
        '
        'gbExtendedEventDescriptor
        '
        Me.gbExtendedEventDescriptor.Controls.Add(Me.tbEedItem)
        Me.gbExtendedEventDescriptor.Controls.Add(Me.lblEedItem)
        Me.gbExtendedEventDescriptor.Location = New System.Drawing.Point(6, 171)
        Me.gbExtendedEventDescriptor.Name = "gbExtendedEventDescriptor"
        Me.gbExtendedEventDescriptor.Size = New System.Drawing.Size(514, 245)
        Me.gbExtendedEventDescriptor.TabIndex = 26
        Me.gbExtendedEventDescriptor.TabStop = False
        Me.gbExtendedEventDescriptor.Text = "拡張形式イベント記述子"
        '
        'tbEedItem
        '
        Me.tbEedItem.Location = New System.Drawing.Point(23, 44)
        Me.tbEedItem.Multiline = True
        Me.tbEedItem.Name = "tbEedItem"
        Me.tbEedItem.ReadOnly = True
        Me.tbEedItem.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbEedItem.Size = New System.Drawing.Size(476, 187)
        Me.tbEedItem.TabIndex = 33
        '
        'lblEedItem
        '
        Me.lblEedItem.AutoSize = True
        Me.lblEedItem.Location = New System.Drawing.Point(21, 29)
        Me.lblEedItem.Name = "lblEedItem"
        Me.lblEedItem.Size = New System.Drawing.Size(29, 12)
        Me.lblEedItem.TabIndex = 32
        Me.lblEedItem.Text = "項目"
        '
        'gbShortEventDescriptor
        '
        Me.gbShortEventDescriptor.Controls.Add(Me.tbSedProgramDescription)
        Me.gbShortEventDescriptor.Controls.Add(Me.lblSedProgramDescription)
        Me.gbShortEventDescriptor.Controls.Add(Me.tbSedProgramName)
        Me.gbShortEventDescriptor.Controls.Add(Me.lblSedProgramName)
        Me.gbShortEventDescriptor.Location = New System.Drawing.Point(6, 6)
        Me.gbShortEventDescriptor.Name = "gbShortEventDescriptor"
        Me.gbShortEventDescriptor.Size = New System.Drawing.Size(514, 159)
        Me.gbShortEventDescriptor.TabIndex = 25
        Me.gbShortEventDescriptor.TabStop = False
        Me.gbShortEventDescriptor.Text = "短形式イベント記述子"
        '
        'tbSedProgramDescription
        '
        Me.tbSedProgramDescription.Location = New System.Drawing.Point(23, 78)
        Me.tbSedProgramDescription.Multiline = True
        Me.tbSedProgramDescription.Name = "tbSedProgramDescription"
        Me.tbSedProgramDescription.ReadOnly = True
        Me.tbSedProgramDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbSedProgramDescription.Size = New System.Drawing.Size(476, 72)
        Me.tbSedProgramDescription.TabIndex = 31
        '
        'lblSedProgramDescription
        '
        Me.lblSedProgramDescription.AutoSize = True
        Me.lblSedProgramDescription.Location = New System.Drawing.Point(21, 63)
        Me.lblSedProgramDescription.Name = "lblSedProgramDescription"
        Me.lblSedProgramDescription.Size = New System.Drawing.Size(53, 12)
        Me.lblSedProgramDescription.TabIndex = 30
        Me.lblSedProgramDescription.Text = "番組記述"
        '
        'tbSedProgramName
        '
        Me.tbSedProgramName.Location = New System.Drawing.Point(23, 41)
        Me.tbSedProgramName.Name = "tbSedProgramName"
        Me.tbSedProgramName.ReadOnly = True
        Me.tbSedProgramName.Size = New System.Drawing.Size(476, 19)
        Me.tbSedProgramName.TabIndex = 29
        '
        'lblSedProgramName
        '
        Me.lblSedProgramName.AutoSize = True
        Me.lblSedProgramName.Location = New System.Drawing.Point(21, 26)
        Me.lblSedProgramName.Name = "lblSedProgramName"
        Me.lblSedProgramName.Size = New System.Drawing.Size(41, 12)
        Me.lblSedProgramName.TabIndex = 28
        Me.lblSedProgramName.Text = "番組名"
        '
        'tpConfiguration
        '
        Me.tpConfiguration.Controls.Add(Me.gbConfiguration)
        Me.tpConfiguration.Location = New System.Drawing.Point(4, 22)
        Me.tpConfiguration.Name = "tpConfiguration"
        Me.tpConfiguration.Padding = New System.Windows.Forms.Padding(3)
        Me.tpConfiguration.Size = New System.Drawing.Size(531, 422)
        Me.tpConfiguration.TabIndex = 3
        Me.tpConfiguration.Text = "設定"
        Me.tpConfiguration.UseVisualStyleBackColor = True
        '
        'gbConfiguration
        '
        Me.gbConfiguration.Controls.Add(Me.trbConfigReadPosition)
        Me.gbConfiguration.Controls.Add(Me.tbConfigReadPosition)
        Me.gbConfiguration.Controls.Add(Me.lblConfigReadPosition)
        Me.gbConfiguration.Location = New System.Drawing.Point(6, 6)
        Me.gbConfiguration.Name = "gbConfiguration"
        Me.gbConfiguration.Size = New System.Drawing.Size(254, 96)
        Me.gbConfiguration.TabIndex = 29
        Me.gbConfiguration.TabStop = False
        Me.gbConfiguration.Text = "設定"
        '
        'trbConfigReadPosition
        '
        Me.trbConfigReadPosition.LargeChange = 10
        Me.trbConfigReadPosition.Location = New System.Drawing.Point(15, 47)
        Me.trbConfigReadPosition.Maximum = 99
        Me.trbConfigReadPosition.Name = "trbConfigReadPosition"
        Me.trbConfigReadPosition.Size = New System.Drawing.Size(224, 42)
        Me.trbConfigReadPosition.TabIndex = 3
        Me.trbConfigReadPosition.Value = 50
        '
        'tbConfigReadPosition
        '
        Me.tbConfigReadPosition.Location = New System.Drawing.Point(92, 22)
        Me.tbConfigReadPosition.Name = "tbConfigReadPosition"
        Me.tbConfigReadPosition.ReadOnly = True
        Me.tbConfigReadPosition.Size = New System.Drawing.Size(55, 19)
        Me.tbConfigReadPosition.TabIndex = 2
        Me.tbConfigReadPosition.Text = "50"
        Me.tbConfigReadPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblConfigReadPosition
        '
        Me.lblConfigReadPosition.AutoSize = True
        Me.lblConfigReadPosition.Location = New System.Drawing.Point(13, 25)
        Me.lblConfigReadPosition.Name = "lblConfigReadPosition"
        Me.lblConfigReadPosition.Size = New System.Drawing.Size(73, 12)
        Me.lblConfigReadPosition.TabIndex = 0
        Me.lblConfigReadPosition.Text = "読み出し位置"
        '
        'tpAbout
        '
        Me.tpAbout.Controls.Add(Me.llERB)
        Me.tpAbout.Controls.Add(Me.llEMail)
        Me.tpAbout.Controls.Add(Me.llURL)
        Me.tpAbout.Controls.Add(Me.lblCopyright)
        Me.tpAbout.Controls.Add(Me.lblVersion)
        Me.tpAbout.Controls.Add(Me.pbIcon)
        Me.tpAbout.Location = New System.Drawing.Point(4, 22)
        Me.tpAbout.Name = "tpAbout"
        Me.tpAbout.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAbout.Size = New System.Drawing.Size(531, 422)
        Me.tpAbout.TabIndex = 4
        Me.tpAbout.Text = "情報"
        Me.tpAbout.UseVisualStyleBackColor = True
        '
        'llERB
        '
        Me.llERB.AutoSize = True
        Me.llERB.Location = New System.Drawing.Point(320, 240)
        Me.llERB.Name = "llERB"
        Me.llERB.Size = New System.Drawing.Size(91, 12)
        Me.llERB.TabIndex = 5
        Me.llERB.TabStop = True
        Me.llERB.Text = "Powered by ERB"
        '
        'llEMail
        '
        Me.llEMail.AutoSize = True
        Me.llEMail.Location = New System.Drawing.Point(190, 202)
        Me.llEMail.Name = "llEMail"
        Me.llEMail.Size = New System.Drawing.Size(153, 12)
        Me.llEMail.TabIndex = 4
        Me.llEMail.TabStop = True
        Me.llEMail.Text = "e-mail: viewer-author@mail.example"
        '
        'llURL
        '
        Me.llURL.AutoSize = True
        Me.llURL.Location = New System.Drawing.Point(210, 190)
        Me.llURL.Name = "llURL"
        Me.llURL.Size = New System.Drawing.Size(115, 12)
        Me.llURL.TabIndex = 3
        Me.llURL.TabStop = True
        Me.llURL.Text = "http://www.viewer-author.example/"
        '
        'lblCopyright
        '
        Me.lblCopyright.AutoSize = True
        Me.lblCopyright.Location = New System.Drawing.Point(173, 160)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.Size = New System.Drawing.Size(188, 12)
        Me.lblCopyright.TabIndex = 2
        Me.lblCopyright.Text = "(C) 2013 山田 太郎 (Taro Yamada)"
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Location = New System.Drawing.Point(173, 140)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(184, 12)
        Me.lblVersion.TabIndex = 1
        Me.lblVersion.Text = "m2ts Viewer version 1.00.20131230"
        '
        'pbIcon
        '
        Me.pbIcon.BackColor = System.Drawing.SystemColors.Control
        Me.pbIcon.Image = CType(resources.GetObject("pbIcon.Image"), System.Drawing.Image)
        Me.pbIcon.Location = New System.Drawing.Point(130, 140)
        Me.pbIcon.Name = "pbIcon"
        Me.pbIcon.Size = New System.Drawing.Size(32, 32)
        Me.pbIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbIcon.TabIndex = 0
        Me.pbIcon.TabStop = False
        '
        'frmMain
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(564, 525)
        Me.Controls.Add(Me.tcMain)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.Text = "m2ts Viewer"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.tcMain.ResumeLayout(False)
        Me.tpPSI_SI.ResumeLayout(False)
        Me.gbSdt.ResumeLayout(False)
        Me.gbSdt.PerformLayout()
        Me.gbSit.ResumeLayout(False)
        Me.gbSit.PerformLayout()
        Me.gbEit.ResumeLayout(False)
        Me.gbEit.PerformLayout()
        Me.tpDescriptor1.ResumeLayout(False)
        Me.gbContentDescriptor.ResumeLayout(False)
        Me.gbContentDescriptor.PerformLayout()
        Me.gbServiceDescriptor.ResumeLayout(False)
        Me.gbServiceDescriptor.PerformLayout()
        Me.gbPartialTSTimeDescriptor.ResumeLayout(False)
        Me.gbPartialTSTimeDescriptor.PerformLayout()
        Me.gbTsInformationDescriptor.ResumeLayout(False)
        Me.gbTsInformationDescriptor.PerformLayout()
        Me.tpDescriptor2.ResumeLayout(False)
        Me.gbExtendedEventDescriptor.ResumeLayout(False)
        Me.gbExtendedEventDescriptor.PerformLayout()
        Me.gbShortEventDescriptor.ResumeLayout(False)
        Me.gbShortEventDescriptor.PerformLayout()
        Me.tpConfiguration.ResumeLayout(False)
        Me.gbConfiguration.ResumeLayout(False)
        Me.gbConfiguration.PerformLayout()
        CType(Me.trbConfigReadPosition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpAbout.ResumeLayout(False)
        Me.tpAbout.PerformLayout()
        CType(Me.pbIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

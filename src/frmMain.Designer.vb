<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ファイルFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新規作成NToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 開くOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 上書き保存SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 名前を付けて保存AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 印刷PToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 印刷プレビューVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 終了XToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 編集EToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 元に戻すUToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents やり直しRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 切り取りTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents コピーCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 貼り付けPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents すべて選択AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ツールTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents カスタマイズCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents オプションOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 内容CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents インデックスIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 検索SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents バージョン情報AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents 新規作成NToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents 開くOToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents 上書き保存SToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents 印刷PToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 切り取りUToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents コピーCToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents 貼り付けPToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ヘルプLToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents tcMain As System.Windows.Forms.TabControl
    Friend WithEvents tpPSI_SI As System.Windows.Forms.TabPage
    Friend WithEvents tpDescriptor1 As System.Windows.Forms.TabPage
    Friend WithEvents gbSit As System.Windows.Forms.GroupBox
    Friend WithEvents tbSitTransmissionInfoLoopLength As System.Windows.Forms.TextBox
    Friend WithEvents tbSitLastSectionNumber As System.Windows.Forms.TextBox
    Friend WithEvents tbSitSectionNumber As System.Windows.Forms.TextBox
    Friend WithEvents tbSitCurrentNextIndicator As System.Windows.Forms.TextBox
    Friend WithEvents tbSitVersionNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblSitTransmissionInfoLoopLength As System.Windows.Forms.Label
    Friend WithEvents lblSitLastSectionNumber As System.Windows.Forms.Label
    Friend WithEvents lblSitSectionNumber As System.Windows.Forms.Label
    Friend WithEvents lblSitCurrentNextIndicator As System.Windows.Forms.Label
    Friend WithEvents lblSitVersionNumber As System.Windows.Forms.Label
    Friend WithEvents tbSitSectionLength As System.Windows.Forms.TextBox
    Friend WithEvents lblSitSectionLength As System.Windows.Forms.Label
    Friend WithEvents tbSitTableId As System.Windows.Forms.TextBox
    Friend WithEvents lblSitTableId As System.Windows.Forms.Label
    Friend WithEvents gbEit As System.Windows.Forms.GroupBox
    Friend WithEvents tbEitLastTableId As System.Windows.Forms.TextBox
    Friend WithEvents tbEitSegmentLastSectionNumber As System.Windows.Forms.TextBox
    Friend WithEvents tbEitOriginalNetworkId As System.Windows.Forms.TextBox
    Friend WithEvents tbEitTransportStreamId As System.Windows.Forms.TextBox
    Friend WithEvents tbEitLastSectionNumber As System.Windows.Forms.TextBox
    Friend WithEvents tbEitSectionNumber As System.Windows.Forms.TextBox
    Friend WithEvents tbEitCurrentNextIndicator As System.Windows.Forms.TextBox
    Friend WithEvents tbEitVersionNumber As System.Windows.Forms.TextBox
    Friend WithEvents tbEitServiceId As System.Windows.Forms.TextBox
    Friend WithEvents lblEitLastTableId As System.Windows.Forms.Label
    Friend WithEvents lblEitSegmentLastSectionNumber As System.Windows.Forms.Label
    Friend WithEvents lblEitOriginalNetworkId As System.Windows.Forms.Label
    Friend WithEvents lblEitTransportStreamId As System.Windows.Forms.Label
    Friend WithEvents lblEitLastSectionNumber As System.Windows.Forms.Label
    Friend WithEvents lblEitSectionNumber As System.Windows.Forms.Label
    Friend WithEvents lblEitCurrentNextIndicator As System.Windows.Forms.Label
    Friend WithEvents lblEitVersionNumber As System.Windows.Forms.Label
    Friend WithEvents lblEitServiceId As System.Windows.Forms.Label
    Friend WithEvents tbEitSectionLength As System.Windows.Forms.TextBox
    Friend WithEvents lblEitSectionLength As System.Windows.Forms.Label
    Friend WithEvents tbEitTableId As System.Windows.Forms.TextBox
    Friend WithEvents lblEitTableId As System.Windows.Forms.Label
    Friend WithEvents gbPartialTSTimeDescriptor As System.Windows.Forms.GroupBox
    Friend WithEvents tbPtstdDuration As System.Windows.Forms.TextBox
    Friend WithEvents lblPtstdDuration As System.Windows.Forms.Label
    Friend WithEvents tbPtstdEventStartTimeBCD As System.Windows.Forms.TextBox
    Friend WithEvents tbPtstdEventStartTimeMJD As System.Windows.Forms.TextBox
    Friend WithEvents lblPtstdEventStartTime As System.Windows.Forms.Label
    Friend WithEvents gbTsInformationDescriptor As System.Windows.Forms.GroupBox
    Friend WithEvents tbTsidTsName As System.Windows.Forms.TextBox
    Friend WithEvents lblTsidTsName As System.Windows.Forms.Label
    Friend WithEvents tbTsidRemoteControlKeyId As System.Windows.Forms.TextBox
    Friend WithEvents lblTsidRemoteControlKeyId As System.Windows.Forms.Label
    Friend WithEvents tpDescriptor2 As System.Windows.Forms.TabPage
    Friend WithEvents gbExtendedEventDescriptor As System.Windows.Forms.GroupBox
    Friend WithEvents tbEedItem As System.Windows.Forms.TextBox
    Friend WithEvents lblEedItem As System.Windows.Forms.Label
    Friend WithEvents gbShortEventDescriptor As System.Windows.Forms.GroupBox
    Friend WithEvents tbSedProgramDescription As System.Windows.Forms.TextBox
    Friend WithEvents lblSedProgramDescription As System.Windows.Forms.Label
    Friend WithEvents tbSedProgramName As System.Windows.Forms.TextBox
    Friend WithEvents lblSedProgramName As System.Windows.Forms.Label
    Friend WithEvents tbEitDuration As System.Windows.Forms.TextBox
    Friend WithEvents lblEitDuration As System.Windows.Forms.Label
    Friend WithEvents tbEitStartTimeBCD As System.Windows.Forms.TextBox
    Friend WithEvents tbEitStartTimeMJD As System.Windows.Forms.TextBox
    Friend WithEvents lblEitStartTime As System.Windows.Forms.Label
    Friend WithEvents tpConfiguration As System.Windows.Forms.TabPage
    Friend WithEvents gbConfiguration As System.Windows.Forms.GroupBox
    Friend WithEvents tbConfigReadPosition As System.Windows.Forms.TextBox
    Friend WithEvents lblConfigReadPosition As System.Windows.Forms.Label
    Friend WithEvents gbServiceDescriptor As System.Windows.Forms.GroupBox
    Friend WithEvents tbSdServiceName As System.Windows.Forms.TextBox
    Friend WithEvents lblSdServiceName As System.Windows.Forms.Label
    Friend WithEvents tbSdServiceProviderName As System.Windows.Forms.TextBox
    Friend WithEvents lblSdServiceProviderName As System.Windows.Forms.Label
    Friend WithEvents trbConfigReadPosition As System.Windows.Forms.TrackBar
    Friend WithEvents gbContentDescriptor As System.Windows.Forms.GroupBox
    Friend WithEvents tbCdContentNibbleLevel1_2 As System.Windows.Forms.TextBox
    Friend WithEvents tbCdContentNibbleLevel1_1 As System.Windows.Forms.TextBox
    Friend WithEvents lblCdContentNibbleLevel1_2 As System.Windows.Forms.Label
    Friend WithEvents lblCdContentNibbleLevel1_1 As System.Windows.Forms.Label
    Friend WithEvents tpAbout As System.Windows.Forms.TabPage
    Friend WithEvents tbCdContentNibbleLevel3_2 As System.Windows.Forms.TextBox
    Friend WithEvents tbCdContentNibbleLevel3_1 As System.Windows.Forms.TextBox
    Friend WithEvents lblCdContentNibbleLevel3_2 As System.Windows.Forms.Label
    Friend WithEvents lblCdContentNibbleLevel3_1 As System.Windows.Forms.Label
    Friend WithEvents tbCdContentNibbleLevel2_2 As System.Windows.Forms.TextBox
    Friend WithEvents tbCdContentNibbleLevel2_1 As System.Windows.Forms.TextBox
    Friend WithEvents lblCdContentNibbleLevel2_2 As System.Windows.Forms.Label
    Friend WithEvents lblCdContentNibbleLevel2_1 As System.Windows.Forms.Label
    Friend WithEvents pbIcon As System.Windows.Forms.PictureBox
    Friend WithEvents llERB As System.Windows.Forms.LinkLabel
    Friend WithEvents llEMail As System.Windows.Forms.LinkLabel
    Friend WithEvents llURL As System.Windows.Forms.LinkLabel
    Friend WithEvents lblCopyright As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents gbSdt As System.Windows.Forms.GroupBox
    Friend WithEvents tbSdtTableId As System.Windows.Forms.TextBox
    Friend WithEvents lblSdtTableId As System.Windows.Forms.Label
    Friend WithEvents tbSdtCurrentNextIndicator As System.Windows.Forms.TextBox
    Friend WithEvents lblSdtCurrentNextIndicator As System.Windows.Forms.Label
    Friend WithEvents tbSdtTransportStreamId As System.Windows.Forms.TextBox
    Friend WithEvents lblSdtTransportStreamId As System.Windows.Forms.Label
    Friend WithEvents tbSdtVersionNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblSdtVersionNumber As System.Windows.Forms.Label
    Friend WithEvents tbSdtSectionLength As System.Windows.Forms.TextBox
    Friend WithEvents lblSdtSectionLength As System.Windows.Forms.Label
    Friend WithEvents tbSdtOriginalNetworkId As System.Windows.Forms.TextBox
    Friend WithEvents lblSdtOriginalNetworkId As System.Windows.Forms.Label
    Friend WithEvents tbSdtLastSectionNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblSdtLastSectionNumber As System.Windows.Forms.Label
    Friend WithEvents tbSdtSectionNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblSdtSectionNumber As System.Windows.Forms.Label

End Class

Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripSplitButton4 = New System.Windows.Forms.ToolStripSplitButton
        Me.オプションOToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator
        Me.外部ファイルを開くToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSplitButton3 = New System.Windows.Forms.ToolStripSplitButton
        Me.一時ファイルから開くCToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.一時ファイルに保存ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSplitButton2 = New System.Windows.Forms.ToolStripSplitButton
        Me.拡大ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.縮小ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator
        Me.元に戻すToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton
        Me.検索FToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.元に戻すUToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.削除DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.すべて選択AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.日付と時刻DToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator
        Me.右から左に読むRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.フォントの設定FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.Timer1 = New System.Timers.Timer
        Me.BKTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ASTimer = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox1 = New System.Windows.Forms.RichTextBox
        Me.Timer2 = New System.Timers.Timer
        Me.ToolStripContainer1 = New System.Windows.Forms.ToolStripContainer
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ツールバーを固定するTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ボタンの表示非表示AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.標準ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator30 = New System.Windows.Forms.ToolStripSeparator
        Me.ユーザー設定CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.新規作成NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.開くOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.上書き保存SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.名前を付けて保存AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.PDFに変換HToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.印刷PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ページ設定UToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.印刷プレビューVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.一時ファイルから開くCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.一時ファイルに保存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator
        Me.終了CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.編集EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.元に戻すUToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.やり直しRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.切り取りTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.コピーCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.貼り付けPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.全てクリアAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.すべて選択SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.検索FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.置換EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.文字列変換ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.英語の小文字AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.英語の大文字BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.半角CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.全角DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.カタカナEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ひらがなFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.日付と時刻DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.表示VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ツールバーTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ステータスバーSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.新しいウィンドウWToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.常に手前に表示RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.全画面表示UToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator
        Me.拡大縮小ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator31 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.最小化NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator
        Me.カレンダーKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ツールTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.外部ツール起動AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.日付と時刻のプロパティDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.署名の挿入UToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator
        Me.オプションOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.書式OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.右端で折り返すWToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator
        Me.フォントFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプHToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.作者にメールEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.作者のホームページHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.不具合報告OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Readmetxtを開くRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.バージョン情報AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Timer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStripContainer1.ContentPanel.SuspendLayout()
        Me.ToolStripContainer1.TopToolStripPanel.SuspendLayout()
        Me.ToolStripContainer1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AllowItemReorder = True
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.ContextMenuStrip = Me.ContextMenuStrip2
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripSeparator18, Me.ToolStripButton9, Me.ToolStripButton4, Me.ToolStripSeparator13, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripSeparator14, Me.ToolStripButton8, Me.ToolStripButton12, Me.ToolStripSeparator15, Me.ToolStripButton10, Me.ToolStripButton11, Me.ToolStripSeparator19, Me.ToolStripButton13, Me.ToolStripButton14, Me.ToolStripButton15})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(453, 25)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ツールバー"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "新規作成"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "開く"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "上書き保存"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton9.Text = "印刷"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "印刷プレビュー"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "切り取り"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "コピー"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton7.Text = "貼り付け"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Enabled = False
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton8.Text = "元に戻す"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Enabled = False
        Me.ToolStripButton12.Image = CType(resources.GetObject("ToolStripButton12.Image"), System.Drawing.Image)
        Me.ToolStripButton12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton12.Text = "やり直し"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton10.Text = "署名の挿入"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton11.Text = "日付と時刻"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton13.Image = CType(resources.GetObject("ToolStripButton13.Image"), System.Drawing.Image)
        Me.ToolStripButton13.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton13.Text = "検索"
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton14.Image = CType(resources.GetObject("ToolStripButton14.Image"), System.Drawing.Image)
        Me.ToolStripButton14.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton14.Text = "全画面表示"
        Me.ToolStripButton14.ToolTipText = "全画面表示"
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton15.Image = CType(resources.GetObject("ToolStripButton15.Image"), System.Drawing.Image)
        Me.ToolStripButton15.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton15.Text = "ヘルプ"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripSplitButton4, Me.ToolStripSplitButton3, Me.ToolStripSplitButton2, Me.ToolStripSplitButton1, Me.ToolStripStatusLabel8, Me.ToolStripStatusLabel7, Me.ToolStripStatusLabel6, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 358)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(453, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "ステータスバー"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(217, 17)
        Me.ToolStripStatusLabel1.Spring = True
        Me.ToolStripStatusLabel1.Text = "編集中"
        Me.ToolStripStatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripSplitButton4
        '
        Me.ToolStripSplitButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.オプションOToolStripMenuItem1, Me.ToolStripSeparator29, Me.外部ファイルを開くToolStripMenuItem})
        Me.ToolStripSplitButton4.Image = CType(resources.GetObject("ToolStripSplitButton4.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton4.Name = "ToolStripSplitButton4"
        Me.ToolStripSplitButton4.Size = New System.Drawing.Size(32, 20)
        Me.ToolStripSplitButton4.Text = "外部ファイル"
        '
        'オプションOToolStripMenuItem1
        '
        Me.オプションOToolStripMenuItem1.Image = CType(resources.GetObject("オプションOToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.オプションOToolStripMenuItem1.Name = "オプションOToolStripMenuItem1"
        Me.オプションOToolStripMenuItem1.Size = New System.Drawing.Size(171, 22)
        Me.オプションOToolStripMenuItem1.Text = "オプション(&O)"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(168, 6)
        '
        '外部ファイルを開くToolStripMenuItem
        '
        Me.外部ファイルを開くToolStripMenuItem.Image = CType(resources.GetObject("外部ファイルを開くToolStripMenuItem.Image"), System.Drawing.Image)
        Me.外部ファイルを開くToolStripMenuItem.Name = "外部ファイルを開くToolStripMenuItem"
        Me.外部ファイルを開くToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.外部ファイルを開くToolStripMenuItem.Text = "外部ファイルを開く(&A)"
        '
        'ToolStripSplitButton3
        '
        Me.ToolStripSplitButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.一時ファイルから開くCToolStripMenuItem1, Me.一時ファイルに保存ToolStripMenuItem1})
        Me.ToolStripSplitButton3.Image = CType(resources.GetObject("ToolStripSplitButton3.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton3.Name = "ToolStripSplitButton3"
        Me.ToolStripSplitButton3.Size = New System.Drawing.Size(32, 20)
        Me.ToolStripSplitButton3.Text = "一時ファイル"
        '
        '一時ファイルから開くCToolStripMenuItem1
        '
        Me.一時ファイルから開くCToolStripMenuItem1.Image = CType(resources.GetObject("一時ファイルから開くCToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.一時ファイルから開くCToolStripMenuItem1.Name = "一時ファイルから開くCToolStripMenuItem1"
        Me.一時ファイルから開くCToolStripMenuItem1.Size = New System.Drawing.Size(204, 22)
        Me.一時ファイルから開くCToolStripMenuItem1.Text = "一時ファイルから貼り付け(&C)"
        '
        '一時ファイルに保存ToolStripMenuItem1
        '
        Me.一時ファイルに保存ToolStripMenuItem1.Image = CType(resources.GetObject("一時ファイルに保存ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.一時ファイルに保存ToolStripMenuItem1.Name = "一時ファイルに保存ToolStripMenuItem1"
        Me.一時ファイルに保存ToolStripMenuItem1.Size = New System.Drawing.Size(204, 22)
        Me.一時ファイルに保存ToolStripMenuItem1.Text = "一時ファイルに保存(&D)"
        '
        'ToolStripSplitButton2
        '
        Me.ToolStripSplitButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.拡大ToolStripMenuItem, Me.縮小ToolStripMenuItem, Me.ToolStripSeparator28, Me.元に戻すToolStripMenuItem})
        Me.ToolStripSplitButton2.Image = CType(resources.GetObject("ToolStripSplitButton2.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton2.Name = "ToolStripSplitButton2"
        Me.ToolStripSplitButton2.Size = New System.Drawing.Size(32, 20)
        Me.ToolStripSplitButton2.Text = "拡大・縮小"
        '
        '拡大ToolStripMenuItem
        '
        Me.拡大ToolStripMenuItem.Image = CType(resources.GetObject("拡大ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.拡大ToolStripMenuItem.Name = "拡大ToolStripMenuItem"
        Me.拡大ToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.拡大ToolStripMenuItem.Text = "拡大"
        '
        '縮小ToolStripMenuItem
        '
        Me.縮小ToolStripMenuItem.Image = CType(resources.GetObject("縮小ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.縮小ToolStripMenuItem.Name = "縮小ToolStripMenuItem"
        Me.縮小ToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.縮小ToolStripMenuItem.Text = "縮小"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(110, 6)
        '
        '元に戻すToolStripMenuItem
        '
        Me.元に戻すToolStripMenuItem.Name = "元に戻すToolStripMenuItem"
        Me.元に戻すToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.元に戻すToolStripMenuItem.Text = "元に戻す"
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.検索FToolStripMenuItem1, Me.ToolStripSeparator26, Me.ToolStripTextBox1})
        Me.ToolStripSplitButton1.Image = CType(resources.GetObject("ToolStripSplitButton1.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(32, 20)
        Me.ToolStripSplitButton1.Text = "ミニ検索ボタン"
        '
        '検索FToolStripMenuItem1
        '
        Me.検索FToolStripMenuItem1.Image = CType(resources.GetObject("検索FToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.検索FToolStripMenuItem1.Name = "検索FToolStripMenuItem1"
        Me.検索FToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.検索FToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.検索FToolStripMenuItem1.Text = "検索(&F)"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(157, 6)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(100, 19)
        '
        'ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.AutoSize = False
        Me.ToolStripStatusLabel8.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(2, 17)
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(35, 17)
        Me.ToolStripStatusLabel7.Text = "0文字"
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.AutoSize = False
        Me.ToolStripStatusLabel6.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(2, 17)
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.DoubleClickEnabled = True
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(45, 17)
        Me.ToolStripStatusLabel3.Text = "00:00:00"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(9, 17)
        Me.ToolStripStatusLabel4.Text = " "
        '
        'PrintDocument1
        '
        Me.PrintDocument1.DocumentName = "無題"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(394, 294)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.ShowIcon = False
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'PageSetupDialog1
        '
        Me.PageSetupDialog1.AllowMargins = False
        Me.PageSetupDialog1.Document = Me.PrintDocument1
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.元に戻すUToolStripMenuItem, Me.ToolStripSeparator10, Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.削除DToolStripMenuItem, Me.ToolStripSeparator11, Me.すべて選択AToolStripMenuItem, Me.ToolStripSeparator12, Me.日付と時刻DToolStripMenuItem1, Me.ToolStripSeparator24, Me.右から左に読むRToolStripMenuItem, Me.ToolStripSeparator27, Me.ToolStripMenuItem10, Me.フォントの設定FToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(160, 254)
        '
        '元に戻すUToolStripMenuItem
        '
        Me.元に戻すUToolStripMenuItem.Enabled = False
        Me.元に戻すUToolStripMenuItem.Image = CType(resources.GetObject("元に戻すUToolStripMenuItem.Image"), System.Drawing.Image)
        Me.元に戻すUToolStripMenuItem.Name = "元に戻すUToolStripMenuItem"
        Me.元に戻すUToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.元に戻すUToolStripMenuItem.Text = "元に戻す(&U)"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(156, 6)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(159, 22)
        Me.ToolStripMenuItem1.Text = "切り取り(&T)"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Image = CType(resources.GetObject("ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(159, 22)
        Me.ToolStripMenuItem2.Text = "コピー(&C)"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Image = CType(resources.GetObject("ToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(159, 22)
        Me.ToolStripMenuItem3.Text = "貼り付け(&P)"
        '
        '削除DToolStripMenuItem
        '
        Me.削除DToolStripMenuItem.Image = CType(resources.GetObject("削除DToolStripMenuItem.Image"), System.Drawing.Image)
        Me.削除DToolStripMenuItem.Name = "削除DToolStripMenuItem"
        Me.削除DToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.削除DToolStripMenuItem.Text = "削除(&D)"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(156, 6)
        '
        'すべて選択AToolStripMenuItem
        '
        Me.すべて選択AToolStripMenuItem.Name = "すべて選択AToolStripMenuItem"
        Me.すべて選択AToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.すべて選択AToolStripMenuItem.Text = "すべて選択(&S)"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(156, 6)
        '
        '日付と時刻DToolStripMenuItem1
        '
        Me.日付と時刻DToolStripMenuItem1.Image = CType(resources.GetObject("日付と時刻DToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.日付と時刻DToolStripMenuItem1.Name = "日付と時刻DToolStripMenuItem1"
        Me.日付と時刻DToolStripMenuItem1.Size = New System.Drawing.Size(159, 22)
        Me.日付と時刻DToolStripMenuItem1.Text = "日付と時刻(&D)"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(156, 6)
        '
        '右から左に読むRToolStripMenuItem
        '
        Me.右から左に読むRToolStripMenuItem.CheckOnClick = True
        Me.右から左に読むRToolStripMenuItem.Name = "右から左に読むRToolStripMenuItem"
        Me.右から左に読むRToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.右から左に読むRToolStripMenuItem.Text = "右から左に読む(&R)"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(156, 6)
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16})
        Me.ToolStripMenuItem10.Image = CType(resources.GetObject("ToolStripMenuItem10.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(159, 22)
        Me.ToolStripMenuItem10.Text = "文字列変換"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(156, 22)
        Me.ToolStripMenuItem11.Text = "英語の小文字(&A)"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(156, 22)
        Me.ToolStripMenuItem12.Text = "英語の大文字(&B)"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(156, 22)
        Me.ToolStripMenuItem13.Text = "半角(&C)"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(156, 22)
        Me.ToolStripMenuItem14.Text = "全角(&D)"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(156, 22)
        Me.ToolStripMenuItem15.Text = "カタカナ(&E)"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(156, 22)
        Me.ToolStripMenuItem16.Text = "ひらがな(&F)"
        '
        'フォントの設定FToolStripMenuItem
        '
        Me.フォントの設定FToolStripMenuItem.Image = CType(resources.GetObject("フォントの設定FToolStripMenuItem.Image"), System.Drawing.Image)
        Me.フォントの設定FToolStripMenuItem.Name = "フォントの設定FToolStripMenuItem"
        Me.フォントの設定FToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.フォントの設定FToolStripMenuItem.Text = "フォント(&F)"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "テキストファイル(*.txt)|*.txt|全てのファイル(*.*)|*.*"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "テキストファイル(*.txt)|*.txt|全てのファイル(*.*)|*.*"
        '
        'FontDialog1
        '
        Me.FontDialog1.AllowScriptChange = False
        Me.FontDialog1.ShowColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        Me.Timer1.SynchronizingObject = Me
        '
        'BKTimer
        '
        Me.BKTimer.Enabled = True
        Me.BKTimer.Interval = 30000
        '
        'ASTimer
        '
        Me.ASTimer.Enabled = True
        Me.ASTimer.Interval = 30000
        '
        'TextBox1
        '
        Me.TextBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TextBox1.DetectUrls = False
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.TextBox1.Location = New System.Drawing.Point(0, 0)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedBoth
        Me.TextBox1.Size = New System.Drawing.Size(453, 309)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.Text = ""
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 10000
        Me.Timer2.SynchronizingObject = Me
        '
        'ToolStripContainer1
        '
        '
        'ToolStripContainer1.ContentPanel
        '
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.TextBox1)
        Me.ToolStripContainer1.ContentPanel.Size = New System.Drawing.Size(453, 309)
        Me.ToolStripContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripContainer1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStripContainer1.Name = "ToolStripContainer1"
        Me.ToolStripContainer1.Size = New System.Drawing.Size(453, 334)
        Me.ToolStripContainer1.TabIndex = 4
        Me.ToolStripContainer1.Text = "ToolStripContainer1"
        '
        'ToolStripContainer1.TopToolStripPanel
        '
        Me.ToolStripContainer1.TopToolStripPanel.Controls.Add(Me.ToolStrip1)
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ツールバーを固定するTToolStripMenuItem, Me.ボタンの表示非表示AToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.ShowCheckMargin = True
        Me.ContextMenuStrip2.ShowImageMargin = False
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(190, 48)
        '
        'ツールバーを固定するTToolStripMenuItem
        '
        Me.ツールバーを固定するTToolStripMenuItem.Checked = True
        Me.ツールバーを固定するTToolStripMenuItem.CheckOnClick = True
        Me.ツールバーを固定するTToolStripMenuItem.Name = "ツールバーを固定するTToolStripMenuItem"
        Me.ツールバーを固定するTToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ツールバーを固定するTToolStripMenuItem.Text = "ツールバーを固定する(&L)"
        '
        'ボタンの表示非表示AToolStripMenuItem
        '
        Me.ボタンの表示非表示AToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.標準ToolStripMenuItem, Me.ToolStripSeparator30, Me.ユーザー設定CToolStripMenuItem})
        Me.ボタンの表示非表示AToolStripMenuItem.Name = "ボタンの表示非表示AToolStripMenuItem"
        Me.ボタンの表示非表示AToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ボタンの表示非表示AToolStripMenuItem.Text = "ボタンの表示/非表示(&A)"
        '
        '標準ToolStripMenuItem
        '
        Me.標準ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7})
        Me.標準ToolStripMenuItem.Enabled = False
        Me.標準ToolStripMenuItem.Name = "標準ToolStripMenuItem"
        Me.標準ToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.標準ToolStripMenuItem.Text = "標準"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(78, 22)
        Me.ToolStripMenuItem7.Text = "　"
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.ToolStripSeparator30.Size = New System.Drawing.Size(153, 6)
        '
        'ユーザー設定CToolStripMenuItem
        '
        Me.ユーザー設定CToolStripMenuItem.Enabled = False
        Me.ユーザー設定CToolStripMenuItem.Name = "ユーザー設定CToolStripMenuItem"
        Me.ユーザー設定CToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.ユーザー設定CToolStripMenuItem.Text = "ユーザー設定(&C)..."
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新規作成NToolStripMenuItem, Me.開くOToolStripMenuItem, Me.ToolStripSeparator1, Me.上書き保存SToolStripMenuItem, Me.名前を付けて保存AToolStripMenuItem, Me.ToolStripSeparator4, Me.PDFに変換HToolStripMenuItem, Me.ToolStripSeparator2, Me.印刷PToolStripMenuItem, Me.ページ設定UToolStripMenuItem, Me.印刷プレビューVToolStripMenuItem, Me.ToolStripSeparator3, Me.一時ファイルから開くCToolStripMenuItem, Me.一時ファイルに保存ToolStripMenuItem, Me.ToolStripSeparator22, Me.終了CToolStripMenuItem})
        Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
        Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        '新規作成NToolStripMenuItem
        '
        Me.新規作成NToolStripMenuItem.Image = CType(resources.GetObject("新規作成NToolStripMenuItem.Image"), System.Drawing.Image)
        Me.新規作成NToolStripMenuItem.Name = "新規作成NToolStripMenuItem"
        Me.新規作成NToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.新規作成NToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.新規作成NToolStripMenuItem.Text = "新規作成(&N)"
        '
        '開くOToolStripMenuItem
        '
        Me.開くOToolStripMenuItem.Image = CType(resources.GetObject("開くOToolStripMenuItem.Image"), System.Drawing.Image)
        Me.開くOToolStripMenuItem.Name = "開くOToolStripMenuItem"
        Me.開くOToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.開くOToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.開くOToolStripMenuItem.Text = "開く(&O)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(201, 6)
        '
        '上書き保存SToolStripMenuItem
        '
        Me.上書き保存SToolStripMenuItem.Image = CType(resources.GetObject("上書き保存SToolStripMenuItem.Image"), System.Drawing.Image)
        Me.上書き保存SToolStripMenuItem.Name = "上書き保存SToolStripMenuItem"
        Me.上書き保存SToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.上書き保存SToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.上書き保存SToolStripMenuItem.Text = "上書き保存(&S)"
        '
        '名前を付けて保存AToolStripMenuItem
        '
        Me.名前を付けて保存AToolStripMenuItem.Name = "名前を付けて保存AToolStripMenuItem"
        Me.名前を付けて保存AToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.名前を付けて保存AToolStripMenuItem.Text = "名前を付けて保存(&A)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(201, 6)
        '
        'PDFに変換HToolStripMenuItem
        '
        Me.PDFに変換HToolStripMenuItem.Image = CType(resources.GetObject("PDFに変換HToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PDFに変換HToolStripMenuItem.Name = "PDFに変換HToolStripMenuItem"
        Me.PDFに変換HToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.PDFに変換HToolStripMenuItem.Text = "PDFに変換(&H)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(201, 6)
        '
        '印刷PToolStripMenuItem
        '
        Me.印刷PToolStripMenuItem.Image = CType(resources.GetObject("印刷PToolStripMenuItem.Image"), System.Drawing.Image)
        Me.印刷PToolStripMenuItem.Name = "印刷PToolStripMenuItem"
        Me.印刷PToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.印刷PToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.印刷PToolStripMenuItem.Text = "印刷(&P)"
        '
        'ページ設定UToolStripMenuItem
        '
        Me.ページ設定UToolStripMenuItem.Name = "ページ設定UToolStripMenuItem"
        Me.ページ設定UToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ページ設定UToolStripMenuItem.Text = "ページ設定(&U)"
        '
        '印刷プレビューVToolStripMenuItem
        '
        Me.印刷プレビューVToolStripMenuItem.Image = CType(resources.GetObject("印刷プレビューVToolStripMenuItem.Image"), System.Drawing.Image)
        Me.印刷プレビューVToolStripMenuItem.Name = "印刷プレビューVToolStripMenuItem"
        Me.印刷プレビューVToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.印刷プレビューVToolStripMenuItem.Text = "印刷プレビュー(&V)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(201, 6)
        '
        '一時ファイルから開くCToolStripMenuItem
        '
        Me.一時ファイルから開くCToolStripMenuItem.Image = CType(resources.GetObject("一時ファイルから開くCToolStripMenuItem.Image"), System.Drawing.Image)
        Me.一時ファイルから開くCToolStripMenuItem.Name = "一時ファイルから開くCToolStripMenuItem"
        Me.一時ファイルから開くCToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.一時ファイルから開くCToolStripMenuItem.Text = "一時ファイルから貼り付け(&C)"
        '
        '一時ファイルに保存ToolStripMenuItem
        '
        Me.一時ファイルに保存ToolStripMenuItem.Image = CType(resources.GetObject("一時ファイルに保存ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.一時ファイルに保存ToolStripMenuItem.Name = "一時ファイルに保存ToolStripMenuItem"
        Me.一時ファイルに保存ToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.一時ファイルに保存ToolStripMenuItem.Text = "一時ファイルに保存(&D)"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(201, 6)
        '
        '終了CToolStripMenuItem
        '
        Me.終了CToolStripMenuItem.Image = CType(resources.GetObject("終了CToolStripMenuItem.Image"), System.Drawing.Image)
        Me.終了CToolStripMenuItem.Name = "終了CToolStripMenuItem"
        Me.終了CToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.終了CToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.終了CToolStripMenuItem.Text = "終了(&C)"
        '
        '編集EToolStripMenuItem
        '
        Me.編集EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.元に戻すUToolStripMenuItem1, Me.やり直しRToolStripMenuItem, Me.ToolStripSeparator5, Me.切り取りTToolStripMenuItem, Me.コピーCToolStripMenuItem, Me.貼り付けPToolStripMenuItem, Me.ToolStripMenuItem5, Me.ToolStripSeparator6, Me.全てクリアAToolStripMenuItem, Me.すべて選択SToolStripMenuItem, Me.ToolStripSeparator8, Me.検索FToolStripMenuItem, Me.置換EToolStripMenuItem, Me.ToolStripSeparator9, Me.文字列変換ToolStripMenuItem, Me.日付と時刻DToolStripMenuItem})
        Me.編集EToolStripMenuItem.Name = "編集EToolStripMenuItem"
        Me.編集EToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.編集EToolStripMenuItem.Text = "編集(&E)"
        '
        '元に戻すUToolStripMenuItem1
        '
        Me.元に戻すUToolStripMenuItem1.Enabled = False
        Me.元に戻すUToolStripMenuItem1.Image = CType(resources.GetObject("元に戻すUToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.元に戻すUToolStripMenuItem1.Name = "元に戻すUToolStripMenuItem1"
        Me.元に戻すUToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.元に戻すUToolStripMenuItem1.Size = New System.Drawing.Size(176, 22)
        Me.元に戻すUToolStripMenuItem1.Text = "元に戻す(&U)"
        '
        'やり直しRToolStripMenuItem
        '
        Me.やり直しRToolStripMenuItem.Enabled = False
        Me.やり直しRToolStripMenuItem.Image = CType(resources.GetObject("やり直しRToolStripMenuItem.Image"), System.Drawing.Image)
        Me.やり直しRToolStripMenuItem.Name = "やり直しRToolStripMenuItem"
        Me.やり直しRToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.やり直しRToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.やり直しRToolStripMenuItem.Text = "やり直し(&R)"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(173, 6)
        '
        '切り取りTToolStripMenuItem
        '
        Me.切り取りTToolStripMenuItem.Image = CType(resources.GetObject("切り取りTToolStripMenuItem.Image"), System.Drawing.Image)
        Me.切り取りTToolStripMenuItem.Name = "切り取りTToolStripMenuItem"
        Me.切り取りTToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.切り取りTToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.切り取りTToolStripMenuItem.Text = "切り取り(&T)"
        '
        'コピーCToolStripMenuItem
        '
        Me.コピーCToolStripMenuItem.Image = CType(resources.GetObject("コピーCToolStripMenuItem.Image"), System.Drawing.Image)
        Me.コピーCToolStripMenuItem.Name = "コピーCToolStripMenuItem"
        Me.コピーCToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.コピーCToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.コピーCToolStripMenuItem.Text = "コピー(&C)"
        '
        '貼り付けPToolStripMenuItem
        '
        Me.貼り付けPToolStripMenuItem.Image = CType(resources.GetObject("貼り付けPToolStripMenuItem.Image"), System.Drawing.Image)
        Me.貼り付けPToolStripMenuItem.Name = "貼り付けPToolStripMenuItem"
        Me.貼り付けPToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.貼り付けPToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.貼り付けPToolStripMenuItem.Text = "貼り付け(&P)"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Image = CType(resources.GetObject("ToolStripMenuItem5.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(176, 22)
        Me.ToolStripMenuItem5.Text = "削除(&V)"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(173, 6)
        '
        '全てクリアAToolStripMenuItem
        '
        Me.全てクリアAToolStripMenuItem.Enabled = False
        Me.全てクリアAToolStripMenuItem.Name = "全てクリアAToolStripMenuItem"
        Me.全てクリアAToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.全てクリアAToolStripMenuItem.Text = "すべてクリア(&A)"
        '
        'すべて選択SToolStripMenuItem
        '
        Me.すべて選択SToolStripMenuItem.Name = "すべて選択SToolStripMenuItem"
        Me.すべて選択SToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.すべて選択SToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.すべて選択SToolStripMenuItem.Text = "すべて選択(&S)"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(173, 6)
        '
        '検索FToolStripMenuItem
        '
        Me.検索FToolStripMenuItem.Image = CType(resources.GetObject("検索FToolStripMenuItem.Image"), System.Drawing.Image)
        Me.検索FToolStripMenuItem.Name = "検索FToolStripMenuItem"
        Me.検索FToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.検索FToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.検索FToolStripMenuItem.Text = "検索(&F)"
        '
        '置換EToolStripMenuItem
        '
        Me.置換EToolStripMenuItem.Name = "置換EToolStripMenuItem"
        Me.置換EToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.置換EToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.置換EToolStripMenuItem.Text = "置換(&E)"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(173, 6)
        '
        '文字列変換ToolStripMenuItem
        '
        Me.文字列変換ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.英語の小文字AToolStripMenuItem, Me.英語の大文字BToolStripMenuItem, Me.半角CToolStripMenuItem, Me.全角DToolStripMenuItem, Me.カタカナEToolStripMenuItem, Me.ひらがなFToolStripMenuItem})
        Me.文字列変換ToolStripMenuItem.Image = CType(resources.GetObject("文字列変換ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.文字列変換ToolStripMenuItem.Name = "文字列変換ToolStripMenuItem"
        Me.文字列変換ToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.文字列変換ToolStripMenuItem.Text = "文字列変換"
        '
        '英語の小文字AToolStripMenuItem
        '
        Me.英語の小文字AToolStripMenuItem.Name = "英語の小文字AToolStripMenuItem"
        Me.英語の小文字AToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.英語の小文字AToolStripMenuItem.Text = "英語の小文字(&A)"
        '
        '英語の大文字BToolStripMenuItem
        '
        Me.英語の大文字BToolStripMenuItem.Name = "英語の大文字BToolStripMenuItem"
        Me.英語の大文字BToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.英語の大文字BToolStripMenuItem.Text = "英語の大文字(&B)"
        '
        '半角CToolStripMenuItem
        '
        Me.半角CToolStripMenuItem.Name = "半角CToolStripMenuItem"
        Me.半角CToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.半角CToolStripMenuItem.Text = "半角(&C)"
        '
        '全角DToolStripMenuItem
        '
        Me.全角DToolStripMenuItem.Name = "全角DToolStripMenuItem"
        Me.全角DToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.全角DToolStripMenuItem.Text = "全角(&D)"
        '
        'カタカナEToolStripMenuItem
        '
        Me.カタカナEToolStripMenuItem.Name = "カタカナEToolStripMenuItem"
        Me.カタカナEToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.カタカナEToolStripMenuItem.Text = "カタカナ(&E)"
        '
        'ひらがなFToolStripMenuItem
        '
        Me.ひらがなFToolStripMenuItem.Name = "ひらがなFToolStripMenuItem"
        Me.ひらがなFToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.ひらがなFToolStripMenuItem.Text = "ひらがな(&F)"
        '
        '日付と時刻DToolStripMenuItem
        '
        Me.日付と時刻DToolStripMenuItem.Image = CType(resources.GetObject("日付と時刻DToolStripMenuItem.Image"), System.Drawing.Image)
        Me.日付と時刻DToolStripMenuItem.Name = "日付と時刻DToolStripMenuItem"
        Me.日付と時刻DToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.日付と時刻DToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.日付と時刻DToolStripMenuItem.Text = "日付と時刻(&D)"
        '
        '表示VToolStripMenuItem
        '
        Me.表示VToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ツールバーTToolStripMenuItem, Me.ステータスバーSToolStripMenuItem, Me.ToolStripSeparator7, Me.新しいウィンドウWToolStripMenuItem, Me.常に手前に表示RToolStripMenuItem, Me.ToolStripSeparator16, Me.全画面表示UToolStripMenuItem, Me.ToolStripSeparator20, Me.拡大縮小ToolStripMenuItem, Me.最小化NToolStripMenuItem, Me.ToolStripSeparator23, Me.カレンダーKToolStripMenuItem})
        Me.表示VToolStripMenuItem.Name = "表示VToolStripMenuItem"
        Me.表示VToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.表示VToolStripMenuItem.Text = "表示(&V)"
        '
        'ツールバーTToolStripMenuItem
        '
        Me.ツールバーTToolStripMenuItem.Checked = True
        Me.ツールバーTToolStripMenuItem.CheckOnClick = True
        Me.ツールバーTToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ツールバーTToolStripMenuItem.Name = "ツールバーTToolStripMenuItem"
        Me.ツールバーTToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.ツールバーTToolStripMenuItem.Text = "ツールバー(&T)"
        '
        'ステータスバーSToolStripMenuItem
        '
        Me.ステータスバーSToolStripMenuItem.Checked = True
        Me.ステータスバーSToolStripMenuItem.CheckOnClick = True
        Me.ステータスバーSToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ステータスバーSToolStripMenuItem.Name = "ステータスバーSToolStripMenuItem"
        Me.ステータスバーSToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.ステータスバーSToolStripMenuItem.Text = "ステータスバー(&S)"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(176, 6)
        '
        '新しいウィンドウWToolStripMenuItem
        '
        Me.新しいウィンドウWToolStripMenuItem.Image = CType(resources.GetObject("新しいウィンドウWToolStripMenuItem.Image"), System.Drawing.Image)
        Me.新しいウィンドウWToolStripMenuItem.Name = "新しいウィンドウWToolStripMenuItem"
        Me.新しいウィンドウWToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.新しいウィンドウWToolStripMenuItem.Text = "新しいウィンドウ(&W)"
        '
        '常に手前に表示RToolStripMenuItem
        '
        Me.常に手前に表示RToolStripMenuItem.CheckOnClick = True
        Me.常に手前に表示RToolStripMenuItem.Name = "常に手前に表示RToolStripMenuItem"
        Me.常に手前に表示RToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.常に手前に表示RToolStripMenuItem.Text = "常に手前に表示(&R)"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(176, 6)
        '
        '全画面表示UToolStripMenuItem
        '
        Me.全画面表示UToolStripMenuItem.Image = CType(resources.GetObject("全画面表示UToolStripMenuItem.Image"), System.Drawing.Image)
        Me.全画面表示UToolStripMenuItem.Name = "全画面表示UToolStripMenuItem"
        Me.全画面表示UToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.全画面表示UToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.全画面表示UToolStripMenuItem.Text = "全画面表示(&U)"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(176, 6)
        '
        '拡大縮小ToolStripMenuItem
        '
        Me.拡大縮小ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem9, Me.ToolStripMenuItem8, Me.ToolStripSeparator31, Me.ToolStripMenuItem6})
        Me.拡大縮小ToolStripMenuItem.Image = CType(resources.GetObject("拡大縮小ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.拡大縮小ToolStripMenuItem.Name = "拡大縮小ToolStripMenuItem"
        Me.拡大縮小ToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.拡大縮小ToolStripMenuItem.Text = "拡大/縮小(&Z)"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Image = CType(resources.GetObject("ToolStripMenuItem9.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(113, 22)
        Me.ToolStripMenuItem9.Text = "拡大"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Image = CType(resources.GetObject("ToolStripMenuItem8.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(113, 22)
        Me.ToolStripMenuItem8.Text = "縮小"
        '
        'ToolStripSeparator31
        '
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        Me.ToolStripSeparator31.Size = New System.Drawing.Size(110, 6)
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(113, 22)
        Me.ToolStripMenuItem6.Text = "元に戻す"
        '
        '最小化NToolStripMenuItem
        '
        Me.最小化NToolStripMenuItem.Name = "最小化NToolStripMenuItem"
        Me.最小化NToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.最小化NToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.最小化NToolStripMenuItem.Text = "最小化(&N)"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(176, 6)
        '
        'カレンダーKToolStripMenuItem
        '
        Me.カレンダーKToolStripMenuItem.Image = CType(resources.GetObject("カレンダーKToolStripMenuItem.Image"), System.Drawing.Image)
        Me.カレンダーKToolStripMenuItem.Name = "カレンダーKToolStripMenuItem"
        Me.カレンダーKToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.カレンダーKToolStripMenuItem.Text = "カレンダー(&K)"
        '
        'ツールTToolStripMenuItem
        '
        Me.ツールTToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.外部ツール起動AToolStripMenuItem, Me.日付と時刻のプロパティDToolStripMenuItem, Me.署名の挿入UToolStripMenuItem, Me.ToolStripSeparator21, Me.オプションOToolStripMenuItem})
        Me.ツールTToolStripMenuItem.Name = "ツールTToolStripMenuItem"
        Me.ツールTToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.ツールTToolStripMenuItem.Text = "ツール(&T)"
        '
        '外部ツール起動AToolStripMenuItem
        '
        Me.外部ツール起動AToolStripMenuItem.Image = CType(resources.GetObject("外部ツール起動AToolStripMenuItem.Image"), System.Drawing.Image)
        Me.外部ツール起動AToolStripMenuItem.Name = "外部ツール起動AToolStripMenuItem"
        Me.外部ツール起動AToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.外部ツール起動AToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.外部ツール起動AToolStripMenuItem.Text = "外部ファイルを開く(&A)"
        '
        '日付と時刻のプロパティDToolStripMenuItem
        '
        Me.日付と時刻のプロパティDToolStripMenuItem.Name = "日付と時刻のプロパティDToolStripMenuItem"
        Me.日付と時刻のプロパティDToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.日付と時刻のプロパティDToolStripMenuItem.Text = "日付と時刻のプロパティ(&D)"
        '
        '署名の挿入UToolStripMenuItem
        '
        Me.署名の挿入UToolStripMenuItem.Image = CType(resources.GetObject("署名の挿入UToolStripMenuItem.Image"), System.Drawing.Image)
        Me.署名の挿入UToolStripMenuItem.Name = "署名の挿入UToolStripMenuItem"
        Me.署名の挿入UToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.署名の挿入UToolStripMenuItem.Text = "署名の挿入(&U)"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(193, 6)
        '
        'オプションOToolStripMenuItem
        '
        Me.オプションOToolStripMenuItem.Image = CType(resources.GetObject("オプションOToolStripMenuItem.Image"), System.Drawing.Image)
        Me.オプションOToolStripMenuItem.Name = "オプションOToolStripMenuItem"
        Me.オプションOToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.オプションOToolStripMenuItem.Text = "オプション(&O)"
        '
        '書式OToolStripMenuItem
        '
        Me.書式OToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.右端で折り返すWToolStripMenuItem, Me.ToolStripMenuItem4, Me.ToolStripSeparator25, Me.フォントFToolStripMenuItem})
        Me.書式OToolStripMenuItem.Name = "書式OToolStripMenuItem"
        Me.書式OToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.書式OToolStripMenuItem.Text = "書式(&O)"
        '
        '右端で折り返すWToolStripMenuItem
        '
        Me.右端で折り返すWToolStripMenuItem.Checked = True
        Me.右端で折り返すWToolStripMenuItem.CheckOnClick = True
        Me.右端で折り返すWToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.右端で折り返すWToolStripMenuItem.Name = "右端で折り返すWToolStripMenuItem"
        Me.右端で折り返すWToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.右端で折り返すWToolStripMenuItem.Text = "右端で折り返す(&W)"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.CheckOnClick = True
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem4.Text = "右から左に読む(&R)"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(160, 6)
        '
        'フォントFToolStripMenuItem
        '
        Me.フォントFToolStripMenuItem.Image = CType(resources.GetObject("フォントFToolStripMenuItem.Image"), System.Drawing.Image)
        Me.フォントFToolStripMenuItem.Name = "フォントFToolStripMenuItem"
        Me.フォントFToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.フォントFToolStripMenuItem.Text = "フォント(&F)"
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ヘルプHToolStripMenuItem1, Me.作者にメールEToolStripMenuItem, Me.作者のホームページHToolStripMenuItem, Me.不具合報告OToolStripMenuItem, Me.Readmetxtを開くRToolStripMenuItem, Me.ToolStripSeparator17, Me.バージョン情報AToolStripMenuItem})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'ヘルプHToolStripMenuItem1
        '
        Me.ヘルプHToolStripMenuItem1.Image = CType(resources.GetObject("ヘルプHToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ヘルプHToolStripMenuItem1.Name = "ヘルプHToolStripMenuItem1"
        Me.ヘルプHToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ヘルプHToolStripMenuItem1.Size = New System.Drawing.Size(179, 22)
        Me.ヘルプHToolStripMenuItem1.Text = "ヘルプ(&H)"
        '
        '作者にメールEToolStripMenuItem
        '
        Me.作者にメールEToolStripMenuItem.Image = CType(resources.GetObject("作者にメールEToolStripMenuItem.Image"), System.Drawing.Image)
        Me.作者にメールEToolStripMenuItem.Name = "作者にメールEToolStripMenuItem"
        Me.作者にメールEToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.作者にメールEToolStripMenuItem.Text = "作者にメール(&E)"
        '
        '作者のホームページHToolStripMenuItem
        '
        Me.作者のホームページHToolStripMenuItem.Image = CType(resources.GetObject("作者のホームページHToolStripMenuItem.Image"), System.Drawing.Image)
        Me.作者のホームページHToolStripMenuItem.Name = "作者のホームページHToolStripMenuItem"
        Me.作者のホームページHToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.作者のホームページHToolStripMenuItem.Text = "作者のホームページ(&P)"
        '
        '不具合報告OToolStripMenuItem
        '
        Me.不具合報告OToolStripMenuItem.Name = "不具合報告OToolStripMenuItem"
        Me.不具合報告OToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.不具合報告OToolStripMenuItem.Text = "不具合報告(&O)"
        '
        'Readmetxtを開くRToolStripMenuItem
        '
        Me.Readmetxtを開くRToolStripMenuItem.Name = "Readmetxtを開くRToolStripMenuItem"
        Me.Readmetxtを開くRToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.Readmetxtを開くRToolStripMenuItem.Text = "Readme.txtを開く(&R)"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(176, 6)
        '
        'バージョン情報AToolStripMenuItem
        '
        Me.バージョン情報AToolStripMenuItem.Image = CType(resources.GetObject("バージョン情報AToolStripMenuItem.Image"), System.Drawing.Image)
        Me.バージョン情報AToolStripMenuItem.Name = "バージョン情報AToolStripMenuItem"
        Me.バージョン情報AToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.バージョン情報AToolStripMenuItem.Text = "バージョン情報(&A)"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.編集EToolStripMenuItem, Me.表示VToolStripMenuItem, Me.ツールTToolStripMenuItem, Me.書式OToolStripMenuItem, Me.ヘルプHToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(453, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "メニューバー"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = My.MySettings.Default.FormSize1
        Me.Controls.Add(Me.ToolStripContainer1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("ClientSize", My.MySettings.Default, "FormSize1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "FormFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.FormFont
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HyperTextEditor - [無題]"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Timer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripContainer1.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.PerformLayout()
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ToolStripContainer1.PerformLayout()
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolStripStatusLabel7 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripSeparator27 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents フォントの設定FToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSplitButton2 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents 拡大ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 縮小ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator28 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 元に戻すToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents 検索FToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator26 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Timer2 As System.Timers.Timer
    Friend WithEvents ToolStripSplitButton3 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents 一時ファイルから開くCToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 一時ファイルに保存ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSplitButton4 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents オプションOToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator29 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 外部ファイルを開くToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripContainer1 As System.Windows.Forms.ToolStripContainer
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ツールバーを固定するTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ボタンの表示非表示AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 標準ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator30 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ユーザー設定CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ファイルFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新規作成NToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 開くOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 上書き保存SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 名前を付けて保存AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PDFに変換HToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 印刷PToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class

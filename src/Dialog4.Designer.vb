<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog4
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog4))
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.選択した日付を挿入AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.画像として保存SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.閉じるCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.常に手前に表示RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.CalendarDimensions = New System.Drawing.Size(3, 2)
        Me.MonthCalendar1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.MonthCalendar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MonthCalendar1.Location = New System.Drawing.Point(0, 0)
        Me.MonthCalendar1.MaxSelectionCount = 1
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 0
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.選択した日付を挿入AToolStripMenuItem, Me.常に手前に表示RToolStripMenuItem, Me.画像として保存SToolStripMenuItem, Me.ToolStripSeparator1, Me.閉じるCToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(186, 120)
        '
        '選択した日付を挿入AToolStripMenuItem
        '
        Me.選択した日付を挿入AToolStripMenuItem.Image = CType(resources.GetObject("選択した日付を挿入AToolStripMenuItem.Image"), System.Drawing.Image)
        Me.選択した日付を挿入AToolStripMenuItem.Name = "選択した日付を挿入AToolStripMenuItem"
        Me.選択した日付を挿入AToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.選択した日付を挿入AToolStripMenuItem.Text = "選択した日付を挿入(&A)"
        '
        '画像として保存SToolStripMenuItem
        '
        Me.画像として保存SToolStripMenuItem.Image = CType(resources.GetObject("画像として保存SToolStripMenuItem.Image"), System.Drawing.Image)
        Me.画像として保存SToolStripMenuItem.Name = "画像として保存SToolStripMenuItem"
        Me.画像として保存SToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.画像として保存SToolStripMenuItem.Text = "画像として保存(&S)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(182, 6)
        '
        '閉じるCToolStripMenuItem
        '
        Me.閉じるCToolStripMenuItem.Image = CType(resources.GetObject("閉じるCToolStripMenuItem.Image"), System.Drawing.Image)
        Me.閉じるCToolStripMenuItem.Name = "閉じるCToolStripMenuItem"
        Me.閉じるCToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.閉じるCToolStripMenuItem.Text = "閉じる(&C)"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "PNG(*.png)|*.png|全てのファイル(*.*)|*.*"
        '
        '常に手前に表示RToolStripMenuItem
        '
        Me.常に手前に表示RToolStripMenuItem.CheckOnClick = True
        Me.常に手前に表示RToolStripMenuItem.Name = "常に手前に表示RToolStripMenuItem"
        Me.常に手前に表示RToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.常に手前に表示RToolStripMenuItem.Text = "常に手前に表示(&R)"
        '
        'Dialog4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(416, 278)
        Me.Controls.Add(Me.MonthCalendar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog4"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "カレンダー"
        Me.TopMost = True
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 選択した日付を挿入AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 閉じるCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 画像として保存SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents 常に手前に表示RToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class

Option Explicit On
Imports System
Imports System.IO
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Runtime.Serialization.Formatters
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Windows.Forms
Imports iTextSharp.text
Imports iTextSharp.text.pdf
'Form1
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these fields. Assigning a different object to one
    ''' moves its handlers to that object, and setting it to Nothing detaches them.
    ''' </summary>
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 元に戻すUToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents すべて選択AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton15 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents 日付と時刻DToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 削除DToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 右から左に読むRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Timer1 is a System.Timers.Timer, not a Forms timer. Unless SynchronizingObject is set,
    ''' Elapsed fires on a thread-pool thread, so a handler that touches TextBox1 or the status
    ''' labels must go through Invoke. Elapsed can also fire again before a slow handler has
    ''' finished.
    ''' </summary>
    Friend WithEvents Timer1 As System.Timers.Timer
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' BKTimer and ASTimer are Forms timers, so Tick runs on the UI thread between messages. A long
    ''' handler freezes the editor, but Tick never overlaps itself.
    ''' </summary>
    Friend WithEvents BKTimer As System.Windows.Forms.Timer
    Friend WithEvents ASTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' Despite its name this is a RichTextBox, so RichTextBox members such as Rtf, SelectionFont
    ''' and ZoomFactor apply to it.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripStatusLabel8 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ページ設定UToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 印刷プレビューVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 一時ファイルから開くCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 一時ファイルに保存ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 終了CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 編集EToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 元に戻すUToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents やり直しRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 切り取りTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents コピーCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 貼り付けPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 全てクリアAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents すべて選択SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 検索FToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 置換EToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 文字列変換ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 英語の小文字AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 英語の大文字BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 半角CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 全角DToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents カタカナEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ひらがなFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 日付と時刻DToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 表示VToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ツールバーTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ステータスバーSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 新しいウィンドウWToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 常に手前に表示RToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 全画面表示UToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 拡大縮小ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator31 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 最小化NToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents カレンダーKToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ツールTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 外部ツール起動AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 日付と時刻のプロパティDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 署名の挿入UToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents オプションOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 書式OToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 右端で折り返すWToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator25 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents フォントFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプHToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 作者にメールEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 作者のホームページHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 不具合報告OToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Readmetxtを開くRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents バージョン情報AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' A StreamReader held in a field keeps its file open until Close or Dispose is called on it.
    ''' Whoever assigns it must release it, including after a failed read.
    ''' </summary>
    Dim Reader As System.IO.StreamReader
    Dim TextBoxmo As String = "OK"
    Dim Filne As String
    ''' <summary>
    ''' This starts as 無題, not as an empty string, so a check for an empty name never matches its
    ''' starting value.
    ''' </summary>
    Dim fln As String = "無題"
    Dim ZU As Integer
    ''' <summary>
    ''' This is the folder of the running executable, read once per form instance. For
    ''' C:\Apps\Editor\Editor.exe it is C:\Apps\Editor, with no trailing separator, so file names
    ''' need Path.Combine or an explicit backslash rather than plain concatenation.
    ''' </summary>
    Dim Formdat As String = Path.GetDirectoryName(Application.ExecutablePath)
    Dim a As Integer

    ''' <summary>
    ''' The field initializers below the control list, such as Formdat, fln and TextBoxmo, run
    ''' before InitializeComponent. Every control field stays Nothing until InitializeComponent
    ''' returns, so no code placed before that call may touch a control.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class

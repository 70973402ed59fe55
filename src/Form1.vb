Option Explicit On
Imports System
Imports System.IO
Imports System.Drawing.Printing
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
    ''' <summary>
    ''' StatusStrip1 is shown or hidden by the status bar item in the View menu, which copies that
    ''' item's Checked state onto Visible.
    ''' </summary>
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' ToolStripButton1, ToolStripButton2 and ToolStripButton3 share the handlers of the new, open
    ''' and save menu items. Each of them goes through ConfirmSave or Save in the same way.
    ''' </summary>
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' PrintDocument1 is handed a fresh PrintController before every print and every preview. Its
    ''' BeginPrint and PrintPage handlers share the NextLine field.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    ''' <summary>
    ''' ContextMenuStrip1 takes the same ToolStripRenderMode as the menus and toolbar in Form1_Load,
    ''' chosen by whether FormWindow3.dat exists.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' This context-menu undo item is enabled and disabled by UndoRedoState together with the Edit
    ''' menu's undo item and ToolStripButton8.
    ''' </summary>
    Friend WithEvents 元に戻すUToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' ToolStripMenuItem1, ToolStripMenuItem2 and ToolStripMenuItem3 are the context menu's cut,
    ''' copy and paste. They share one handler each with the Edit menu items and ToolStripButton5 to
    ''' ToolStripButton7.
    ''' </summary>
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
    ''' <summary>
    ''' ToolStripButton8 is undo on the toolbar, and its Enabled state follows TextBox1.CanUndo
    ''' through UndoRedoState.
    ''' </summary>
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' OpenFileDialog1 is shown by the open handler only after ConfirmSave has let it go on, and
    ''' its FileName is passed straight to OpenFile.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' SaveFileDialog1 is used by SaveAs, which Save also reaches while the document is still named
    ''' 無題.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' FontDialog1 is primed with TextBox1's current font and colour before each showing, so
    ''' cancelling leaves both unchanged.
    ''' </summary>
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton15 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' ToolStripStatusLabel3 is rewritten with the time by Timer1_Elapsed, and double-clicking it
    ''' opens the date and time settings.
    ''' </summary>
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents 日付と時刻DToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 削除DToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' This item and ToolStripMenuItem4 both toggle right-to-left reading, and their handler copies
    ''' the clicked item's Checked state to the other, so the two always agree.
    ''' </summary>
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
    ''' <summary>
    ''' ASTimer drives autosave and BKTimer drives backup. Form1_Load enables each one only when its
    ''' settings files exist, and it sets each Interval in minutes from a number stored in a file.
    ''' </summary>
    Friend WithEvents ASTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' Despite its name this is a RichTextBox, so RichTextBox members such as Rtf, SelectionFont
    ''' and ZoomFactor apply to it.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' ToolStripButton12 is redo on the toolbar, enabled by UndoRedoState from TextBox1.CanRedo.
    ''' </summary>
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripStatusLabel8 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ページ設定UToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 印刷プレビューVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 一時ファイルから開くCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 一時ファイルに保存ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Exit calls Me.Close, so it passes through Form1_FormClosing and its save question like
    ''' closing the window by any other means.
    ''' </summary>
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
    ''' <summary>
    ''' Clear-all is enabled by TextBox1_TextChanged only while the editor holds at least one
    ''' character.
    ''' </summary>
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
    ''' <summary>
    ''' Form1_Load checks this item when FormWindow2.dat exists, so its tick matches the TopMost
    ''' state it finds at start.
    ''' </summary>
    Friend WithEvents 常に手前に表示RToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 全画面表示UToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The zoom submenu's three items call Zoom with 1, -1 and 0.
    ''' </summary>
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
    ''' <summary>
    ''' The signature item inserts the contents of FormWindow6.dat at the caret.
    ''' </summary>
    Friend WithEvents 署名の挿入UToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents オプションOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 書式OToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 右端で折り返すWToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ToolStripMenuItem4 is the Format menu's right-to-left item, kept in step with
    ''' 右から左に読むRToolStripMenuItem.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator25 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents フォントFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプHToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' These three help items share one handler, which tells them apart by comparing sender with
    ''' Is.
    ''' </summary>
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
    ''' <summary>
    ''' TextBoxmo holds "OK" while the text matches its last load, save or new document, and "NG"
    ''' after any TextChanged. SetFile puts it back to "OK". ConfirmSave and ASTimer_Tick read it to
    ''' decide whether saving is needed.
    ''' </summary>
    Dim TextBoxmo As String = "OK"
    ''' <summary>
    ''' FilePath stays Nothing for an untitled document. Save and ASTimer_Tick use it only once fln
    ''' differs from 無題, and SetFile sets the two together.
    ''' </summary>
    Dim FilePath As String
    ''' <summary>
    ''' This starts as 無題, not as an empty string, so a check for an empty name never matches its
    ''' starting value.
    ''' </summary>
    Dim fln As String = "無題"
    ''' <summary>
    ''' ZoomSteps is a count of tenths added to a zoom of 1. For example, 3 gives a ZoomFactor of
    ''' 1.3 and -9 gives 0.1.
    ''' </summary>
    Dim ZoomSteps As Integer
    ''' <summary>
    ''' This is the folder of the running executable, read once per form instance. For
    ''' C:\Apps\Editor\Editor.exe it is C:\Apps\Editor, with no trailing separator, so file names
    ''' need Path.Combine or an explicit backslash rather than plain concatenation.
    ''' </summary>
    Dim Formdat As String = Path.GetDirectoryName(Application.ExecutablePath)
    ''' <summary>
    ''' NextLine is the index into TextBox1.Lines of the next line to print. It carries over between
    ''' PrintPage calls for one job and is reset to 0 by BeginPrint.
    ''' </summary>
    Dim NextLine As Integer

    ''' <summary>
    ''' The field initializers below the control list, such as Formdat, fln and TextBoxmo, run
    ''' before InitializeComponent. Every control field stays Nothing until InitializeComponent
    ''' returns, so no code placed before that call may touch a control.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Process.Start hands these strings to the shell, which picks the mail program or browser from
    ''' the scheme.
    ''' </summary>
    Const AuthorMail As String = "mailto:author@example.com"
    Const AuthorHomePage As String = "https://www.example.com/"
    Const BugReport As String = "https://www.example.com/bugreport"

    ''' <summary>
    ''' The error box of every handler: OK carries on, Cancel closes the window and ends the application.
    ''' </summary>
    Private Sub ErrorBox(ByVal ex As Exception)
        Dim msg As DialogResult
        ' The handler that caught the exception decides what happened before the box appears, so
        ' any partial work it did stays done.
        msg = MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
        If msg = System.Windows.Forms.DialogResult.Cancel Then
            ' Me.Close raises Form1_FormClosing, so a changed document is still offered for
            ' saving, and the user can still cancel the close there.
            Me.Close()
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' A settings file that Dialog3 writes beside the program, FormWindow1.dat to FormWindow13.dat.
    ''' </summary>
    Private Function FormWindow(ByVal n As Integer) As String
        ' Most of these files act as flags by merely existing. FormWindow5, 6, 9, 11 and 12 are
        ' also read for their text. With Formdat C:\Apps\Editor, n = 5 gives
        ' C:\Apps\Editor\FormWindow5.dat.
        Return Path.Combine(Formdat, "FormWindow" & n & ".dat")
    End Function

    ''' <summary>
    ''' Every text file of the program is read and written in UTF-8.
    ''' </summary>
    Private Function ReadText(ByVal file As String) As String
        ' With Encoding.UTF8, a leading UTF-8 byte order mark is skipped, and a file without one
        ' is still decoded as UTF-8. Callers check File.Exists first, because a missing file
        ' throws.
        Return System.IO.File.ReadAllText(file, System.Text.Encoding.UTF8)
    End Function

    ''' <summary>
    ''' Takes the document's file (Nothing for a new one) as its name and title, as saved.
    ''' </summary>
    Private Sub SetFile(ByVal file As String)
        ' For C:\docs\memo.txt the result is fln = memo.txt and the title "HyperTextEditor -
        ' [memo.txt]". For Nothing, fln goes back to 無題, which Save treats as untitled.
        FilePath = file
        If file Is Nothing Then
            fln = "無題"
        Else
            fln = Path.GetFileName(file)
        End If
        Me.Text = "HyperTextEditor - [" & fln & "]"
        ' TextBoxmo is reset last, and callers run SetFile after changing the text, so the
        ' TextChanged raised by loading or clearing does not leave the document marked as changed.
        TextBoxmo = "OK"
    End Sub

    ''' <summary>
    ''' Reads the file into the editor through Reader, which is closed again whatever happens.
    ''' </summary>
    Friend Sub OpenFile(ByVal file As String)
        ' If the constructor throws, for example on a missing file, the exception reaches the
        ' caller's ErrorBox before SetFile, so the name, path and text stay as they were.
        Reader = New StreamReader(file, System.Text.Encoding.UTF8)
        Try
            ' Assigning Text raises TextChanged, which sets TextBoxmo to "NG" until SetFile below
            ' resets it.
            TextBox1.Text = Reader.ReadToEnd()
        Finally
            ' Finally releases the file even when ReadToEnd throws, and the exception then still
            ' propagates to the caller.
            Reader.Close()
        End Try
        ' SetFile must run after the text is in place, or the "NG" from the load would survive and
        ' the freshly opened file would be asked about on close.
        SetFile(file)
    End Sub

    Friend Sub SaveFile(ByVal file As String)
        ' WriteAllText replaces any existing file. Encoding.UTF8 writes a byte order mark, and
        ' ReadText and OpenFile skip that mark when reading back. If the write throws, SetFile is
        ' skipped, so the document keeps its old name and its changed mark.
        System.IO.File.WriteAllText(file, TextBox1.Text, System.Text.Encoding.UTF8)
        SetFile(file)
    End Sub

    ''' <summary>
    ''' Saves to the current file, or through Save As while the name is 無題. False when cancelled.
    ''' </summary>
    Friend Function Save() As Boolean
        ' The test uses the name rather than FilePath, so a file whose name is exactly 無題 is also
        ' sent through Save As.
        If fln = "無題" Then
            Return SaveAs()
        End If
        SaveFile(FilePath)
        Return True
    End Function

    Friend Function SaveAs() As Boolean
        ' Cancelling the dialog returns False without touching the file name or the changed mark.
        ' ConfirmSave passes that False on, which stops the new, open or close that asked.
        If SaveFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then
            Return False
        End If
        SaveFile(SaveFileDialog1.FileName)
        Return True
    End Function

    ''' <summary>
    ''' Asks whether to save a changed text: Yes saves, No goes on. False when the user cancels.
    ''' </summary>
    Friend Function ConfirmSave() As Boolean
        ' An unchanged document needs no question, so new, open and close go ahead at once.
        If TextBoxmo = "OK" Then
            Return True
        End If
        ' The question names the document, for example "memo.txt への変更を保存しますか?", or 無題 for an
        ' untitled one.
        Select Case MessageBox.Show(fln & " への変更を保存しますか?", "HyperTextEditor", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            Case System.Windows.Forms.DialogResult.Yes
                ' Yes returns Save's result, so cancelling the Save As dialog of an untitled
                ' document counts as cancelling the whole action.
                Return Save()
            Case System.Windows.Forms.DialogResult.No
                Return True
            ' Cancel, and closing the box with its close button, both arrive here and stop the
            ' caller.
            Case Else
                Return False
        End Select
    End Function

    Private Sub 新規作成NToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新規作成NToolStripMenuItem.Click, ToolStripButton1.Click
        Try
            If ConfirmSave() Then
                ' Clear raises TextChanged and marks the text changed. SetFile(Nothing) then makes
                ' it untitled and unchanged, so this order matters.
                TextBox1.Clear()
                SetFile(Nothing)
            End If
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub 開くOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 開くOToolStripMenuItem.Click, ToolStripButton2.Click
        Try
            ' AndAlso shows the open dialog only after ConfirmSave agrees, and OpenFile runs only
            ' on OK.
            If ConfirmSave() AndAlso OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                OpenFile(OpenFileDialog1.FileName)
            End If
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub 上書き保存SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 上書き保存SToolStripMenuItem.Click, ToolStripButton3.Click
        Try
            ' The result is not needed here. A cancelled Save As simply leaves everything as it
            ' was.
            Save()
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub 名前を付けて保存AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 名前を付けて保存AToolStripMenuItem.Click
        Try
            SaveAs()
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Any edit marks the text as changed, and the undo, redo and clear-all items follow the editor.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            ' Every change marks the document, including programmatic ones such as Clear,
            ' inserting the date, a signature or Temp.txt, and the signature appended by
            ' Form1_Load. Only SetFile clears the mark again.
            TextBoxmo = "NG"
            ' TextChanged also follows Undo and Redo, so the buttons stay correct for edits made
            ' by keyboard as well as by menu.
            UndoRedoState()
            全てクリアAToolStripMenuItem.Enabled = TextBox1.TextLength > 0
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Yes (after a successful save) and No let the window close, while Cancel keeps it
            ' open. If Save throws, this assignment is skipped and e.Cancel keeps the value the
            ' event arrived with.
            e.Cancel = Not ConfirmSave()
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Timer1 and Timer2 are System.Timers.Timer instances, whose Elapsed handlers write to
            ' the status bar. Disposing them stops the timers once the window is closed.
            Timer1.Dispose()
            Timer2.Dispose()
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub 終了CToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了CToolStripMenuItem.Click
        Try
            ' This goes through Form1_FormClosing rather than ending the program directly, so
            ' unsaved text is still asked about.
            Me.Close()
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub 一時ファイルに保存ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 一時ファイルに保存ToolStripMenuItem.Click, 一時ファイルに保存ToolStripMenuItem1.Click
        Try
            ' Temp.txt is a single slot in the program folder. Each save overwrites it, and every
            ' window started from the same executable shares it.
            System.IO.File.WriteAllText(Path.Combine(Formdat, "Temp.txt"), TextBox1.Text, System.Text.Encoding.UTF8)
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub 一時ファイルから開くCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 一時ファイルから開くCToolStripMenuItem.Click, 一時ファイルから開くCToolStripMenuItem1.Click
        Try
            If System.IO.File.Exists(Path.Combine(Formdat, "Temp.txt")) Then
                ' The temporary text replaces the selection, or is inserted at the caret, rather
                ' than replacing the document, and TextChanged marks the document as changed.
                TextBox1.SelectedText = ReadText(Path.Combine(Formdat, "Temp.txt"))
            Else
                MessageBox.Show("一時ファイルがありません。", "HyperTextEditor", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the editor's text into a PDF, in a Japanese CJK font.
    ''' </summary>
    Friend Sub WritePdf(ByVal file As String)
        ' The A4 page and iTextSharp's default margins are used. Long lines are wrapped, and new
        ' pages are added by the library, not by this code.
        Dim doc As New Document(PageSize.A4)
        ' FileMode.Create truncates an existing file. The writer attached here receives everything
        ' added to doc between Open and Close.
        PdfWriter.GetInstance(doc, New FileStream(file, FileMode.Create))
        doc.Open()
        ' NOT_EMBEDDED keeps the font out of the file, so the PDF viewer supplies the glyphs. The
        ' CMap named here accepts Unicode text in horizontal writing.
        Dim bf As BaseFont = BaseFont.CreateFont("HeiseiKakuGo-W5", "UniJIS-UCS2-H", BaseFont.NOT_EMBEDDED)
        ' The whole text goes in as one paragraph at 10.5 points. Its line breaks start new lines,
        ' and no colour or font from TextBox1 is carried over.
        doc.Add(New Paragraph(TextBox1.Text, New Font(bf, 10.5F)))
        ' Close writes the end of the PDF, so a file left without this call is incomplete.
        doc.Close()
    End Sub

    Private Sub PDFに変換HToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PDFに変換HToolStripMenuItem.Click
        Try
            ' Using disposes the dialog on every path, including when WritePdf throws.
            Using dlg As New SaveFileDialog
                dlg.Filter = "PDFファイル(*.pdf)|*.pdf"
                If dlg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    WritePdf(dlg.FileName)
                End If
            End Using
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub 印刷PToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 印刷PToolStripMenuItem.Click, ToolStripButton9.Click
        Try
            If PrintDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ' DocumentName is the name shown for the job while printing, for example memo.txt
                ' or 無題.
                PrintDocument1.DocumentName = fln
                ' A controller of its own: Mono's print dialog and preview each leave theirs in the document
                PrintDocument1.PrintController = New PrintControllerWithStatusDialog(New StandardPrintController())
                ' Print raises BeginPrint once and then PrintPage for each page, until PrintPage
                ' sets HasMorePages to False.
                PrintDocument1.Print()
            End If
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub ページ設定UToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ページ設定UToolStripMenuItem.Click
        Try
            PageSetupDialog1.ShowDialog()
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub 印刷プレビューVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 印刷プレビューVToolStripMenuItem.Click, ToolStripButton4.Click
        Try
            ' The preview gets the same job name as a real print.
            PrintDocument1.DocumentName = fln
            ' Mono's preview puts in its own controller only in place of a plain one
            PrintDocument1.PrintController = New StandardPrintController()
            PrintPreviewDialog1.ShowDialog()
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' Without this reset, a second print or preview would start where the previous one stopped
        ' and come out blank.
        NextLine = 0
    End Sub

    ''' <summary>
    ''' Draws the text line after line from NextLine on, in TextBox1's font within the margins,
    ''' at least one line a page, and asks for another page while lines are left.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Try
            ' Mono's printer draws one unit as a point, but its bounds are in hundredths of an inch
            If Not PrintDocument1.PrintController.IsPreview AndAlso Type.GetType("Mono.Runtime") IsNot Nothing Then
                ' 0.72 converts hundredths of an inch into points. A one-inch left margin of 100
                ' becomes 72 points, which is again one inch on paper.
                e.Graphics.ScaleTransform(0.72F, 0.72F)
            End If
            ' Lines splits at line breaks, and each entry is drawn as one line with NoWrap. A line
            ' wider than the margins is cut at the right edge, and TextBox1's WordWrap setting has
            ' no effect here.
            Dim lines() As String = TextBox1.Lines
            ' The line height h is taken from TextBox1's font for this Graphics, so a larger
            ' editor font gives fewer lines per page.
            Dim h As Single = TextBox1.Font.GetHeight(e.Graphics)
            Dim y As Single = e.MarginBounds.Top
            ' The first line of each page is drawn even if it does not fit, so the loop always
            ' advances. For example, with Top 100, Bottom 1000 and h 20, lines go at 100, 120, up
            ' to 980, which makes 45 lines.
            Do While NextLine < lines.Length AndAlso (y = e.MarginBounds.Top OrElse y + h <= e.MarginBounds.Bottom)
                ' The rectangle runs to the bottom margin, but NoWrap keeps each string on one
                ' line, so lines never overlap.
                e.Graphics.DrawString(lines(NextLine), TextBox1.Font, System.Drawing.Brushes.Black, New System.Drawing.RectangleF(e.MarginBounds.Left, y, e.MarginBounds.Width, e.MarginBounds.Height), New System.Drawing.StringFormat(System.Drawing.StringFormatFlags.NoWrap))
                NextLine += 1
                y += h
            Loop
            ' True makes PrintDocument1 call PrintPage again with NextLine kept, and an empty text
            ' prints one blank page.
            e.HasMorePages = NextLine < lines.Length
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Enables undo and redo exactly while the editor can undo or redo.
    ''' </summary>
    Private Sub UndoRedoState()
        元に戻すUToolStripMenuItem1.Enabled = TextBox1.CanUndo
        ' ToolStripButton8 is the toolbar's undo and mirrors the two undo menu items.
        ToolStripButton8.Enabled = TextBox1.CanUndo
        元に戻すUToolStripMenuItem.Enabled = TextBox1.CanUndo
        やり直しRToolStripMenuItem.Enabled = TextBox1.CanRedo
        ' CanRedo becomes True after an Undo, and a new edit makes it False again.
        ToolStripButton12.Enabled = TextBox1.CanRedo
    End Sub

    Private Sub 元に戻すUToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 元に戻すUToolStripMenuItem1.Click, ToolStripButton8.Click, 元に戻すUToolStripMenuItem.Click
        Try
            TextBox1.Undo()
            ' Undo also raises TextChanged, which refreshes these states. This explicit call also
            ' covers an Undo that changes nothing.
            UndoRedoState()
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub やり直しRToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles やり直しRToolStripMenuItem.Click, ToolStripButton12.Click
        Try
            TextBox1.Redo()
            UndoRedoState()
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub 切り取りTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 切り取りTToolStripMenuItem.Click, ToolStripButton5.Click, ToolStripMenuItem1.Click
        Try
            TextBox1.Cut()
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub コピーCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles コピーCToolStripMenuItem.Click, ToolStripButton6.Click, ToolStripMenuItem2.Click
        Try
            TextBox1.Copy()
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub 貼り付けPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 貼り付けPToolStripMenuItem.Click, ToolStripButton7.Click, ToolStripMenuItem3.Click
        Try
            ' Asking for UnicodeText pastes plain text only, so formatting from rich clipboard
            ' content is dropped and the editor's font is kept.
            TextBox1.Paste(DataFormats.GetFormat(DataFormats.UnicodeText))
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click, 削除DToolStripMenuItem.Click
        Try
            ' Replacing the selection with an empty string deletes it, and with no selection
            ' nothing changes.
            TextBox1.SelectedText = ""
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub 全てクリアAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 全てクリアAToolStripMenuItem.Click
        Try
            ' Unlike New, Clear keeps the file name and path, so a later Save writes the empty
            ' text over the file.
            TextBox1.Clear()
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub すべて選択SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles すべて選択SToolStripMenuItem.Click, すべて選択AToolStripMenuItem.Click
        Try
            TextBox1.SelectAll()
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Converts the selection with StrConv in the Japanese locale.
    ''' </summary>
    Private Sub ConvertSelection(ByVal conversion As VbStrConv)
        ' The whole selection is converted and put back in its place. For example, Uppercase turns
        ' abc into ABC. With no selection nothing changes. The explicit locale lets the kana and
        ' width conversions run whatever the system locale is.
        TextBox1.SelectedText = StrConv(TextBox1.SelectedText, conversion, &H411)
    End Sub

    Private Sub 英語の小文字AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 英語の小文字AToolStripMenuItem.Click, ToolStripMenuItem11.Click
        Try
            ConvertSelection(VbStrConv.Lowercase)
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub 英語の大文字BToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 英語の大文字BToolStripMenuItem.Click, ToolStripMenuItem12.Click
        Try
            ConvertSelection(VbStrConv.Uppercase)
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub 半角CToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 半角CToolStripMenuItem.Click, ToolStripMenuItem13.Click
        Try
            ConvertSelection(VbStrConv.Narrow)
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub 全角DToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 全角DToolStripMenuItem.Click, ToolStripMenuItem14.Click
        Try
            ConvertSelection(VbStrConv.Wide)
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub カタカナEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles カタカナEToolStripMenuItem.Click, ToolStripMenuItem15.Click
        Try
            ConvertSelection(VbStrConv.Katakana)
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub ひらがなFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ひらがなFToolStripMenuItem.Click, ToolStripMenuItem16.Click
        Try
            ConvertSelection(VbStrConv.Hiragana)
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub 日付と時刻DToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 日付と時刻DToolStripMenuItem.Click, ToolStripButton11.Click, 日付と時刻DToolStripMenuItem1.Click
        Try
            ' In this format the / is the current culture's date separator, so a culture that uses
            ' hyphens puts hyphens here.
            TextBox1.SelectedText = DateTime.Now.ToString("yyyy/MM/dd HH:mm:ss")
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Find and replace share Dialog7, shown modeless with the window as its owner.
    ''' </summary>
    Private Sub 検索FToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 検索FToolStripMenuItem.Click, ToolStripButton13.Click, 置換EToolStripMenuItem.Click
        Try
            ' Dialog7 is the project's default instance of that form, so repeated clicks reuse one
            ' window until it is closed. Owned by Form1, it stays above the editor and is
            ' minimized with it.
            Dialog7.Show(Me)
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Finds ToolStripTextBox1's text after the selection and selects it; an empty box does nothing.
    ''' </summary>
    Private Sub 検索FToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 検索FToolStripMenuItem1.Click, ToolStripSplitButton1.ButtonClick
        Try
            If ToolStripTextBox1.Text <> "" Then
                ' Focus is given back to TextBox1 first, so the selection made below is shown
                ' while the toolbar box had the focus.
                TextBox1.Focus()
                ' The search starts at the end of the selection, so repeating it moves on. In
                ' abcabc, bc is found at 1, and the next search starts at 3 and finds 4.
                ' RichTextBoxFinds.None ignores case, and the search does not wrap to the top.
                Dim found As Integer = TextBox1.Find(ToolStripTextBox1.Text, TextBox1.SelectionStart + TextBox1.SelectionLength, RichTextBoxFinds.None)
                ' Find returns -1 when nothing is found after the start position.
                If found > -1 Then
                    TextBox1.Select(found, ToolStripTextBox1.Text.Length)
                    TextBox1.ScrollToCaret()
                Else
                    MessageBox.Show("見つかりません。", "HyperTextEditor", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub
    Private Sub ツールバーTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ツールバーTToolStripMenuItem.Click
        Try
            ' Visible is copied from Checked, which is read after the click, so the item must
            ' toggle its own check for this to switch the toolbar.
            ToolStrip1.Visible = ツールバーTToolStripMenuItem.Checked
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub ステータスバーSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ステータスバーSToolStripMenuItem.Click
        Try
            StatusStrip1.Visible = ステータスバーSToolStripMenuItem.Checked
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub 新しいウィンドウWToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新しいウィンドウWToolStripMenuItem.Click
        Try
            ' The new window is a separate process with its own document and state. It shares only
            ' the program folder's files, such as Temp.txt and the FormWindow settings.
            Process.Start(Application.ExecutablePath)
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub 常に手前に表示RToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 常に手前に表示RToolStripMenuItem.Click
        Try
            ' Checked is read after the click, so TopMost follows the tick. Form1_Load sets both
            ' when FormWindow2.dat exists.
            Me.TopMost = 常に手前に表示RToolStripMenuItem.Checked
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Borderless and maximized, and back on the next click.
    ''' </summary>
    Private Sub 全画面表示UToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 全画面表示UToolStripMenuItem.Click, ToolStripButton14.Click
        Try
            ' A border style of None is taken to mean full screen is on. A window made borderless
            ' by any other path would be restored by this click instead.
            If Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None Then
                Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
                Me.WindowState = FormWindowState.Normal
            Else
                ' The border is removed before maximizing, so the maximized size is worked out for
                ' a window without a frame.
                Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
                Me.WindowState = FormWindowState.Maximized
            End If
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    ''' <summary>
    ''' ZoomSteps counts steps of a tenth each; 0 goes back to 1.
    ''' </summary>
    Private Sub Zoom(ByVal steps As Integer)
        ' Zero resets to a ZoomFactor of 1 instead of adding nothing.
        If steps = 0 Then
            ZoomSteps = 0
        Else
            ' The floor of -9 keeps the factor at 0.1 or more. Ten zoom-outs from 0 stop at -9. No
            ' upper limit is applied here.
            ZoomSteps = Math.Max(ZoomSteps + steps, -9)
        End If
        ' / is floating-point division in Visual Basic, so -9 / 10 gives -0.9 and a factor of 0.1,
        ' not 0.
        TextBox1.ZoomFactor = 1 + ZoomSteps / 10
    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click, 拡大ToolStripMenuItem.Click
        Try
            Zoom(1)
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click, 縮小ToolStripMenuItem.Click
        Try
            Zoom(-1)
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click, 元に戻すToolStripMenuItem.Click
        Try
            Zoom(0)
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub 最小化NToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 最小化NToolStripMenuItem.Click
        Try
            ' The window can be minimized from the menu even while borderless in full screen,
            ' where no caption buttons are shown.
            Me.WindowState = FormWindowState.Minimized
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub カレンダーKToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles カレンダーKToolStripMenuItem.Click
        Try
            ' Dialog4 is the project's default instance of that form, shown modeless with no
            ' owner, so it can stay open while the editor is used.
            Dialog4.Show()
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the file, folder or program set in the options (FormWindow5.dat).
    ''' </summary>
    Private Sub 外部ツール起動AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 外部ツール起動AToolStripMenuItem.Click, 外部ファイルを開くToolStripMenuItem.Click, ToolStripSplitButton4.ButtonClick
        Try
            If System.IO.File.Exists(FormWindow(5)) Then
                ' The whole file content becomes the name the shell opens, so any line break
                ' stored at its end is part of that name.
                Process.Start(ReadText(FormWindow(5)))
            Else
                MessageBox.Show("外部ファイルが設定されていません。オプションで設定してください。", "HyperTextEditor", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub 日付と時刻のプロパティDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 日付と時刻のプロパティDToolStripMenuItem.Click, ToolStripStatusLabel3.DoubleClick
        Try
            ' The shell opens this control panel file, so the action depends on the system
            ' providing it.
            Process.Start("timedate.cpl")
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub 署名の挿入UToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 署名の挿入UToolStripMenuItem.Click, ToolStripButton10.Click
        Try
            If System.IO.File.Exists(FormWindow(6)) Then
                ' The signature replaces the selection or goes in at the caret, and it marks the
                ' document as changed.
                TextBox1.SelectedText = ReadText(FormWindow(6))
            Else
                MessageBox.Show("署名が設定されていません。オプションで設定してください。", "HyperTextEditor", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub オプションOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles オプションOToolStripMenuItem.Click, オプションOToolStripMenuItem1.Click
        Try
            ' Form1_Load reads most options only at start, so those take effect in the next
            ' window. FormWindow4.dat is checked on every activation, and FormWindow5.dat and
            ' FormWindow6.dat are read on each click, so those apply at once.
            Dialog3.ShowDialog()
            ' Dialog3_Load fills the controls but never clears them, so each time a fresh dialog is loaded.
            Dialog3.Dispose()
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub 右端で折り返すWToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 右端で折り返すWToolStripMenuItem.Click
        Try
            ' Wrapping changes only the display. Printing always draws one logical line per
            ' printed line.
            TextBox1.WordWrap = 右端で折り返すWToolStripMenuItem.Checked
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click, 右から左に読むRToolStripMenuItem.Click
        Try
            ' The sender is whichever of the two items was clicked, and its new Checked value is
            ' copied to both items, so the menus never disagree.
            Dim rtl As Boolean = CType(sender, ToolStripMenuItem).Checked
            ToolStripMenuItem4.Checked = rtl
            右から左に読むRToolStripMenuItem.Checked = rtl
            If rtl Then
                TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            Else
                TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
            End If
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub フォントFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles フォントFToolStripMenuItem.Click, フォントの設定FToolStripMenuItem.Click
        Try
            ' Starting from the current font and colour makes OK without changes a no-op.
            FontDialog1.Font = TextBox1.Font
            FontDialog1.Color = TextBox1.ForeColor
            If FontDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ' The font also sets the printed font and line height, because PrintPage measures
                ' and draws with TextBox1.Font.
                TextBox1.Font = FontDialog1.Font
                TextBox1.ForeColor = FontDialog1.Color
            End If
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub ツールバーを固定するTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ツールバーを固定するTToolStripMenuItem.Click
        Try
            If ツールバーを固定するTToolStripMenuItem.Checked Then
                ' A hidden grip means the toolbar cannot be dragged to another place.
                ToolStrip1.GripStyle = ToolStripGripStyle.Hidden
            Else
                ToolStrip1.GripStyle = ToolStripGripStyle.Visible
            End If
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the help file beside the program, as the options dialog's help button does.
    ''' </summary>
    Private Sub ヘルプHToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ヘルプHToolStripMenuItem1.Click, ToolStripButton15.Click
        Try
            ' The help file must sit beside the executable, and otherwise only its name is
            ' reported.
            If System.IO.File.Exists(Path.Combine(Formdat, "HyperTextEditor_Help.chm")) Then
                Process.Start(Path.Combine(Formdat, "HyperTextEditor_Help.chm"))
            Else
                MsgBox("HyperTextEditor_Help.chm" + "が見つかりません。")
            End If
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub 作者にメールEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 作者にメールEToolStripMenuItem.Click, 作者のホームページHToolStripMenuItem.Click, 不具合報告OToolStripMenuItem.Click
        Try
            ' Is compares references, so each item is matched exactly. Any other sender, which in
            ' practice is the bug report item, falls through to the last branch.
            If sender Is 作者にメールEToolStripMenuItem Then
                Process.Start(AuthorMail)
            ElseIf sender Is 作者のホームページHToolStripMenuItem Then
                Process.Start(AuthorHomePage)
            Else
                Process.Start(BugReport)
            End If
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub Readmetxtを開くRToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Readmetxtを開くRToolStripMenuItem.Click
        Try
            ' The readme is asked about and opened like any document, so a later Save writes to
            ' Readme.txt in the program folder.
            If ConfirmSave() Then
                OpenFile(Path.Combine(Formdat, "Readme.txt"))
            End If
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub バージョン情報AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報AToolStripMenuItem.Click
        Try
            ' The version text comes from the assembly's version, in its four-part form.
            MessageBox.Show(My.Application.Info.ProductName & " バージョン " & My.Application.Info.Version.ToString(), "バージョン情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Applies at start what the options dialog (Dialog3) has written beside the program.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Settings are files whose existence acts as a switch. An exception at any step skips
            ' the later steps, so a bad number in FormWindow9.dat also skips backup and IME.
            If System.IO.File.Exists(FormWindow(1)) Then
                ' With FormWindow1.dat the window starts half transparent, and Form1_Activated
                ' never restores it while that file exists.
                Me.Opacity = 0.5
            End If
            If System.IO.File.Exists(FormWindow(2)) Then
                Me.TopMost = True
                常に手前に表示RToolStripMenuItem.Checked = True
            End If
            ' FormWindow3.dat works the other way round: present means the System look.
            Dim mode As ToolStripRenderMode = ToolStripRenderMode.ManagerRenderMode
            If System.IO.File.Exists(FormWindow(3)) Then
                mode = ToolStripRenderMode.System
            End If
            ' FormWindow3.dat present means the System look for all four strips. Without it, they
            ' keep ManagerRenderMode.
            MenuStrip1.RenderMode = mode
            ToolStrip1.RenderMode = mode
            ContextMenuStrip1.RenderMode = mode
            ContextMenuStrip2.RenderMode = mode
            ' The signature is appended only when both the switch file FormWindow7.dat and the
            ' signature FormWindow6.dat exist. Appending raises TextChanged, so the new untitled
            ' document counts as changed.
            If System.IO.File.Exists(FormWindow(7)) AndAlso System.IO.File.Exists(FormWindow(6)) Then
                TextBox1.AppendText(ReadText(FormWindow(6)))
            End If
            ASTimer.Enabled = System.IO.File.Exists(FormWindow(8)) AndAlso System.IO.File.Exists(FormWindow(9))
            If ASTimer.Enabled Then
                ' The file text is converted to a number implicitly. A file holding 5 gives 1000 *
                ' 60 * 5 = 300000 milliseconds, and text that is not a number throws.
                ASTimer.Interval = 1000 * 60 * ReadText(FormWindow(9))
            End If
            ' Backup needs three files: FormWindow10.dat as the switch, FormWindow11.dat for the
            ' minutes and FormWindow12.dat for the target folder.
            BKTimer.Enabled = System.IO.File.Exists(FormWindow(10)) AndAlso System.IO.File.Exists(FormWindow(11)) AndAlso System.IO.File.Exists(FormWindow(12))
            If BKTimer.Enabled Then
                BKTimer.Interval = 1000 * 60 * ReadText(FormWindow(11))
            End If
            If System.IO.File.Exists(FormWindow(13)) Then
                ' ImeMode.On switches the input method on when the editor gets the focus.
                TextBox1.ImeMode = ImeMode.On
            End If
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    ''' <summary>
    ''' With FormWindow4.dat the window is half transparent while inactive.
    ''' </summary>
    Private Sub Form1_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Try
            ' Only FormWindow4.dat is checked here, so with it present the window fades whenever
            ' another window takes the focus.
            If System.IO.File.Exists(FormWindow(4)) Then
                Me.Opacity = 0.5
            End If
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Try
            ' Full opacity is restored only when FormWindow1.dat is absent, because that file
            ' keeps the window at 0.5 all the time.
            If System.IO.File.Exists(FormWindow(4)) AndAlso Not System.IO.File.Exists(FormWindow(1)) Then
                Me.Opacity = 1.0
            End If
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub ASTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ASTimer.Tick
        Try
            ' Only a named and changed document is saved. Untitled text is never autosaved, and
            ' SaveFile resets the changed mark, so an unchanged file is not rewritten every tick.
            If fln <> "無題" AndAlso TextBoxmo <> "OK" Then
                SaveFile(FilePath)
            End If
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub BKTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles BKTimer.Tick
        Try
            ' The backup path is the folder read from FormWindow12.dat joined with fln. For
            ' example, D:\Backup and memo.txt give D:\Backup\memo.txt. An untitled document is
            ' written as 無題. The file is rewritten on every tick, and the changed mark stays as it
            ' is.
            System.IO.File.WriteAllText(Path.Combine(ReadText(FormWindow(12)), fln), TextBox1.Text, System.Text.Encoding.UTF8)
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub Timer1_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer1.Elapsed
        Try
            ' The label shows 24-hour time, updated once per Elapsed.
            ToolStripStatusLabel3.Text = DateTime.Now.ToString("HH:mm:ss")
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub

    Private Sub Timer2_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer2.Elapsed
        Try
            ' TextLength counts every character the control holds. Each line break is stored as a
            ' single character, so ab, a line break and c give 4文字.
            ToolStripStatusLabel7.Text = TextBox1.TextLength & "文字"
        Catch ex As Exception
            ErrorBox(ex)
        End Try
    End Sub
End Class

''' <summary>
''' Settings dialog that loads the application's saved option state into its controls and, when
''' Button4 is pressed, applies each option to the running forms and writes it back to disk. Options
''' persist as files beside the executable: an empty marker file whose presence means the option is
''' on, or a text file holding a value such as a path or a number of minutes. Load and save must
''' agree on these file names, and three checkboxes are read back from Form1's live properties
''' rather than from files. The checkbox handlers only enable or disable the controls belonging to
''' an option, and the picker handlers only fill text boxes, so nothing is stored until Button4
''' runs.
''' </summary>
Public Class Dialog3
    ''' <summary>
    ''' Folder holding the executable; every settings file and the help file are resolved against
    ''' it, so saving needs write access to that folder.
    ''' </summary>
    Dim Formdat As String = IO.Path.GetDirectoryName(System.Windows.Forms.Application.ExecutablePath)

    ''' <summary>
    ''' Closes without writing anything, so any changes made in the controls since Load are dropped.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills the controls from the current state. Any exception, for instance from reading a value
    ''' file, restores the cursor and closes the dialog without showing a message.
    ''' </summary>
    Private Sub Dialog3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' F1 help for the dialog's controls comes from the help file next to the executable.
            HelpProvider1.HelpNamespace = Formdat & "\HyperTextEditor_Help.chm"
            Me.Cursor = Cursors.WaitCursor
            Form1.ToolStripStatusLabel1.Text = "ダイアログ ボックス読み込み中..."
            ' Both interval boxes default to 3 minutes; the number becomes the text "3" and is
            ' overwritten below when a stored value exists.
            ComboBox1.Text = 3
            ComboBox2.Text = 3
            ' Opacity, top-most and render mode are taken from Form1's current properties, not
            ' from the FormWindow1 to 3 files; Button4 keeps the two in step by setting both.
            If Form1.Opacity = 0.5 Then
                CheckBox1.Checked = True
            End If
            If Form1.MenuStrip1.RenderMode = ToolStripRenderMode.ManagerRenderMode Then
                CheckBox3.Checked = True
            End If
            If Form1.TopMost = True Then
                CheckBox2.Checked = True
            End If
            ' From here on each option is read from a file: an existing marker checks its box, and
            ' a value file supplies text.
            If IO.File.Exists(Formdat + "\FormWindow4.dat") = True Then
                CheckBox4.Checked = True
            End If
            If IO.File.Exists(Formdat + "\FormWindow5.dat") = True Then
                ' Holds the path picked through Button1's menu, or whatever was typed into the
                ' box.
                TextBox1.Text = My.Computer.FileSystem.ReadAllText(Formdat + "\FormWindow5.dat")
            End If
            If IO.File.Exists(Formdat + "\FormWindow7.dat") = True Then
                CheckBox7.Checked = True
            End If
            If IO.File.Exists(Formdat + "\FormWindow6.dat") = True Then
                TextBox3.Text = My.Computer.FileSystem.ReadAllText(Formdat + "\FormWindow6.dat")
            End If
            If IO.File.Exists(Formdat + "\FormWindow8.dat") = True Then
                ' Setting Checked raises CheckBox6_CheckedChanged, which already enables Label3
                ' and ComboBox2; the block below repeats that so the unchecked case also disables
                ' them.
                CheckBox6.Checked = True
                ' FormWindow9 holds the ASTimer interval in minutes, as written by Button4.
                ComboBox2.Text = My.Computer.FileSystem.ReadAllText(Formdat + "\FormWindow9.dat")
            End If
            If IO.File.Exists(Formdat + "\FormWindow13.dat") = True Then
                CheckBox8.Checked = True
            End If
            If CheckBox6.Checked = True Then
                Label3.Enabled = True
                ComboBox2.Enabled = True
            Else
                Label3.Enabled = False
                ComboBox2.Enabled = False
            End If
            ' The CheckBox5 option is restored only when both the FormWindow10 marker and the
            ' FormWindow11 minutes file exist; FormWindow12 holds the folder chosen through
            ' Button2.
            If IO.File.Exists(Formdat + "\FormWindow10.dat") = True Then
                If IO.File.Exists(Formdat + "\FormWindow11.dat") = True Then
                    CheckBox5.Checked = True
                    ComboBox1.Text = My.Computer.FileSystem.ReadAllText(Formdat + "\FormWindow11.dat")
                    TextBox2.Text = My.Computer.FileSystem.ReadAllText(Formdat + "\FormWindow12.dat")
                End If
                ' This runs only inside the FormWindow10 check, so without that marker the
                ' CheckBox5 controls keep their designer state. Button2 is not set here, but
                ' checking CheckBox5 above raises CheckBox5_CheckedChanged, which enables it too.
                If CheckBox5.Checked = True Then
                    Label1.Enabled = True
                    Label2.Enabled = True
                    ComboBox1.Enabled = True
                    TextBox2.Enabled = True
                Else
                    Label1.Enabled = False
                    Label2.Enabled = False
                    ComboBox1.Enabled = False
                    TextBox2.Enabled = False
                End If
            End If
            Form1.ToolStripStatusLabel1.Text = "編集中"
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Applies and saves every option in a fixed order; each one both changes the running forms and
    ''' creates, writes or deletes its settings file, so the dialog and the next Load see the same
    ''' state. The dialog closes only when every step succeeds.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Form1.ToolStripStatusLabel1.Text = "設定ファイルに保存中..."

            If CheckBox1.Checked = True Then
                Form1.Opacity = 0.5
                ' File.Create returns an open stream; closing it at once releases the empty marker
                ' so it can later be deleted or recreated.
                System.IO.File.Create(Formdat + "\FormWindow1.dat").Close()
            Else
                Form1.Opacity = 1.0
                If IO.File.Exists(Formdat + "\FormWindow1.dat") = True Then
                    IO.File.Delete(Formdat + "\FormWindow1.dat")
                End If
            End If
            If CheckBox2.Checked = True Then
                Form1.TopMost = True
                System.IO.File.Create(Formdat + "\FormWindow2.dat").Close()
                ' The menu item's check mark mirrors the top-most state so the menu and this
                ' dialog agree.
                Form1.常に手前に表示RToolStripMenuItem.Checked = True
            Else
                Form1.TopMost = False
                If IO.File.Exists(Formdat + "\FormWindow2.dat") = True Then
                    IO.File.Delete(Formdat + "\FormWindow2.dat")
                End If
                Form1.常に手前に表示RToolStripMenuItem.Checked = False
            End If
            ' The render mode goes to every strip that shares the look, including Form2's context
            ' menu and this dialog's own. The marker is inverted compared with the other options:
            ' FormWindow3 exists when System rendering is chosen and is deleted for
            ' ManagerRenderMode.
            If CheckBox3.Checked = True Then
                Form1.MenuStrip1.RenderMode = ToolStripRenderMode.ManagerRenderMode
                Form1.ToolStrip1.RenderMode = ToolStripRenderMode.ManagerRenderMode
                Form1.ContextMenuStrip1.RenderMode = ToolStripRenderMode.ManagerRenderMode
                Form1.ContextMenuStrip2.RenderMode = ToolStripRenderMode.ManagerRenderMode
                Form2.ContextMenuStrip1.RenderMode = ToolStripRenderMode.ManagerRenderMode
                Me.ContextMenuStrip1.RenderMode = ToolStripRenderMode.ManagerRenderMode
                If IO.File.Exists(Formdat + "\FormWindow3.dat") = True Then
                    IO.File.Delete(Formdat + "\FormWindow3.dat")
                End If
            Else
                Form1.MenuStrip1.RenderMode = ToolStripRenderMode.System
                Form1.ToolStrip1.RenderMode = ToolStripRenderMode.System
                Form1.ContextMenuStrip1.RenderMode = ToolStripRenderMode.System
                Form1.ContextMenuStrip2.RenderMode = ToolStripRenderMode.System
                Form2.ContextMenuStrip1.RenderMode = ToolStripRenderMode.System
                Me.ContextMenuStrip1.RenderMode = ToolStripRenderMode.System
                System.IO.File.Create(Formdat + "\FormWindow3.dat").Close()
            End If
            If CheckBox4.Checked = True Then
                System.IO.File.Create(Formdat + "\FormWindow4.dat").Close()
            Else
                If IO.File.Exists(Formdat + "\FormWindow4.dat") = True Then
                    IO.File.Delete(Formdat + "\FormWindow4.dat")
                End If
            End If
            ' An empty box deletes the value file instead of writing it, so Load, which reads the
            ' file only when it exists, leaves TextBox1 at its designer text.
            If TextBox1.Text = "" Then
                If IO.File.Exists(Formdat + "\FormWindow5.dat") = True Then
                    IO.File.Delete(Formdat + "\FormWindow5.dat")
                End If
            Else
                ' The False argument overwrites the file rather than appending to it.
                My.Computer.FileSystem.WriteAllText(Formdat + "\FormWindow5.dat", TextBox1.Text, False)
            End If
            If TextBox3.Text = "" Then
                If IO.File.Exists(Formdat + "\FormWindow6.dat") = True Then
                    IO.File.Delete(Formdat + "\FormWindow6.dat")
                End If
            Else
                My.Computer.FileSystem.WriteAllText(Formdat + "\FormWindow6.dat", TextBox3.Text, False)
            End If
            If CheckBox7.Checked = True Then
                System.IO.File.Create(Formdat + "\FormWindow7.dat").Close()
            Else
                If IO.File.Exists(Formdat + "\FormWindow7.dat") = True Then
                    IO.File.Delete(Formdat + "\FormWindow7.dat")
                End If
            End If
            ' Both the marker and the minutes are saved; Load reads FormWindow9 only when
            ' FormWindow8 exists.
            If CheckBox6.Checked = True Then
                System.IO.File.Create(Formdat + "\FormWindow8.dat").Close()
                My.Computer.FileSystem.WriteAllText(Formdat + "\FormWindow9.dat", ComboBox2.Text, False)
                ' Disabling, setting the interval and re-enabling makes the new period count from
                ' now. The text is converted to a number of minutes, so "3" gives 1000*60*3 =
                ' 180,000 ms, and "100" gives 6,000,000 ms.
                Form1.ASTimer.Enabled = False
                Form1.ASTimer.Interval = 1000 * 60 * ComboBox2.Text
                Form1.ASTimer.Enabled = True
            Else
                ' Unchecking stops the timer and deletes only the marker; FormWindow9 stays on
                ' disk but Load ignores it without FormWindow8.
                Form1.ASTimer.Enabled = False
                If IO.File.Exists(Formdat + "\FormWindow8.dat") = True Then
                    IO.File.Delete(Formdat + "\FormWindow8.dat")
                End If
            End If
            ' Same pattern for BKTimer: marker FormWindow10, minutes in FormWindow11, folder text
            ' in FormWindow12.
            If CheckBox5.Checked = True Then
                System.IO.File.Create(Formdat + "\FormWindow10.dat").Close()
                My.Computer.FileSystem.WriteAllText(Formdat + "\FormWindow11.dat", ComboBox1.Text, False)
                My.Computer.FileSystem.WriteAllText(Formdat + "\FormWindow12.dat", TextBox2.Text, False)
                Form1.BKTimer.Enabled = False
                ' As with ASTimer, the text is read as minutes: "10" gives 1000*60*10 = 600,000
                ' ms.
                Form1.BKTimer.Interval = 1000 * 60 * ComboBox1.Text
                Form1.BKTimer.Enabled = True
            Else
                ' Only the marker is removed, and File.Delete does nothing when the file is
                ' absent; FormWindow11 and FormWindow12 remain, but Load skips them without the
                ' marker.
                Form1.BKTimer.Enabled = False
                System.IO.File.Delete(Formdat + "\FormWindow10.dat")
            End If
            If CheckBox8.Checked = True Then
                System.IO.File.Create(Formdat + "\FormWindow13.dat").Close()
            Else
                If IO.File.Exists(Formdat + "\FormWindow13.dat") = True Then
                    IO.File.Delete(Formdat + "\FormWindow13.dat")
                End If
            End If


            Form1.ToolStripStatusLabel1.Text = "編集中"
            Me.Cursor = Cursors.Default
            Me.Close()
        Catch ex As Exception
            ' A failure, such as a settings file that cannot be written, stops the save partway
            ' through; settings handled before it stay applied and written. The error box tells
            ' of it: OK leaves the dialog open, Cancel closes it and exits the whole application.
            Form1.ToolStripStatusLabel1.Text = "編集中"
            Me.Cursor = Cursors.Default
            Dim msg As System.Windows.Forms.DialogResult
            msg = System.Windows.Forms.MessageBox.Show(ex.Message _
            , "エラー" _
            , System.Windows.Forms.MessageBoxButtons.OKCancel _
            , System.Windows.Forms.MessageBoxIcon.Error)
            If msg = System.Windows.Forms.DialogResult.Cancel Then
                Me.Close()
                Application.Exit()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Opens the menu whose two items pick a folder or a file for TextBox1, placed at the mouse
    ''' pointer in screen coordinates.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ContextMenuStrip1.Show(Cursor.Position) '表示する
        Catch ex As Exception
            ' This catch pattern is shared by every handler below and behaves like the one in
            ' Button4's catch.
            Dim msg As System.Windows.Forms.DialogResult
            msg = System.Windows.Forms.MessageBox.Show(ex.Message _
            , "エラー" _
            , System.Windows.Forms.MessageBoxButtons.OKCancel _
            , System.Windows.Forms.MessageBoxIcon.Error)
            If msg = System.Windows.Forms.DialogResult.Cancel Then
                Me.Close()
                Application.Exit()
            End If
        End Try
    End Sub

    Private Sub フォルダを選択OToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles フォルダを選択OToolStripMenuItem.Click
        Try
            'フォルダを選択するダイアログを表示する
            FolderBrowserDialog1.Description = "フォルダを選択"
            ' No new-folder button here, unlike Button2's picker for TextBox2.
            FolderBrowserDialog1.ShowNewFolderButton = False
            Dim result As DialogResult = FolderBrowserDialog1.ShowDialog()

            'ボタンがクリックされなかったときは、何もしない
            If (result = DialogResult.OK) Then
                TextBox1.Text = FolderBrowserDialog1.SelectedPath
            End If
        Catch ex As Exception
            Dim msg As System.Windows.Forms.DialogResult
            msg = System.Windows.Forms.MessageBox.Show(ex.Message _
            , "エラー" _
            , System.Windows.Forms.MessageBoxButtons.OKCancel _
            , System.Windows.Forms.MessageBoxIcon.Error)
            If msg = System.Windows.Forms.DialogResult.Cancel Then
                Me.Close()
                Application.Exit()
            End If
        End Try
    End Sub

    Private Sub ファイルを選択FToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ファイルを選択FToolStripMenuItem.Click
        Try
            With OpenFileDialog1
                .Title = "ファイルの選択"
                ' Only an existing file can be confirmed, and RestoreDirectory puts the current
                ' directory back after the dialog closes.
                .CheckFileExists = True
                .RestoreDirectory = True
            End With

            Dim result As DialogResult = OpenFileDialog1.ShowDialog()
            If (result = DialogResult.OK) Then
                TextBox1.Text = OpenFileDialog1.FileName
            End If
        Catch ex As Exception
            Dim msg As System.Windows.Forms.DialogResult
            msg = System.Windows.Forms.MessageBox.Show(ex.Message _
            , "エラー" _
            , System.Windows.Forms.MessageBoxButtons.OKCancel _
            , System.Windows.Forms.MessageBoxIcon.Error)
            If msg = System.Windows.Forms.DialogResult.Cancel Then
                Me.Close()
                Application.Exit()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Enables the CheckBox5 controls together with Button2, their folder picker; Load relies on
    ''' this event when it checks the box.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        Try
            If CheckBox5.Checked = True Then
                Label1.Enabled = True
                Label2.Enabled = True
                ComboBox1.Enabled = True
                TextBox2.Enabled = True
                Button2.Enabled = True
            Else
                Label1.Enabled = False
                Label2.Enabled = False
                ComboBox1.Enabled = False
                TextBox2.Enabled = False
                Button2.Enabled = False
            End If
        Catch ex As Exception
            Dim msg As System.Windows.Forms.DialogResult
            msg = System.Windows.Forms.MessageBox.Show(ex.Message _
            , "エラー" _
            , System.Windows.Forms.MessageBoxButtons.OKCancel _
            , System.Windows.Forms.MessageBoxIcon.Error)
            If msg = System.Windows.Forms.DialogResult.Cancel Then
                Me.Close()
                Application.Exit()
            End If
        End Try
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            ' The help file is opened through the shell's association for .chm files; a missing
            ' file gives a plain message instead of an exception.
            If IO.File.Exists(Formdat & "\HyperTextEditor_Help.chm") = True Then
                System.Diagnostics.Process.Start(Formdat & "\HyperTextEditor_Help.chm")
            Else
                MsgBox("HyperTextEditor_Help.chm" + "が見つかりません。")
            End If
        Catch ex As Exception
            Dim msg As System.Windows.Forms.DialogResult
            msg = System.Windows.Forms.MessageBox.Show(ex.Message _
            , "エラー" _
            , System.Windows.Forms.MessageBoxButtons.OKCancel _
            , System.Windows.Forms.MessageBoxIcon.Error)
            If msg = System.Windows.Forms.DialogResult.Cancel Then
                Me.Close()
                Application.Exit()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Enables the interval box only while the timer option is on; this is also raised from Load
    ''' when it checks the box.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        Try
            If CheckBox6.Checked = True Then
                Label3.Enabled = True
                ComboBox2.Enabled = True
            Else
                Label3.Enabled = False
                ComboBox2.Enabled = False
            End If
        Catch ex As Exception
            Dim msg As System.Windows.Forms.DialogResult
            msg = System.Windows.Forms.MessageBox.Show(ex.Message _
            , "エラー" _
            , System.Windows.Forms.MessageBoxButtons.OKCancel _
            , System.Windows.Forms.MessageBoxIcon.Error)
            If msg = System.Windows.Forms.DialogResult.Cancel Then
                Me.Close()
                Application.Exit()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Picks the folder that Button4 stores in FormWindow12; unlike the TextBox1 picker, new
    ''' folders can be created here.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            'フォルダを選択するダイアログを表示する
            FolderBrowserDialog1.Description = "フォルダを選択"
            FolderBrowserDialog1.ShowNewFolderButton = True
            Dim result As DialogResult = FolderBrowserDialog1.ShowDialog()

            'ボタンがクリックされなかったときは、何もしない
            If (result = DialogResult.OK) Then
                TextBox2.Text = FolderBrowserDialog1.SelectedPath
            End If
        Catch ex As Exception
            Dim msg As System.Windows.Forms.DialogResult
            msg = System.Windows.Forms.MessageBox.Show(ex.Message _
            , "エラー" _
            , System.Windows.Forms.MessageBoxButtons.OKCancel _
            , System.Windows.Forms.MessageBoxIcon.Error)
            If msg = System.Windows.Forms.DialogResult.Cancel Then
                Me.Close()
                Application.Exit()
            End If
        End Try
    End Sub
End Class

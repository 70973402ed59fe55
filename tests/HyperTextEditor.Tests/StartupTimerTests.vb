Imports System.IO

''' <summary>Options applied at start, autosave, backup, clock and character count.</summary>
Public Class StartupTimerTests
    ''' <summary>
    ''' Disposes the running window and asks My.Forms for Form1 again; because the default instance
    ''' is disposed, a new window is built and reads the settings files at start.
    ''' </summary>
    Private Shared Function Restart(ByVal f As HyperTextEditor.Form1) As HyperTextEditor.Form1
        f.Dispose()
        Dim g = HyperTextEditor.My.MyProject.Forms.Form1
        g.Show()
        Return g
    End Function

    <Fact>
    Sub OptionsWrittenByDialog3AreAppliedAtStart()
        ' The folder is created first so that the path given to the dialog exists.
        Dim backup = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "HyperTextEditorBackup")).FullName
        UI.Run(Sub(f)
                   Dim d = HyperTextEditor.My.MyProject.Forms.Dialog3
                   d.Show()
                   d.CheckBox1.Checked = True
                   ' A settings file in use by another program: the error box tells of it, the dialog stays.
                   Using inUse As New FileStream(UI.FormWindow(1), FileMode.Create, FileAccess.Write, FileShare.None)
                       Dim seen = UI.Answer(DialogResult.OK)
                       d.Button4.PerformClick()
                       ' Exactly one message must be shown, and its text names the blocked file.
                       Assert.Contains("FormWindow1.dat", Assert.Single(seen))
                   End Using
                   Assert.True(d.Visible)
                   d.CheckBox2.Checked = True
                   d.CheckBox3.Checked = False
                   d.CheckBox7.Checked = True
                   d.TextBox3.Text = "署名です"
                   d.CheckBox6.Checked = True
                   d.ComboBox2.Text = "3"
                   d.CheckBox5.Checked = True
                   d.ComboBox1.Text = "2"
                   d.TextBox2.Text = backup
                   d.CheckBox8.Checked = True
                   d.Button4.PerformClick()
                   ' The autosave value "3" is read as minutes, 3 × 60 × 1000 = 180000 ms, and it
                   ' applies to the running window at once.
                   Assert.Equal(3 * 60 * 1000, f.ASTimer.Interval)
                   ' The other options show only after a restart, which reads the files written by
                   ' the dialog.
                   Dim g = Restart(f)
                   ' Each check matches an option set above; the backup value "2" becomes 2 × 60 ×
                   ' 1000 = 120000 ms.
                   Assert.Equal(0.5, g.Opacity)
                   Assert.True(g.TopMost And g.常に手前に表示RToolStripMenuItem.Checked)
                   Assert.Equal(ToolStripRenderMode.System, g.MenuStrip1.RenderMode)
                   Assert.Equal(ToolStripRenderMode.System, g.ContextMenuStrip2.RenderMode)
                   Assert.Equal("署名です", g.TextBox1.Text)
                   Assert.True(g.ASTimer.Enabled And g.BKTimer.Enabled)
                   Assert.Equal(3 * 60 * 1000, g.ASTimer.Interval)
                   Assert.Equal(2 * 60 * 1000, g.BKTimer.Interval)
                   Assert.Equal(ImeMode.On, g.TextBox1.ImeMode)
               End Sub)
    End Sub

    <Fact>
    Sub WithoutOptionsTheDefaultsStayAndTheTimersAreOff()
        UI.Run(Sub(f)
                   ' No settings files exist here because each Run deletes them, so opacity stays
                   ' full, the toolbar keeps the manager renderer and both timers are off.
                   Assert.Equal(1.0, f.Opacity)
                   Assert.Equal(ToolStripRenderMode.ManagerRenderMode, f.ToolStrip1.RenderMode)
                   Assert.False(f.ASTimer.Enabled Or f.BKTimer.Enabled)
               End Sub)
    End Sub

    <Fact>
    Sub MissingIntervalOrBackupFolderLeavesItsTimerOffWithoutError()
        UI.Run(Sub(f)
                   ' Two settings files are left empty and one holds "1"; the restart must start
                   ' no timer and show no error box.
                   File.WriteAllText(UI.FormWindow(8), "")
                   File.WriteAllText(UI.FormWindow(10), "")
                   File.WriteAllText(UI.FormWindow(11), "1")
                   Dim seen = UI.Answer(DialogResult.OK)
                   Dim g = Restart(f)
                   Assert.Empty(seen)
                   Assert.False(g.ASTimer.Enabled Or g.BKTimer.Enabled)
               End Sub)
    End Sub

    <Fact>
    Sub AutosaveSavesTheNamedChangedDocument()
        Dim file = Path.Combine(Path.GetTempPath(), "autosave.txt")
        UI.Run(Sub(f)
                   f.TextBox1.Text = "自動"
                   f.SaveFile(file)
                   f.TextBox1.AppendText("保存")
                   ' A 100 ms interval makes autosave tick soon, and WaitFor pumps messages so the
                   ' form timer can fire on this thread.
                   f.ASTimer.Interval = 100
                   f.ASTimer.Enabled = True
                   UI.WaitFor(Function() IO.File.ReadAllText(file) = "自動保存")
                   Assert.Equal("自動保存", IO.File.ReadAllText(file))
               End Sub)
    End Sub

    <Fact>
    Sub BackupWritesTheTextIntoTheBackupFolder()
        Dim backup = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "HyperTextEditorBackup")).FullName
        ' The backup is named after the untitled document, so an old one is deleted first and the
        ' file's existence then proves this run wrote it.
        File.Delete(Path.Combine(backup, "無題"))
        UI.Run(Sub(f)
                   ' The folder file is written after start, so the test expects the folder to be
                   ' read when the timer fires.
                   File.WriteAllText(UI.FormWindow(12), backup)
                   f.TextBox1.Text = "控え"
                   f.BKTimer.Interval = 100
                   f.BKTimer.Enabled = True
                   UI.WaitFor(Function() File.Exists(Path.Combine(backup, "無題")))
                   Assert.Equal("控え", File.ReadAllText(Path.Combine(backup, "無題")))
               End Sub)
    End Sub

    <Fact>
    Sub ClockAndCharacterCountAreShown()
        UI.Run(Sub(f)
                   f.TextBox1.Text = "五文字です"
                   ' The test expects Timer2 to refresh the clock and the count; a short interval
                   ' lets WaitFor see both labels change.
                   f.Timer2.Interval = 100
                   UI.WaitFor(Function() f.ToolStripStatusLabel3.Text <> "00:00:00" And f.ToolStripStatusLabel7.Text <> "0文字")
                   Assert.Matches("^\d\d:\d\d:\d\d$", f.ToolStripStatusLabel3.Text)
                   ' The count is in characters, so the five characters of "五文字です" give 5.
                   Assert.Equal("5文字", f.ToolStripStatusLabel7.Text)
               End Sub)
    End Sub

    <Fact>
    Sub HalfTransparentWhileInactive()
        UI.Run(Sub(f)
                   ' The file is written empty, so the test expects its presence alone to turn
                   ' this on.
                   File.WriteAllText(UI.FormWindow(4), "")
                   ' OnDeactivate and OnActivated are protected on Form, so reflection calls them
                   ' to raise the events without moving focus.
                   Dim raise = Sub(name As String) GetType(Form).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {EventArgs.Empty})
                   raise("OnDeactivate")
                   Assert.Equal(0.5, f.Opacity)
                   raise("OnActivated")
                   Assert.Equal(1.0, f.Opacity)
               End Sub)
    End Sub
End Class

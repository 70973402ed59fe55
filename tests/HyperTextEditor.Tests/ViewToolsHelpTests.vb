Imports System.IO

''' <summary>View, Tools, Format and Help jobs.</summary>
Public Class ViewToolsHelpTests
    <Fact>
    Sub ToolbarAndStatusBarAreHiddenAndShown()
        UI.Run(Sub(f)
                   ' Each item toggles its bar, so two rounds of clicks hide both bars and then
                   ' show them again.
                   f.ツールバーTToolStripMenuItem.PerformClick()
                   f.ステータスバーSToolStripMenuItem.PerformClick()
                   Assert.False(f.ToolStrip1.Visible Or f.StatusStrip1.Visible)
                   f.ツールバーTToolStripMenuItem.PerformClick()
                   f.ステータスバーSToolStripMenuItem.PerformClick()
                   Assert.True(f.ToolStrip1.Visible And f.StatusStrip1.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub NewWindowStartsTheProgramWithoutError()
        UI.Run(Sub(f)
                   ' The new-window item is expected to start the program without any message box.
                   Dim seen = UI.Answer(DialogResult.OK)
                   f.新しいウィンドウWToolStripMenuItem.PerformClick()
                   Application.DoEvents()
                   Assert.Empty(seen)
               End Sub)
    End Sub

    <Fact>
    Sub AlwaysOnTopFollowsItsCheck()
        UI.Run(Sub(f)
                   ' Each click flips the item's check, and TopMost follows it.
                   f.常に手前に表示RToolStripMenuItem.PerformClick()
                   Assert.True(f.TopMost)
                   f.常に手前に表示RToolStripMenuItem.PerformClick()
                   Assert.False(f.TopMost)
               End Sub)
    End Sub

    <Fact>
    Sub FullScreenAndBack()
        UI.Run(Sub(f)
                   ' The toolbar button enters full screen: no border, and the window covers the
                   ' primary screen.
                   f.ToolStripButton14.PerformClick()
                   ' Mono reports a maximized window as Normal: its bounds tell.
                   UI.WaitFor(Function() f.Bounds = Screen.PrimaryScreen.Bounds)
                   Assert.Equal(FormBorderStyle.None, f.FormBorderStyle)
                   Assert.Equal(Screen.PrimaryScreen.Bounds, f.Bounds)
                   ' The menu item leaves full screen and restores the sizable border and the
                   ' normal state.
                   f.全画面表示UToolStripMenuItem.PerformClick()
                   Assert.Equal(FormBorderStyle.Sizable, f.FormBorderStyle)
                   Assert.Equal(FormWindowState.Normal, f.WindowState)
               End Sub)
    End Sub

    <Fact>
    Sub ZoomInOutAndBack()
        UI.Run(Sub(f)
                   ' ToolStripMenuItem9 zooms from 1.0 to 1.1, 拡大 to 1.2, 縮小 back to 1.1, and
                   ' ToolStripMenuItem6 resets to 1.0; the checks use three decimal places because
                   ' 0.1 steps are not exact in floating point.
                   f.ToolStripMenuItem9.PerformClick()
                   f.拡大ToolStripMenuItem.PerformClick()
                   Assert.Equal(1.2F, f.TextBox1.ZoomFactor, 3)
                   f.縮小ToolStripMenuItem.PerformClick()
                   Assert.Equal(1.1F, f.TextBox1.ZoomFactor, 3)
                   f.ToolStripMenuItem6.PerformClick()
                   Assert.Equal(1.0F, f.TextBox1.ZoomFactor, 3)
               End Sub)
    End Sub

    <Fact>
    Sub MinimizeAndCalendar()
        UI.Run(Sub(f)
                   f.カレンダーKToolStripMenuItem.PerformClick()
                   ' The calendar is shown modeless, since the click returns while it is still
                   ' visible.
                   Assert.True(HyperTextEditor.My.MyProject.Forms.Dialog4.Visible)
                   f.最小化NToolStripMenuItem.PerformClick()
                   ' Minimizing goes through the window system, so WaitFor pumps messages until
                   ' the state shows.
                   UI.WaitFor(Function() f.WindowState = FormWindowState.Minimized)
                   Assert.Equal(FormWindowState.Minimized, f.WindowState)
               End Sub)
    End Sub

    <Fact>
    Sub ExternalFileOpensTheSetPathOrPointsToTheOptions()
        UI.Run(Sub(f)
                   Dim seen = UI.Answer(DialogResult.OK)
                   f.外部ツール起動AToolStripMenuItem.PerformClick()
                   Assert.Equal({"外部ファイルが設定されていません。オプションで設定してください。"}, seen)
                   ' Any path in FormWindow5.dat counts as set, so the second item must add no
                   ' message.
                   File.WriteAllText(UI.FormWindow(5), "/bin/true")
                   f.外部ファイルを開くToolStripMenuItem.PerformClick()
                   Application.DoEvents()
                   Assert.Single(seen)
                   Dim program = Path.Combine(Path.GetTempPath(), "HyperTextEditorExternal.sh")
                   File.Delete(program & ".ran")
                   ' A script that touches a marker file proves the third entry point starts the
                   ' set program; WaitFor allows the process to run on its own.
                   File.WriteAllText(program, "#!/bin/sh" & vbLf & "touch " & program & ".ran" & vbLf)
                   ' chmod makes the script executable so it can be started directly.
                   Process.Start("chmod", "+x " & program).WaitForExit()
                   File.WriteAllText(UI.FormWindow(5), program)
                   f.ToolStripSplitButton4.PerformButtonClick()
                   UI.WaitFor(Function() File.Exists(program & ".ran"))
                   Assert.True(File.Exists(program & ".ran"))
               End Sub)
    End Sub

    <Fact>
    Sub DateAndTimePropertiesStartTheSettingsProgram()
        UI.Run(Sub(f)
                   Dim seen = UI.Answer(DialogResult.OK)
                   ' The test checks only that no error box appears; the started program is not
                   ' inspected.
                   f.日付と時刻のプロパティDToolStripMenuItem.PerformClick()
                   Application.DoEvents()
                   Assert.Empty(seen)
               End Sub)
    End Sub

    <Fact>
    Sub SignatureIsInsertedAtTheCaretOrMissing()
        UI.Run(Sub(f)
                   Dim seen = UI.Answer(DialogResult.OK)
                   ' The toolbar button and the menu item share one behaviour: without the
                   ' signature file they show the message, and with it they insert its text at the
                   ' caret.
                   f.ToolStripButton10.PerformClick()
                   Assert.Equal({"署名が設定されていません。オプションで設定してください。"}, seen)
                   ' The signature is read from FormWindow6.dat when it is inserted, not only at
                   ' start.
                   File.WriteAllText(UI.FormWindow(6), "山田太郎")
                   f.TextBox1.Text = "()"
                   f.TextBox1.Select(1, 0)
                   f.署名の挿入UToolStripMenuItem.PerformClick()
                   Assert.Equal("(山田太郎)", f.TextBox1.Text)
               End Sub)
    End Sub

    <Fact>
    Sub OptionsShowDialog3AndCancelDiscards()
        UI.Run(Sub(f)
                   Dim seen As New List(Of String)
                   ' Dialog3 is modal, so a timer on this thread finds it, records its caption,
                   ' signature and CheckBox2 state, changes them and then cancels.
                   Dim cancel As New System.Windows.Forms.Timer With {.Interval = 50}
                   AddHandler cancel.Tick, Sub()
                                               Dim d = Application.OpenForms.OfType(Of HyperTextEditor.Dialog3).FirstOrDefault(Function(w) w.Visible)
                                               If d Is Nothing Then Return
                                               seen.Add(d.Text & d.TextBox3.Text & d.CheckBox2.Checked)
                                               d.TextBox3.Text = "取り消す署名"
                                               d.CheckBox2.Checked = True
                                               d.DialogResult = DialogResult.Cancel
                                           End Sub
                   cancel.Start()
                   ' The two options items are opened in turn, and the second must again show the
                   ' saved values, which shows the cancelled edits were thrown away.
                   f.オプションOToolStripMenuItem1.PerformClick()
                   f.オプションOToolStripMenuItem.PerformClick()
                   cancel.Dispose()
                   ' Expected for both openings: the caption, an empty signature and False.
                   Dim shown = HyperTextEditor.My.MyProject.Forms.Dialog3.Text & "False"
                   Assert.Equal({shown, shown}, seen)
               End Sub)
    End Sub

    <Fact>
    Sub WordWrapAndRightToLeftFollowTheirChecks()
        UI.Run(Sub(f)
                   ' Word wrap starts on, so one click turns it off.
                   f.右端で折り返すWToolStripMenuItem.PerformClick()
                   Assert.False(f.TextBox1.WordWrap)
                   ' The two right-to-left items stay in step: clicking either one sets the
                   ' other's check and the text direction.
                   f.ToolStripMenuItem4.PerformClick()
                   Assert.True(f.右から左に読むRToolStripMenuItem.Checked)
                   Assert.Equal(RightToLeft.Yes, f.TextBox1.RightToLeft)
                   f.右から左に読むRToolStripMenuItem.PerformClick()
                   Assert.False(f.ToolStripMenuItem4.Checked)
                   Assert.Equal(RightToLeft.No, f.TextBox1.RightToLeft)
               End Sub)
    End Sub

    <Fact>
    Sub FontDialogSetsTheEditorFont()
        UI.Run(Sub(f)
                   Dim seen = UI.Answer(DialogResult.OK)
                   f.フォントの設定FToolStripMenuItem.PerformClick()
                   Assert.Single(seen)
                   ' OK on the font dialog applies its font to the editor.
                   Assert.Equal(f.FontDialog1.Font, f.TextBox1.Font)
               End Sub)
    End Sub

    <Fact>
    Sub ToolbarMenuLocksTheToolbar()
        UI.Run(Sub(f)
                   ' The toolbar's right-click menu is ContextMenuStrip2, which holds the lock
                   ' item.
                   Assert.Same(f.ContextMenuStrip2, f.ToolStrip1.ContextMenuStrip)
                   f.ツールバーを固定するTToolStripMenuItem.PerformClick()
                   ' The grip starts hidden: the first click shows it and the second hides it
                   ' again.
                   Assert.Equal(ToolStripGripStyle.Visible, f.ToolStrip1.GripStyle)
                   f.ツールバーを固定するTToolStripMenuItem.PerformClick()
                   Assert.Equal(ToolStripGripStyle.Hidden, f.ToolStrip1.GripStyle)
               End Sub)
    End Sub

    <Fact>
    Sub HelpSaysWhenTheHelpFileIsMissing()
        Dim help = Path.Combine(UI.Formdat, "HyperTextEditor_Help.chm")
        ' The help file is moved aside and put back in Finally, so a failing test still leaves it
        ' in place for the others.
        File.Move(help, help & ".away")
        Try
            UI.Run(Sub(f)
                       Dim seen = UI.Answer(DialogResult.OK)
                       ' With the file gone, the help button must report it as missing.
                       f.ToolStripButton15.PerformClick()
                       Assert.Equal({"HyperTextEditor_Help.chmが見つかりません。"}, seen)
                   End Sub)
        Finally
            File.Move(help & ".away", help)
        End Try
    End Sub

    <Fact>
    Sub ReadmeOpensInTheEditor()
        UI.Run(Sub(f)
                   ' Readme.txt opens in the editor like any file, and the window is named after
                   ' it.
                   f.Readmetxtを開くRToolStripMenuItem.PerformClick()
                   Assert.StartsWith("HyperTextEditor", f.TextBox1.Text)
                   Assert.Equal("HyperTextEditor - [Readme.txt]", f.Text)
               End Sub)
    End Sub

    <Fact>
    Sub VersionShowsTheNameAndVersion()
        UI.Run(Sub(f)
                   Dim seen = UI.Answer(DialogResult.OK)
                   f.バージョン情報AToolStripMenuItem.PerformClick()
                   ' The version shown must be the program assembly's version.
                   Assert.Equal({"HyperTextEditor バージョン " & GetType(HyperTextEditor.Form1).Assembly.GetName().Version.ToString()}, seen)
               End Sub)
    End Sub
End Class

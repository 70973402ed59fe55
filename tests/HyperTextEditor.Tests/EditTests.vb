''' <summary>Edit jobs: undo/redo, clipboard, clear, select, conversions, date, find and replace.</summary>
Public Class EditTests
    <Fact>
    Sub UndoAndRedoAreEnabledExactlyWhileTheEditorCan()
        UI.Run(Sub(f)
                   ' Before any edit, the undo items in both menus and the toolbar button must all
                   ' be off; Or fails the assertion if any one is on.
                   Assert.False(f.元に戻すUToolStripMenuItem1.Enabled Or f.ToolStripButton8.Enabled Or f.元に戻すUToolStripMenuItem.Enabled)
                   Assert.False(f.やり直しRToolStripMenuItem.Enabled Or f.ToolStripButton12.Enabled)
                   ' Replacing the empty selection stands in for typing, and the test expects it
                   ' to count as an undoable edit.
                   f.TextBox1.SelectedText = "abc"
                   Assert.True(f.元に戻すUToolStripMenuItem1.Enabled And f.ToolStripButton8.Enabled And f.元に戻すUToolStripMenuItem.Enabled)
                   ' Undo goes through the toolbar button and redo through the menu, so both paths
                   ' are expected to share one undo state.
                   f.ToolStripButton8.PerformClick()
                   Assert.Equal("", f.TextBox1.Text)
                   Assert.True(f.やり直しRToolStripMenuItem.Enabled And f.ToolStripButton12.Enabled)
                   f.やり直しRToolStripMenuItem.PerformClick()
                   Assert.Equal("abc", f.TextBox1.Text)
                   ' Once the only redo is used, the redo button must turn off again.
                   Assert.False(f.ToolStripButton12.Enabled)
               End Sub)
    End Sub

    <Fact>
    Sub CutCopyPasteAndDeleteWorkOnTheSelection()
        UI.Run(Sub(f)
                   f.TextBox1.Text = "abcdef"
                   f.TextBox1.Select(2, 2)
                   ' Cutting the two characters at index 2 takes "cd" out of "abcdef", leaving
                   ' "abef" with "cd" on the clipboard.
                   f.ToolStripMenuItem1.PerformClick()
                   Assert.Equal("abef", f.TextBox1.Text)
                   f.TextBox1.Select(4, 0)
                   ' Pasting at offset 4, the end, appends the cut "cd".
                   f.ToolStripButton7.PerformClick()
                   Assert.Equal("abefcd", f.TextBox1.Text)
                   f.TextBox1.Select(0, 2)
                   f.コピーCToolStripMenuItem.PerformClick()
                   f.TextBox1.Select(6, 0)
                   ' "ab" was copied, and pasting it at offset 6, the end, gives "abefcdab".
                   f.ToolStripMenuItem3.PerformClick()
                   Assert.Equal("abefcdab", f.TextBox1.Text)
                   f.TextBox1.Select(0, 4)
                   ' Deleting the selection from 0 to 4 leaves "cdab".
                   f.削除DToolStripMenuItem.PerformClick()
                   Assert.Equal("cdab", f.TextBox1.Text)
               End Sub)
    End Sub

    <Fact>
    Sub ClearAllIsEnabledWhileThereIsText()
        UI.Run(Sub(f)
                   ' The clear-all item is expected to be enabled exactly while the text is not
                   ' empty, both after typing and after clearing.
                   Assert.False(f.全てクリアAToolStripMenuItem.Enabled)
                   f.TextBox1.Text = "文"
                   Assert.True(f.全てクリアAToolStripMenuItem.Enabled)
                   f.全てクリアAToolStripMenuItem.PerformClick()
                   Assert.Equal("", f.TextBox1.Text)
                   Assert.False(f.全てクリアAToolStripMenuItem.Enabled)
               End Sub)
    End Sub

    <Fact>
    Sub SelectAllSelectsTheWholeText()
        UI.Run(Sub(f)
                   f.TextBox1.Text = "全部選ぶ"
                   f.すべて選択AToolStripMenuItem.PerformClick()
                   Assert.Equal("全部選ぶ", f.TextBox1.SelectedText)
               End Sub)
    End Sub

    <Fact>
    Sub EachConversionChangesTheSelection()
        UI.Run(Sub(f)
                   ' Each tuple holds the menu item, the input and the expected output; the
                   ' numbered items cover the opposite ways: upper case, full width and hiragana.
                   Dim cases = {Tuple.Create(f.英語の小文字AToolStripMenuItem, "ABC漢字", "abc漢字"),
                                Tuple.Create(f.ToolStripMenuItem12, "abc", "ABC"),
                                Tuple.Create(f.半角CToolStripMenuItem, "ＡＢ１カナ", "AB1ｶﾅ"),
                                Tuple.Create(f.ToolStripMenuItem14, "AB1ｶﾅ", "ＡＢ１カナ"),
                                Tuple.Create(f.カタカナEToolStripMenuItem, "ひらがな", "ヒラガナ"),
                                Tuple.Create(f.ToolStripMenuItem16, "カタカナ", "かたかな")}
                   For Each c In cases
                       ' The brackets check that only the selection changes, because "[" and "]"
                       ' must stay as they are.
                       f.TextBox1.Text = "[" & c.Item2 & "]"
                       ' The selection starts after "[" at index 1 and spans the input, so for
                       ' "ひらがな" it covers indexes 1 to 4.
                       f.TextBox1.Select(1, c.Item2.Length)
                       c.Item1.PerformClick()
                       Assert.Equal("[" & c.Item3 & "]", f.TextBox1.Text)
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub DateAndTimeIsInsertedAtTheCaret()
        UI.Run(Sub(f)
                   f.TextBox1.Text = "<>"
                   f.TextBox1.Select(1, 0)
                   f.ToolStripButton11.PerformClick()
                   ' Only the date is fixed from the test clock; the time fields match any two
                   ' digits because seconds pass between the click and the check.
                   Assert.Matches("^<" & DateTime.Now.ToString("yyyy/MM/dd") & " \d\d:\d\d:\d\d>$", f.TextBox1.Text)
               End Sub)
    End Sub

    <Fact>
    Sub ReplaceOpensDialog7WhichDisablesReplaceWhileOpen()
        UI.Run(Sub(f)
                   f.置換EToolStripMenuItem.PerformClick()
                   Dim d = HyperTextEditor.My.MyProject.Forms.Dialog7
                   Assert.True(d.Visible)
                   ' While Dialog7 is open the replace item is expected to be off, and closing the
                   ' dialog must turn it on again.
                   Assert.False(f.置換EToolStripMenuItem.Enabled)
                   d.Close()
                   Assert.True(f.置換EToolStripMenuItem.Enabled)
               End Sub)
    End Sub

    <Fact>
    Sub Dialog7FindsAndReplacesWithAndWithoutTheCaseBox()
        UI.Run(Sub(f)
                   f.ToolStripButton13.PerformClick()
                   Dim d = HyperTextEditor.My.MyProject.Forms.Dialog7
                   f.TextBox1.Text = "aAa"
                   d.TextBox1.Text = "A"
                   ' With the case box checked, a search for "A" in "aAa" must skip the a at 0 and
                   ' select index 1.
                   d.CheckBox1.Checked = True
                   d.Button1.PerformClick()
                   Assert.Equal(1, f.TextBox1.SelectionStart)
                   d.TextBox1.Text = "a"
                   d.TextBox2.Text = "b"
                   ' Replacing with case kept turns both lowercase a into b and leaves the A,
                   ' giving "bAb".
                   d.Button2.PerformClick()
                   Assert.Equal("bAb", f.TextBox1.Text)
                   d.CheckBox1.Checked = False
                   f.TextBox1.Text = "aAa"
                   ' With the box unchecked the match ignores case, so every a or A in "aAa"
                   ' becomes b.
                   d.Button2.PerformClick()
                   Assert.Equal("bbb", f.TextBox1.Text)
                   ' "a" no longer occurs in "bbb", so the find must show the not-found box, which
                   ' the answerer records.
                   f.TextBox1.Select(0, 0)
                   Dim seen = UI.Answer(DialogResult.OK)
                   d.Button1.PerformClick()
                   Assert.Equal({"見つかりません。"}, seen)
               End Sub)
    End Sub

    <Fact>
    Sub MiniSearchFindsAfterTheSelectionOrSaysNotFound()
        UI.Run(Sub(f)
                   f.TextBox1.Text = "猫と犬と猫"
                   f.TextBox1.Select(0, 0)
                   Dim seen = UI.Answer(DialogResult.OK)
                   ' With an empty search box the search must do nothing: no message and no
                   ' selection.
                   f.検索FToolStripMenuItem1.PerformClick()
                   Assert.Empty(seen)
                   Assert.Equal(0, f.TextBox1.SelectionLength)
                   f.ToolStripTextBox1.Text = "猫"
                   ' The split button's own part searches from the caret at 0 and finds the first
                   ' 猫 at index 0.
                   f.ToolStripSplitButton1.PerformButtonClick()
                   Assert.Equal(0, f.TextBox1.SelectionStart)
                   f.検索FToolStripMenuItem1.PerformClick()
                   ' The menu item searches after the current selection, so the next 猫 in "猫と犬と猫"
                   ' is found at index 4.
                   Assert.Equal(4, f.TextBox1.SelectionStart)
                   Assert.Equal("猫", f.TextBox1.SelectedText)
                   ' There is no match past the last 猫, and the search does not wrap, so the
                   ' not-found box appears once.
                   f.検索FToolStripMenuItem1.PerformClick()
                   Assert.Equal({"見つかりません。"}, seen)
               End Sub)
    End Sub
End Class

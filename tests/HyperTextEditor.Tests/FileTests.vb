Imports System.IO

''' <summary>File jobs: open, save, save as, new, unsaved changes, exit, temp file.</summary>
Public Class FileTests
    ''' <summary>
    ''' Builds a path in a shared subfolder of the temp folder and creates the folder if needed;
    ''' later runs overwrite the files left there.
    ''' </summary>
    Private Shared Function TempPath(ByVal name As String) As String
        Dim dir = Path.Combine(Path.GetTempPath(), "HyperTextEditorTests")
        Directory.CreateDirectory(dir)
        Return Path.Combine(dir, name)
    End Function

    <Fact>
    Sub OpenReadsJapaneseTextAndNamesTheWindow()
        Dim file = TempPath("日本語.txt")
        ' The file is written as UTF-8 with CRLF, and the check below folds CRLF to LF so it holds
        ' whichever line ending the editor keeps.
        IO.File.WriteAllText(file, "こんにちは、世界" & vbCrLf & "二行目", Text.Encoding.UTF8)
        UI.Run(Sub(f)
                   f.OpenFile(file)
                   Assert.Equal("こんにちは、世界" & vbLf & "二行目", f.TextBox1.Text.Replace(vbCrLf, vbLf))
                   ' The title is expected to carry the file name alone, without its folder.
                   Assert.Equal("HyperTextEditor - [日本語.txt]", f.Text)
                   ' No prompt on New: the opened text counts as saved.
                   Dim seen = UI.Answer(DialogResult.Cancel)
                   f.新規作成NToolStripMenuItem.PerformClick()
                   Assert.Empty(seen)
               End Sub)
    End Sub

    <Fact>
    Sub SaveAsThenSaveWritesTheCurrentFile()
        Dim file = TempPath("save.txt")
        UI.Run(Sub(f)
                   f.TextBox1.Text = "保存テスト"
                   ' SaveFile acts as save-as: after it the window is named after the file, and a
                   ' plain save must write to that same file.
                   f.SaveFile(file)
                   Assert.Equal("HyperTextEditor - [save.txt]", f.Text)
                   f.TextBox1.AppendText("追加")
                   f.上書き保存SToolStripMenuItem.PerformClick()
                   ' Reading the file back as UTF-8 checks the whole text, the appended part
                   ' included.
                   Assert.Equal("保存テスト追加", IO.File.ReadAllText(file, Text.Encoding.UTF8))
               End Sub)
    End Sub

    <Fact>
    Sub SaveWhileUntitledGoesThroughSaveAs()
        UI.Run(Sub(f)
                   f.TextBox1.Text = "無題の文書"
                   ' Cancel answers the Save As dialog that a save with no file name must open, so
                   ' the title stays untitled.
                   Dim seen = UI.Answer(DialogResult.Cancel)
                   f.ToolStripButton3.PerformClick()
                   Assert.Equal({"Save As"}, seen)
                   Assert.Equal("HyperTextEditor - [無題]", f.Text)
               End Sub)
    End Sub

    <Fact>
    Sub NewEmptiesTheTextAndTheName()
        UI.Run(Sub(f)
                   f.TextBox1.Text = "x"
                   f.SaveFile(TempPath("new.txt"))
                   ' New after a save clears both the text and the remembered file name.
                   f.ToolStripButton1.PerformClick()
                   Assert.Equal("", f.TextBox1.Text)
                   Assert.Equal("HyperTextEditor - [無題]", f.Text)
               End Sub)
    End Sub

    <Fact>
    Sub UnsavedPromptYesSavesNoDiscardsCancelStops()
        Dim file = TempPath("prompt.txt")
        UI.Run(Sub(f)
                   f.TextBox1.Text = "一"
                   f.SaveFile(file)
                   f.TextBox1.AppendText("二")
                   ' Each Answer queues answers for the next prompts; this first list records the
                   ' prompt text, which names the file.
                   Dim seen = UI.Answer(DialogResult.Cancel)
                   f.新規作成NToolStripMenuItem.PerformClick()
                   Assert.Equal({"prompt.txt への変更を保存しますか?"}, seen)
                   ' Cancel leaves the edit in place.
                   Assert.Equal("一二", f.TextBox1.Text)
                   UI.Answer(DialogResult.Yes)
                   ' Yes first saves to the known file and then lets New clear the text.
                   f.新規作成NToolStripMenuItem.PerformClick()
                   Assert.Equal("一二", IO.File.ReadAllText(file))
                   Assert.Equal("", f.TextBox1.Text)
                   f.TextBox1.Text = "捨てる"
                   UI.Answer(DialogResult.No)
                   ' No drops the edit without saving.
                   f.新規作成NToolStripMenuItem.PerformClick()
                   Assert.Equal("", f.TextBox1.Text)
               End Sub)
    End Sub

    <Fact>
    Sub YesWithCancelledSaveAsCancelsTheAction()
        UI.Run(Sub(f)
                   f.TextBox1.Text = "未保存"
                   ' Yes answers the save prompt and Cancel answers the Save As dialog that an
                   ' untitled document needs; cancelling there must cancel New too, so the text
                   ' stays.
                   Dim seen = UI.Answer(DialogResult.Yes, DialogResult.Cancel)
                   f.新規作成NToolStripMenuItem.PerformClick()
                   Assert.Equal(2, seen.Count)
                   Assert.Equal("未保存", f.TextBox1.Text)
               End Sub)
    End Sub

    <Fact>
    Sub ExitAsksFirstAndClosesTheWindow()
        UI.Run(Sub(f)
                   f.TextBox1.Text = "閉じる前"
                   UI.Answer(DialogResult.Cancel)
                   ' Cancel on the prompt keeps the window open, while No closes it without
                   ' saving.
                   f.終了CToolStripMenuItem.PerformClick()
                   Assert.True(f.Visible)
                   UI.Answer(DialogResult.No)
                   f.終了CToolStripMenuItem.PerformClick()
                   Assert.False(f.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub TempFileSavedFromTheMenuIsPastedAtTheCaret()
        UI.Run(Sub(f)
                   f.TextBox1.Text = "一時"
                   ' The temp file is Temp.txt in the program folder; opening it inserts its text
                   ' at the caret instead of replacing the document.
                   f.一時ファイルに保存ToolStripMenuItem.PerformClick()
                   f.TextBox1.Text = "[]"
                   f.TextBox1.SelectionStart = 1
                   f.一時ファイルから開くCToolStripMenuItem1.PerformClick()
                   Assert.Equal("[一時]", f.TextBox1.Text)
                   ' With the file deleted, the other open item must report that it is missing.
                   IO.File.Delete(Path.Combine(UI.Formdat, "Temp.txt"))
                   Dim seen = UI.Answer(DialogResult.OK)
                   f.一時ファイルから開くCToolStripMenuItem.PerformClick()
                   Assert.Equal({"一時ファイルがありません。"}, seen)
               End Sub)
    End Sub
End Class

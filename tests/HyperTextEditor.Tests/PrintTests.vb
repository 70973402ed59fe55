Imports System.IO

''' <summary>PDF, print, page setup and print preview.</summary>
Public Class PrintTests
    ''' <summary>
    ''' Three short Japanese lines joined by LF, which fit on one page.
    ''' </summary>
    Private Shared ReadOnly Japanese As String = String.Join(vbLf, Enumerable.Range(1, 3).Select(Function(i) i & "行目の日本語テキスト"))

    <Fact>
    Sub PdfHoldsAPageWithTheText()
        Dim file = Path.Combine(Path.GetTempPath(), "HyperTextEditorTest.pdf")
        UI.Run(Sub(f)
                   f.TextBox1.Text = Japanese
                   ' WritePdf runs on the window thread, and the file is read only after Run
                   ' returns and every window is disposed.
                   f.WritePdf(file)
               End Sub)
        Dim reader As New iTextSharp.text.pdf.PdfReader(file)
        Assert.Equal(1, reader.NumberOfPages)
        ' Page content at least as long as the text is a rough sign that the text was drawn, not
        ' an exact match.
        Assert.True(reader.GetPageContent(1).Length >= Japanese.Length)
        reader.Close()
    End Sub

    <Fact>
    Sub LongTextPrintsOnSeveralPages()
        UI.Run(Sub(f)
                   f.TextBox1.Text = String.Join(vbLf, Enumerable.Range(1, 200).Select(Function(i) i & " 行目"))
                   Dim pages = 0
                   ' Counting PrintPage calls counts the printed pages, and 200 lines must need
                   ' two or more.
                   AddHandler f.PrintDocument1.PrintPage, Sub(s, e) pages += 1
                   Dim seen = UI.Answer(DialogResult.OK)
                   ' The one answered dialog is the print dialog, and OK starts printing.
                   f.ToolStripButton9.PerformClick()
                   Assert.Single(seen)
                   Assert.True(pages >= 2, pages & " pages")
                   ' With no file name the document is named with the untitled label.
                   Assert.Equal("無題", f.PrintDocument1.DocumentName)
               End Sub)
    End Sub

    <Fact>
    Sub PreviewRendersTheSamePages()
        UI.Run(Sub(f)
                   f.TextBox1.Text = Japanese
                   Dim pages = 0
                   ' The count is reset on BeginPrint so that only the latest rendering is counted
                   ' if the preview renders more than once.
                   AddHandler f.PrintDocument1.BeginPrint, Sub(s, e) pages = 0
                   AddHandler f.PrintDocument1.PrintPage, Sub(s, e) pages += 1
                   ' The answer waits 1.5 seconds so the preview has time to render before it is
                   ' closed.
                   Dim seen = UI.AnswerAfter(1500, DialogResult.OK)
                   f.印刷プレビューVToolStripMenuItem.PerformClick()
                   Assert.Single(seen)
                   Assert.Equal(1, pages)
               End Sub)
    End Sub

    <Fact>
    Sub PageSetupShowsItsDialog()
        UI.Run(Sub(f)
                   Dim seen = UI.Answer(DialogResult.Cancel)
                   f.ページ設定UToolStripMenuItem.PerformClick()
                   Assert.Single(seen)
               End Sub)
    End Sub
End Class

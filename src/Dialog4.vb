''' <summary>
''' A calendar window that appends the selected date to Form1's TextBox1, saves a picture of itself
''' to a file, and can stay above other windows. Its position and topmost choice are restored from
''' My.Settings in Load and written back in FormClosing, so the two handlers share the
''' CalendarLocation and CalendarTopMost settings. Every handler catches exceptions the same way: it
''' shows the message with OK and Cancel, where OK leaves the window open and Cancel closes it and
''' exits the application.
''' </summary>
Public Class Dialog4
    Private Sub 閉じるCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 閉じるCToolStripMenuItem.Click
        Try
            Me.Close()
        Catch ex As System.Exception
            Dim result As DialogResult = MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            If result = DialogResult.Cancel Then
                Me.Close()
                Application.Exit()
            End If
        End Try
    End Sub

    Private Sub 選択した日付を挿入AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 選択した日付を挿入AToolStripMenuItem.Click
        Try
            ' Only the start of the selection is used, so choosing a range inserts its first day.
            ' The parts are joined without zero padding as year/month/day, so the fifth of March
            ' yields ".../3/5". The text goes after the existing contents of the box, not at the
            ' caret.
            Form1.TextBox1.AppendText(MonthCalendar1.SelectionRange.Start.Year.ToString + "/" + MonthCalendar1.SelectionRange.Start.Month.ToString + "/" + MonthCalendar1.SelectionRange.Start.Day.ToString)
        Catch ex As System.Exception
            Dim result As DialogResult = MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            If result = DialogResult.Cancel Then
                Me.Close()
                Application.Exit()
            End If
        End Try
    End Sub

    Private Sub 画像として保存SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 画像として保存SToolStripMenuItem.Click
        Try
            '描画先とするImageオブジェクトを作成する
            Using canvas As New Bitmap(Me.Width, Me.Height)
                ' The bitmap uses the form's outer Width and Height, not its client size, so the
                ' border and title bar are captured along with the calendar.
                Me.DrawToBitmap(canvas, New Rectangle(0, 0, Me.Width, Me.Height))
                '保存する
                If Me.SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' Image.Save with only a file name does not pick the format from the chosen
                    ' extension, so it is picked here; any other extension is saved as PNG.
                    Select Case IO.Path.GetExtension(Me.SaveFileDialog1.FileName).ToLower()
                        Case ".jpg", ".jpeg"
                            canvas.Save(Me.SaveFileDialog1.FileName, Imaging.ImageFormat.Jpeg)
                        Case ".bmp"
                            canvas.Save(Me.SaveFileDialog1.FileName, Imaging.ImageFormat.Bmp)
                        Case Else
                            canvas.Save(Me.SaveFileDialog1.FileName)
                    End Select
                End If
            End Using
        Catch ex As System.Exception
            Dim result As DialogResult = MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            If result = DialogResult.Cancel Then
                Me.Close()
                Application.Exit()
            End If
        End Try
    End Sub

    Private Sub Dialog4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The menu check mark and TopMost are set in the same branch, so the menu item matches
            ' the window's state when it opens.
            Me.Location = My.Settings.CalendarLocation
            If My.Settings.CalendarTopMost = True Then
                Me.常に手前に表示RToolStripMenuItem.Checked = True
                Me.TopMost = True
            Else
                Me.常に手前に表示RToolStripMenuItem.Checked = False
                Me.TopMost = False
            End If
        Catch ex As System.Exception
            Dim result As DialogResult = MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            If result = DialogResult.Cancel Then
                Me.Close()
                Application.Exit()
            End If
        End Try
    End Sub

    Private Sub Dialog4_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Location and TopMost are copied into the settings on every close, so they come back
            ' the next time Load runs.
            My.Settings.CalendarLocation = Me.Location
            If Me.TopMost = True Then
                My.Settings.CalendarTopMost = True
            Else
                My.Settings.CalendarTopMost = False
            End If
        Catch ex As System.Exception
            Dim result As DialogResult = MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            If result = DialogResult.Cancel Then
                Me.Close()
                Application.Exit()
            End If
        End Try
    End Sub

    Private Sub 常に手前に表示RToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 常に手前に表示RToolStripMenuItem.Click
        Try
            ' TopMost follows the item's Checked value as it stands when this handler runs, which
            ' keeps the window in line with the menu's check mark.
            If Me.常に手前に表示RToolStripMenuItem.Checked = True Then
                Me.TopMost = True
            Else
                Me.TopMost = False
            End If
        Catch ex As System.Exception
            Dim result As DialogResult = MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            If result = DialogResult.Cancel Then
                Me.Close()
                Application.Exit()
            End If
        End Try
    End Sub
End Class

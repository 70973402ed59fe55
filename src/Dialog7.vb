''' <summary>
''' A find-and-replace dialog that works on the text of Form1.TextBox1, a RichTextBox. TextBox1
''' holds the search text, TextBox2 holds the replacement, and CheckBox1 turns case matching on.
''' Find-next and replace-next both search from the end of the editor's current selection and then
''' select the match, so the selection is the state carried from one click to the next. Load
''' disables Form1's replace menu item and FormClosed enables it again, so the item stays off while
''' this dialog is open. Every handler reports errors in a box whose Cancel button closes the dialog
''' and exits the application.
''' </summary>
Public Class Dialog7

    ''' <summary>
    ''' Folder of the running executable; Load uses it to locate the help file.
    ''' </summary>
    Private Formdat As String = System.IO.Path.GetDirectoryName(Application.ExecutablePath)


    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        'キャンセル

        Try
            Me.Close()
        Catch ex As Exception
            Dim msg As DialogResult
            ' OK leaves the dialog open, while Cancel closes it and ends the whole application;
            ' every handler below repeats this pattern.
            msg = MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            If msg = Windows.Forms.DialogResult.Cancel Then
                Me.Close()
                Application.Exit()
            End If
        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        '全て置換

        Try
            ' With CheckBox1 checked String.Replace matches case exactly; unchecked, the case is
            ' ignored, so "aAa" with "a" to "b" gives "bbb". An empty search string would throw,
            ' but this button stays disabled then.
            If Me.CheckBox1.Checked Then
                Form1.TextBox1.Text = Form1.TextBox1.Text.Replace(Me.TextBox1.Text, Me.TextBox2.Text)
            Else
                ' Regex.Escape makes characters such as "." or "(" in the search text match only
                ' themselves. The evaluator returns TextBox2 unchanged, so text like "$1" is
                ' inserted literally rather than read as a group reference.
                Form1.TextBox1.Text = System.Text.RegularExpressions.Regex.Replace(Form1.TextBox1.Text, System.Text.RegularExpressions.Regex.Escape(Me.TextBox1.Text), Function(m) Me.TextBox2.Text, System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            End If
        Catch ex As Exception
            Dim msg As DialogResult
            msg = MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            If msg = Windows.Forms.DialogResult.Cancel Then
                Me.Close()
                Application.Exit()
            End If
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        '次を検索

        Try
            ' Empty search text does nothing; TextBox1_TextChanged also keeps this button disabled
            ' in that case.
            If Me.TextBox1.Text = "" Then

            Else
                If Me.CheckBox1.Checked Then
                    Dim found As Integer

                    ' Searching starts after the current selection so a match that is already
                    ' selected is not found again. For example, a selection at 10 with length 3
                    ' makes the search start at 13.
                    Form1.TextBox1.SelectionStart += Form1.TextBox1.SelectionLength
                    Form1.TextBox1.SelectionLength = 0
                    ' Focus is needed so the selection made by Select is visible in the editor.
                    Form1.TextBox1.Focus()
                    ' Find returns the match index or -1. It searches from the start position to
                    ' the end and does not wrap, so after the last match the "not found" box
                    ' appears.
                    found = Form1.TextBox1.Find(Me.TextBox1.Text, Form1.TextBox1.SelectionStart, RichTextBoxFinds.MatchCase)

                    If found > -1 Then
                        Form1.TextBox1.Select(found, Me.TextBox1.Text.Length)
                    Else
                        MessageBox.Show("見つかりません。", "HyperTextEditor", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    End If

                Else
                    Dim found As Integer

                    Form1.TextBox1.SelectionStart += Form1.TextBox1.SelectionLength
                    Form1.TextBox1.SelectionLength = 0
                    Form1.TextBox1.Focus()
                    ' Without MatchCase the search ignores case, so "abc" also finds "ABC".
                    found = Form1.TextBox1.Find(Me.TextBox1.Text, Form1.TextBox1.SelectionStart, RichTextBoxFinds.None)

                    If found > -1 Then
                        Form1.TextBox1.Select(found, Me.TextBox1.Text.Length)
                    Else
                        MessageBox.Show("見つかりません。", "HyperTextEditor", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    End If
                End If

            End If
        Catch ex As Exception
            Dim msg As DialogResult
            msg = MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            If msg = Windows.Forms.DialogResult.Cancel Then
                Me.Close()
                Application.Exit()
            End If
        End Try

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            ' All three action buttons are enabled only while there is search text. This prevents
            ' Button2 from calling Replace with an empty search string.
            If Me.TextBox1.Text = "" Then
                Me.Button1.Enabled = False
                Me.Button3.Enabled = False
                Me.Button2.Enabled = False
            Else
                Me.Button1.Enabled = True
                Me.Button2.Enabled = True
                Me.Button3.Enabled = True
            End If

        Catch ex As Exception
            Dim msg As DialogResult
            msg = MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            If msg = Windows.Forms.DialogResult.Cancel Then
                Me.Close()
                Application.Exit()
            End If
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        '置換して次に
        Try
            If Me.TextBox1.Text = "" Then

            Else
                If Me.CheckBox1.Checked Then
                    Dim found As Integer

                    ' Replacement happens only when the selection is exactly the search text. The
                    ' first click with just a caret therefore only finds a match. After the
                    ' SelectedText assignment the caret sits after the inserted text with zero
                    ' length, so the next search starts right after the replacement.
                    If Form1.TextBox1.SelectedText = Me.TextBox1.Text Then
                        Form1.TextBox1.SelectedText = Me.TextBox2.Text
                    End If
                    Form1.TextBox1.SelectionStart += Form1.TextBox1.SelectionLength
                    Form1.TextBox1.SelectionLength = 0
                    Form1.TextBox1.Focus()
                    found = Form1.TextBox1.Find(Me.TextBox1.Text, Form1.TextBox1.SelectionStart, RichTextBoxFinds.MatchCase)


                    If found > -1 Then
                        Form1.TextBox1.Select(found, Me.TextBox1.Text.Length)
                    Else
                        MessageBox.Show("見つかりません。", "HyperTextEditor", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    End If

                Else
                    Dim found As Integer

                    ' The comparison ignores case, so a selected "ABC" counts as a match for the
                    ' search "abc".
                    If String.Compare(Form1.TextBox1.SelectedText, Me.TextBox1.Text, True) = 0 Then
                        Form1.TextBox1.SelectedText = Me.TextBox2.Text
                    End If
                    Form1.TextBox1.SelectionStart += Form1.TextBox1.SelectionLength
                    Form1.TextBox1.SelectionLength = 0
                    Form1.TextBox1.Focus()
                    found = Form1.TextBox1.Find(Me.TextBox1.Text, Form1.TextBox1.SelectionStart, RichTextBoxFinds.None)


                    If found > -1 Then
                        Form1.TextBox1.Select(found, Me.TextBox1.Text.Length)
                    Else
                        MessageBox.Show("見つかりません。", "HyperTextEditor", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    End If
                End If

            End If
        Catch ex As Exception
            Dim msg As DialogResult
            msg = MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            If msg = Windows.Forms.DialogResult.Cancel Then
                Me.Close()
                Application.Exit()
            End If
        End Try
    End Sub

    Private Sub Dialog7_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Enables the menu item again that Load disabled.
            Form1.置換EToolStripMenuItem.Enabled = True
        Catch ex As Exception
            Dim msg As DialogResult
            msg = MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            If msg = Windows.Forms.DialogResult.Cancel Then
                Me.Close()
                Application.Exit()
            End If

        End Try
    End Sub

    Private Sub Dialog7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Form1.置換EToolStripMenuItem.Enabled = False
            ' The help file is expected beside the executable, and HelpProvider1 opens it when
            ' help is requested from this dialog.
            HelpProvider1.HelpNamespace = Formdat & "\HyperTextEditor_Help.chm"
        Catch ex As Exception
            Dim msg As DialogResult
            msg = MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            If msg = Windows.Forms.DialogResult.Cancel Then
                Me.Close()
                Application.Exit()
            End If

        End Try
    End Sub
End Class

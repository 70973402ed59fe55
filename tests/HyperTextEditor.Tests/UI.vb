Imports System.Collections.Concurrent
Imports System.Threading

''' <summary>
''' Runs every test body on one thread with a fresh main window, and answers modal dialogs.
''' </summary>
Module UI
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Worker As Thread = StartWorker()
    Private ReadOnly Answering As New List(Of System.Windows.Forms.Timer)

    ''' <summary>The program's folder (Formdat): the runner sits beside the tests.</summary>
    Friend ReadOnly Formdat As String = IO.Path.GetDirectoryName(Application.ExecutablePath)

    ''' <summary>A settings file that Dialog3 writes beside the program.</summary>
    Function FormWindow(ByVal n As Integer) As String
        Return IO.Path.Combine(Formdat, "FormWindow" & n & ".dat")
    End Function

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each job In Work.GetConsumingEnumerable()
                                    job()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>
    ''' Shows the main form as the program does (My.Forms.Form1), runs the body on the window
    ''' thread, then disposes every window and removes the settings files the test left.
    ''' </summary>
    Sub Run(ByVal body As Action(Of HyperTextEditor.Form1))
        Dim err As Exception = Nothing
        Using done As New ManualResetEventSlim
            Work.Add(Sub()
                         Try
                             Dim f = HyperTextEditor.My.MyProject.Forms.Form1
                             f.Show()
                             Application.DoEvents()
                             body(f)
                         Catch ex As Exception
                             err = ex
                         Finally
                             Answering.ForEach(Sub(timer) timer.Dispose())
                             Answering.Clear()
                             For Each w In Application.OpenForms.Cast(Of Form).ToList()
                                 w.Dispose()
                             Next
                             For Each file In IO.Directory.GetFiles(Formdat, "FormWindow*.dat")
                                 IO.File.Delete(file)
                             Next
                         End Try
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        If err IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(err).Throw()
    End Sub

    ''' <summary>
    ''' Answers the next modal dialogs (message boxes and common dialogs) with the given results,
    ''' in order, once each has been shown for the given time. Returns what each showed: a message
    ''' box's text, else the dialog's caption. Call before the action that shows them.
    ''' </summary>
    Function AnswerAfter(ByVal milliseconds As Integer, ByVal ParamArray results() As DialogResult) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = milliseconds}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(w) w.Modal AndAlso w.Visible)
                                   If dialog Is Nothing Then Return
                                   Dim text = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                   seen.Add(If(text Is Nothing, dialog.Text, CStr(text.GetValue(dialog))))
                                   If seen.Count >= results.Length Then timer.Stop()
                                   dialog.DialogResult = results(seen.Count - 1)
                               End Sub
        timer.Start()
        Answering.Add(timer)
        Return seen
    End Function

    Function Answer(ByVal ParamArray results() As DialogResult) As List(Of String)
        Return AnswerAfter(50, results)
    End Function

    ''' <summary>Lets the window's timers and queued work run until the condition holds.</summary>
    Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim until = DateTime.Now.AddSeconds(5)
        Do Until condition() OrElse DateTime.Now > until
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub
End Module

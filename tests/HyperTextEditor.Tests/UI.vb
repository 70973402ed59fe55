Imports System.Collections.Concurrent
Imports System.Threading

''' <summary>
''' Runs every test body on one thread, where the main window lives, and answers message boxes.
''' </summary>
Module UI
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Worker As Thread = StartWorker()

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

    ''' <summary>Runs the body on the window thread with the main form shown.</summary>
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
                         End Try
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        If err IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(err).Throw()
    End Sub

    ''' <summary>
    ''' Answers the next message boxes with the given results, in order, and returns the texts they
    ''' showed. Call before the action that shows them.
    ''' </summary>
    Function Answer(ByVal ParamArray results() As DialogResult) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.GetType().Name.Contains("MessageBox") AndAlso f.Visible Then
                                           seen.Add(String.Join("|", (From c As Control In f.Controls Select c.Text).ToArray()) & "|" & f.Text)
                                           f.DialogResult = results(Math.Min(seen.Count, results.Length) - 1)
                                           If seen.Count >= results.Length Then timer.Stop()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Return seen
    End Function
End Module

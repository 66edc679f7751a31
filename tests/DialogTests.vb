''' <summary>
''' Each job runs as the program runs it, on an STA thread of its own; a dialog that does not close fails the test.
''' </summary>
Public Class DialogTests

    ''' <summary>
    ''' Runs the job on a new background STA thread and waits up to 30 seconds, so a stuck dialog
    ''' fails the test instead of hanging the run; any exception is carried back and rethrown here.
    ''' </summary>
    Private Shared Sub RunOnUiThread(ByVal job As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Threading.Thread(
            Sub()
                Try
                    job()
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        thread.IsBackground = True
        ' Windows Forms dialogs expect a single-threaded apartment, which Main gets from its
        ' STAThread attribute.
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        Assert.True(thread.Join(TimeSpan.FromSeconds(30)), "a dialog stayed open")
        ' Wrapping keeps the original exception as the inner one while failing the test on the
        ' calling thread.
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    <Fact>
    Public Sub ValueTableListsTheValuesAndOkClosesItWithCancel()
        RunOnUiThread(
            Sub()
                Using table As New Dialog1()
                    Dim values = CType(table.Controls("ListBox1"), ListBox).Items.Cast(Of String)()
                    Assert.Equal("Οι πιο κοινες αντιστασεις στο εμποριο", values.First())
                    Assert.Contains("1kohm   1/4W ", values)
                    ' Clicking Button1 once the table is shown ends its modal loop, and the test
                    ' expects that to report Cancel.
                    AddHandler table.Shown, Sub() CType(table.Controls("Button1"), Button).PerformClick()
                    Assert.Equal(DialogResult.Cancel, table.ShowDialog())
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub AboutBoxShowsThePictureAndCloses()
        RunOnUiThread(
            Sub()
                Using about As New AboutBox1()
                    Assert.Equal(New Drawing.Size(382, 246), about.BackgroundImage.Size)
                    Dim shown = False
                    AddHandler about.Shown,
                        Sub()
                            shown = True
                            about.Close()
                        End Sub
                    about.ShowDialog()
                    Assert.True(shown)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub StartShowsTheAboutBoxThenTheValueTable()
        Dim closed As New List(Of Form)
        RunOnUiThread(
            Sub()
                ' The timer ticks inside whichever modal loop is running, closing each form that
                ' opened since the last tick.
                Using closer As New Timer() With {.Interval = 200}
                    AddHandler closer.Tick,
                        Sub()
                            ' Except(closed) keeps a closing form from being closed twice, and
                            ' ToList copies OpenForms because Close changes it.
                            For Each form In Application.OpenForms.Cast(Of Form)().Except(closed).ToList()
                                closed.Add(form)
                                form.Close()
                            Next
                        End Sub
                    closer.Start()
                    ' Invoking the entry point runs Main itself, so closed records the order in
                    ' which Main opens forms.
                    GetType(Dialog1).Assembly.EntryPoint.Invoke(Nothing, Nothing)
                End Using
            End Sub)
        Assert.Equal({"AboutBox1", "Dialog1"}, closed.Select(Function(form) form.GetType().Name))
    End Sub
End Class

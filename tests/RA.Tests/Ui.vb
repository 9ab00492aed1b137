''' <summary>
''' Drives the program's forms the way a user would. Every window is shown from one thread, as in
''' the program, and modal windows are answered from timers.
''' </summary>
Friend Module Ui

    Private ReadOnly bodies As New Concurrent.BlockingCollection(Of Action)
    Private ReadOnly waiting As New List(Of Timer)
    Private handlerFailure As Exception

    ''' <summary>Runs body on the windows' thread, then drops its windows and the default instances.</summary>
    Sub OnUiThread(ByVal body As Action)
        Static worker As Threading.Thread = StartWorker()
        Dim failure As Exception = Nothing
        Dim done As New Threading.ManualResetEventSlim()
        bodies.Add(Sub()
                       Try
                           body()
                       Catch ex As Exception
                           failure = ex
                       Finally
                           failure = If(handlerFailure, failure)
                           handlerFailure = Nothing
                           waiting.ForEach(Sub(t) t.Dispose())
                           waiting.Clear()
                           For Each leftOpen As Form In Application.OpenForms.Cast(Of Form).ToList()
                               leftOpen.Dispose()
                           Next
                           RA.My.MyProject.Forms.About = Nothing
                           RA.My.MyProject.Forms.dlgNotPlus = Nothing
                           done.Set()
                       End Try
                   End Sub)
        Assert.True(done.Wait(60000), "the forms did not finish within a minute")
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Private Function StartWorker() As Threading.Thread
        Dim worker As New Threading.Thread(Sub()
                                               For Each body In bodies.GetConsumingEnumerable()
                                                   body()
                                               Next
                                           End Sub) With {.IsBackground = True}
        worker.SetApartmentState(Threading.ApartmentState.STA)
        worker.Start()
        Return worker
    End Function

    ''' <summary>
    ''' Runs handle on the first shown form that match accepts, once, while a modal loop runs. A
    ''' failing handle closes that form, so that the test goes on to report it.
    ''' </summary>
    Sub WhenOpen(ByVal match As Func(Of Form, Boolean), ByVal handle As Action(Of Form))
        Dim t As New Timer With {.Interval = 100}
        waiting.Add(t)
        AddHandler t.Tick, Sub()
                               Dim found = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Visible AndAlso match(f))
                               If found IsNot Nothing Then
                                   t.Dispose()
                                   Try
                                       handle(found)
                                   Catch ex As Exception
                                       handlerFailure = If(handlerFailure, ex)
                                       found.Close()
                                   End Try
                               End If
                           End Sub
        t.Start()
    End Sub

    Sub Press(ByVal form As Form, ByVal text As String)
        form.Controls.OfType(Of Button).First(Function(b) b.Text = text).PerformClick()
    End Sub

    ''' <summary>Types a path over the name that Mono's save dialog offers, then presses its Save.</summary>
    Sub ChooseFile(ByVal dialog As Form, ByVal offered As String, ByVal path As String)
        dialog.Controls.OfType(Of ComboBox).First(Function(c) c.Text = offered).Text = path
        Press(dialog, "Save")
    End Sub

    ''' <summary>Shows the main window as the program does, answering the reminder with OK.</summary>
    Function StartMainWindow() As RA.Form1
        WhenOpen(Function(f) TypeOf f Is RA.dlgNotPlus, Sub(f) CType(f, RA.dlgNotPlus).OK_Button.PerformClick())
        RA.My.MyProject.Forms.Form1.Show()
        Return RA.My.MyProject.Forms.Form1
    End Function

    ''' <summary>Types a machine name and presses System Info; returns the window that opens.</summary>
    Function SystemInfo(ByVal main As RA.Form1, ByVal machine As String) As RA.externalcommand
        main.txtMachine_MGT.Text = machine
        main.btSysteminfo.PerformClick()
        Return Application.OpenForms.OfType(Of RA.externalcommand).Single()
    End Function
End Module

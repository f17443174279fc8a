<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test on a thread of its own, which gets its own My.Forms.Form1, shown as the program
''' shows it, in a fresh working directory whose Skor.txt holds the given best score.
''' </summary>
Module Ui
    Sub Run(ByVal body As Action(Of Form1), Optional ByVal best As String = "0")
        Dim failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        IO.File.WriteAllText(IO.Path.Combine(folder, "Skor.txt"), best)
        Environment.CurrentDirectory = folder
        Dim thread As New Threading.Thread(
            Sub()
                Dim form = Game_Sheep_Barn.My.MyProject.Forms.Form1
                Try
                    form.Show()
                    Application.DoEvents()
                    body(form)
                Catch ex As Exception
                    failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                Finally
                    form.Dispose()
                End Try
            End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>Clicks a picture as a user does, through the Click handler its screen wires.</summary>
    Sub ClickPicture(ByVal picture As PictureBox)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(picture, {EventArgs.Empty})
    End Sub

    ''' <summary>Lets the form's timers run until the condition holds or the time is up.</summary>
    Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal milliseconds As Integer = 5000) As Boolean
        Dim watch = Diagnostics.Stopwatch.StartNew()
        Do Until condition() OrElse watch.ElapsedMilliseconds > milliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return condition()
    End Function

    ''' <summary>Clicks a button that opens a modal message, closes the message and returns its text.</summary>
    Function ClickThroughMessage(ByVal button As Button) As String
        Dim text As String = Nothing
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) TypeOf f IsNot Form1).ToList()
                    closer.Stop()
                    text = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dialog)
                    dialog.Close()
                Next
            End Sub
        closer.Start()
        button.PerformClick()
        closer.Dispose()
        Return text
    End Function

    ''' <summary>The screens of the form that a user can see.</summary>
    Function VisibleScreens(ByVal form As Form1) As Control()
        Return form.Controls.Cast(Of Control)().Where(Function(c) c.Visible).ToArray()
    End Function
End Module

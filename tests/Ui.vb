<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's default form instances (My.Forms) belong to the thread that uses them, so each
''' test runs on a thread of its own and starts with new forms, which it disposes at the end.
''' </summary>
Module Ui

    Sub OnUiThread(test As Action)
        Dim failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Dim thread As New Thread(Sub()
                                     Try
                                         test()
                                     Catch ex As Exception
                                         failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                                     Finally
                                         For Each form As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                             form.Dispose()
                                         Next
                                         Program.Forms.Form1.Dispose()
                                     End Try
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>Runs the form timers until the condition holds or the time is up.</summary>
    Function WaitFor(condition As Func(Of Boolean), milliseconds As Integer) As Boolean
        Dim clock = Stopwatch.StartNew()
        Do Until condition()
            If clock.ElapsedMilliseconds > milliseconds Then Return False
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Return True
    End Function
End Module

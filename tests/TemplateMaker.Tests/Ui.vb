Imports System.Threading

''' <summary>
''' Runs each test on its own STA thread, as the program runs its forms, and pumps messages
''' while a form shows or a modal dialog waits for its answer.
''' </summary>
Friend Module Ui
    Sub OnUiThread(body As Action)
        Dim failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    body()
                                Catch ex As Exception
                                    failure = ex
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        If Not t.Join(TimeSpan.FromMinutes(1)) Then Throw New TimeoutException("The form did not finish.")
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Pumps messages until the condition holds; False after ten seconds.</summary>
    Function PumpUntil(condition As Func(Of Boolean)) As Boolean
        Dim limit = Date.Now.AddSeconds(10)
        Do Until condition()
            If Date.Now > limit Then Return False
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
        Return True
    End Function

    ''' <summary>Starts a timer that runs the answer once the condition holds, e.g. inside a modal dialog's loop.</summary>
    Sub AnswerWhen(condition As Func(Of Boolean), answer As Action)
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   If Not condition() Then Exit Sub
                                   timer.Stop()
                                   answer()
                               End Sub
        timer.Start()
    End Sub
End Module

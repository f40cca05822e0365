Imports System.Threading

' The forms share the program's module variables, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on its own STA thread, as the program runs its forms, with its own default
''' form instances, and pumps messages while a form shows or a modal dialog waits for its answer.
''' </summary>
Friend Module Ui
    Sub OnUiThread(body As Action)
        Dim failure As Exception = Nothing
        ' An exception in an event handler that the message loop catches fails the test too.
        Dim caught As ThreadExceptionEventHandler = Sub(sender, e) If failure Is Nothing Then failure = e.Exception
        Dim t As New Thread(Sub()
                                AddHandler Application.ThreadException, caught
                                Try
                                    body()
                                Catch ex As Exception
                                    If failure Is Nothing Then failure = ex
                                Finally
                                    RemoveHandler Application.ThreadException, caught
                                    For Each shown In Application.OpenForms.Cast(Of Form)().ToList()
                                        shown.Dispose()
                                    Next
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

    ''' <summary>
    ''' Starts a timer that runs the answer once the condition holds, or after ten seconds, e.g.
    ''' inside a modal dialog's loop.
    ''' </summary>
    Sub AnswerWhen(condition As Func(Of Boolean), answer As Action)
        Dim limit = Date.Now.AddSeconds(10)
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   If Not condition() AndAlso Date.Now < limit Then Exit Sub
                                   timer.Stop()
                                   answer()
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' Answers the next dialog of Windows Forms' own (colour, save or message box) with its button
    ''' of that text, after the optional step.
    ''' </summary>
    Sub AnswerDialog(buttonText As String, Optional before As Action(Of Form) = Nothing)
        Dim dialog As Func(Of Form) = Function() Application.OpenForms.Cast(Of Form)().LastOrDefault(
            Function(f) f.Visible AndAlso f.GetType().Assembly Is GetType(Form).Assembly)
        AnswerWhen(Function() dialog() IsNot Nothing,
                   Sub()
                       If before IsNot Nothing Then before(dialog())
                       dialog().Controls.OfType(Of Button)().First(Function(b) b.Text = buttonText).PerformClick()
                   End Sub)
    End Sub

    ''' <summary>Shows the main window and clicks a template button; waits until the loading window has closed.</summary>
    Sub OpenTemplate(pick As Func(Of F_メイン, Button))
        Program.Forms.F_メイン.Show()
        pick(Program.Forms.F_メイン).PerformClick()
        Assert.True(PumpUntil(Function() Not Application.OpenForms.OfType(Of F_読み込み中)().Any()))
    End Sub

    ''' <summary>Clicks 作成前確認 and closes the preview once it has drawn; the preview form stays to be read.</summary>
    Function Preview(button As Button) As F_作成前確認
        Dim shown = Program.Forms.F_作成前確認
        AnswerWhen(Function() shown.Pict_画像.Image IsNot Nothing, Sub() shown.Close())
        button.PerformClick()
        Return shown
    End Function

    ''' <summary>True where the line colour (red unless named) is drawn at or next to the point.</summary>
    Function LineAt(image As Image, x As Integer, y As Integer, Optional lineColour As Color = Nothing) As Boolean
        If lineColour = Nothing Then lineColour = Color.Red
        Dim bmp = CType(image, Bitmap)
        For dx = -1 To 1
            For dy = -1 To 1
                If bmp.GetPixel(x + dx, y + dy).ToArgb() = lineColour.ToArgb() Then Return True
            Next
        Next
        Return False
    End Function
    ''' <summary>Raises the control's KeyDown as a key press does.</summary>
    Sub PressKey(box As Control, key As Keys)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(box, {New KeyEventArgs(key)})
    End Sub
End Module

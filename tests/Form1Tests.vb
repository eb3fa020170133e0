''' <summary>
''' Starts the real program through its Main on one dedicated STA thread and checks two things: that
''' every setting shows in its control, and that a radio choice and typed text are still stored
''' after the window closes. A queue feeds actions to that thread, and OnProgramThread wraps each
''' one in a task. RunProgram polls for the first visible form, runs the test body on the form's
''' thread, closes the form and then waits for Main to return.
''' </summary>
Public Class Form1Tests

    ' My.Application is one per thread, and My.MySettings.Default hooks the Shutdown of the first thread that reads it,
    ' so every start of the program and every read of My.Settings runs on this one thread, as in the program.
    Private Shared ReadOnly work As New BlockingCollection(Of Action)

    Shared Sub New()
        Dim thread As New Thread(Sub()
                                     ' Nothing ever completes the collection, so this loop blocks
                                     ' waiting for work for the life of the process, and being a
                                     ' background thread it does not keep the process alive.
                                     For Each item As Action In work.GetConsumingEnumerable()
                                         item()
                                     Next
                                 End Sub) With {.IsBackground = True}
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
    End Sub

    Private Shared Function OnProgramThread(action As Action) As Task
        Dim done As New TaskCompletionSource(Of Object)
        work.Add(Sub()
                     Try
                         action()
                         done.SetResult(Nothing)
                     Catch ex As Exception
                         done.SetException(ex)
                     End Try
                 End Sub)
        Return done.Task
    End Function

    ' Starts the program at its own Main, hands its main window to whileShown on the window's thread, then closes the window.
    Private Shared Sub RunProgram(whileShown As Action(Of Form))
        Dim main As Task = OnProgramThread(Sub() My.MyApplication.Main(New String() {}))
        Dim form As Form = Nothing
        ' Main blocks while its window runs, hence the 50 ms polling; if Main returns first, form
        ' stays Nothing and the assertion fails.
        Do Until main.Wait(50)
            If Application.OpenForms.Count > 0 AndAlso Application.OpenForms(0).Visible Then
                form = Application.OpenForms(0)
                Exit Do
            End If
        Loop
        Assert.NotNull(form)
        ' Invoke runs the body on the thread that owns the controls, and the Finally closes the
        ' window even when an assertion throws, so Main can return.
        form.Invoke(Sub()
                        Try
                            whileShown(form)
                        Finally
                            form.Close()
                        End Try
                    End Sub)
        main.Wait()
    End Sub

    <Fact>
    Public Sub StartShowsEverySettingInItsControl()
        RunProgram(Sub(form)
                       Assert.Equal(33, My.MySettings.Default.Properties.Count)
                       For Each setting As SettingsProperty In My.MySettings.Default.Properties
                           Dim control As Control = form.Controls.Find(setting.Name, True).Single()
                           Dim shown As Object = If(TypeOf control Is RadioButton, CObj(DirectCast(control, RadioButton).Checked), control.Text)
                           Assert.Equal(My.MySettings.Default(setting.Name), shown)
                       Next
                   End Sub)
    End Sub

    <Fact>
    Public Sub ClosingTheWindowSavesTheChoiceAndTheText()
        Dim firstGroup() As String = {"RadioButton1", "RadioButton2", "RadioButton3"}
        Dim text As String = Guid.NewGuid().ToString()
        Dim picked As String = Nothing
        RunProgram(Sub(form)
                       ' Taking the first unchecked button guarantees the click changes the stored
                       ' choice whatever an earlier run saved.
                       Dim button As RadioButton = firstGroup.Select(Function(name) DirectCast(form.Controls.Find(name, True).Single(), RadioButton)).First(Function(b) Not b.Checked)
                       picked = button.Name
                       button.PerformClick()
                       form.Controls.Find("RichTextBox1", True).Single().Text = text
                   End Sub)
        Dim saved() As Boolean = Nothing
        Dim savedText As String = Nothing
        OnProgramThread(Sub()
                            ' Reload reads the stored values again, so the checks see what closing
                            ' saved rather than values still in memory.
                            My.Settings.Reload()
                            saved = firstGroup.Select(Function(name) CBool(My.Settings(name))).ToArray()
                            savedText = My.Settings.RichTextBox1
                        End Sub).Wait()
        ' Only the picked button may be True, so with RadioButton2 picked the expected array is
        ' False, True, False.
        Assert.Equal(firstGroup.Select(Function(name) name = picked), saved)
        Assert.Equal(text, savedText)
    End Sub
End Class

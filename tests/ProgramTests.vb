Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Tests drive the real program by calling its entry point and feeding it steps through a Windows
''' Forms timer, which ticks on the same thread's message loop. Each tick runs one step. After the
''' last step, or after a failure, ticks close the topmost open form until the entry point returns.
''' Any captured failure is then rethrown.
''' </summary>
Public Class ProgramTests

    ' Runs the program's own start; a timer takes one step per tick, then closes the open forms, which ends the run.
    Private Shared Sub RunProgram(ParamArray steps As Action())
        ' Exceptions raised inside Tick cannot reach the test, so the first one is kept here and
        ' the remaining steps are skipped.
        Dim failure As Exception = Nothing
        Dim index = 0
        Using timer As New Timer With {.Interval = 300}
            AddHandler timer.Tick,
                Sub()
                    Try
                        If failure Is Nothing AndAlso index < steps.Length Then
                            index += 1
                            steps(index - 1)()
                        Else
                            Application.OpenForms(Application.OpenForms.Count - 1).Close()
                        End If
                    Catch ex As Exception
                        failure = ex
                    End Try
                End Sub
            timer.Start()
            ' Invoke blocks while the program's message loop runs, and the timer keeps ticking on
            ' that loop.
            GetType(Form2).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        End Using
        ' Rethrows with the original stack trace so the assertion failure is reported as the
        ' test's own.
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Private Shared Function Menu() As Form
        Return Application.OpenForms("form1")
    End Function

    <Fact>
    Public Sub StartShowsTheCustomerGuiMenu()
        RunProgram(Sub()
                       Assert.True(Menu().Visible)
                       Assert.Equal("Customer GUI", Menu().Text)
                       Assert.Equal("Menu Item (Choose 1)", Menu().Controls("Label1").Text)
                       Assert.Equal(8, Menu().Controls.OfType(Of Button)().Count())
                   End Sub)
    End Sub

    <Fact>
    Public Sub ChoosingAMenuItemHidesTheMenuUntilForm2Closes()
        Dim steps As New List(Of Action)
        For Each name In {"Button1", "Button2", "Button3"}
            ' BeginInvoke queues the click so this tick returns before the click runs.
            steps.Add(Sub() Menu().BeginInvoke(New MethodInvoker(AddressOf CType(Menu().Controls(name), Button).PerformClick)))
            steps.Add(Sub()
                          Dim dialog = Application.OpenForms.OfType(Of Form2)().Single()
                          Assert.True(dialog.Visible, name)
                          Assert.False(Menu().Visible, name)
                          dialog.Close()
                      End Sub)
            ' Checked one tick after the Close call, so the menu has had time to show again.
            steps.Add(Sub() Assert.True(Menu().Visible, name))
        Next
        RunProgram(steps.ToArray())
    End Sub

End Class

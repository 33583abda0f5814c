Imports System.Windows.Forms
Imports Xunit

Public Class ProgramTests

    ' Runs the program's own start; a timer takes one step per tick, then closes the open forms, which ends the run.
    Private Shared Sub RunProgram(ParamArray steps As Action())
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
            GetType(Form2).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        End Using
        If failure IsNot Nothing Then Throw failure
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

End Class

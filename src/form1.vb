''' <summary>
''' Each of the three buttons hides this form, shows the default Form2 instance modally, and makes
''' this form visible again once that dialog returns.
''' </summary>
Public Class form1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Hide before ShowDialog, which blocks until the default Form2 instance closes.
        Me.Visible = False
        Form2.ShowDialog()
        ' Runs only after ShowDialog returns, so this form comes back however the dialog was
        ' ended.
        Me.Visible = True

    End Sub

    ''' <summary>
    ''' Same sequence as Button1_Click; each handler keeps its own copy, so a change must be made in
    ''' all three.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Visible = False
        Form2.ShowDialog()
        Me.Visible = True

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Visible = False
        Form2.ShowDialog()
        Me.Visible = True

    End Sub
End Class

''' <summary>
''' Closes this form when Button1 is clicked, by calling Close on itself.
''' </summary>
Public Class CloseButtonForm

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class

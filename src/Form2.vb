Public Class Form2

    ''' <summary>
    ''' Form1, the main form, is only hidden; closing it with this form ends the application.
    ''' </summary>
    Private Sub Form2_FormClosed(sender As Object, e As EventArgs) Handles Me.FormClosed
        Form1.Close()
    End Sub

End Class

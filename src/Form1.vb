''' <summary>
''' Shows a "Wrong" message box for each of the first three buttons, while the fourth opens Form2
''' and hides this form.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MsgBox("Wrong")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        MsgBox("Wrong")
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        MsgBox("Wrong")
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Form2.Show()
        ' Hiding keeps this form loaded rather than closing it, so it can be shown again later.
        Me.Hide()
    End Sub

End Class

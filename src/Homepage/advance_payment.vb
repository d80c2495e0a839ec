Namespace Homepage
''' <summary>
''' Button1 opens EmployeeSearchForm over this form; the picture box returns to HomeMenuForm by
''' hiding this form.
''' </summary>
Public Class advance_payment
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        EmployeeSearchForm.Show()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        HomeMenuForm.Show()
        Me.Hide()
    End Sub
End Class
End Namespace

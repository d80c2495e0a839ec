Namespace Homepage
''' <summary>
''' The picture box returns to HomeMenuForm, hiding rather than closing this form.
''' </summary>
Public Class newtimework
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        HomeMenuForm.Show()
        Me.Hide()
    End Sub
End Class
End Namespace

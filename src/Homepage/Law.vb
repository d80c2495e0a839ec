Namespace Homepage
''' <summary>
''' Button1 opens LawSearchForm beside this form; the picture box shows HomeMenuForm and hides this
''' form rather than closing it.
''' </summary>
Public Class Law
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        LawSearchForm.Show()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        HomeMenuForm.Show()
        Me.Hide()
    End Sub
End Class
End Namespace

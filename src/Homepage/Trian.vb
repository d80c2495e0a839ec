Namespace Homepage
''' <summary>
''' Button1 opens TrainingSearchForm, whose row double-click fills eno, ename and epanak here and
''' then closes. Button2 opens addem. The picture box shows HomeMenuForm and hides this form instead
''' of closing it.
''' </summary>
Public Class Trian
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TrainingSearchForm.Show()
    End Sub

    ''' <summary>
    ''' The training costs: institution, place, restaurant and narrator.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        addem.Show()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        HomeMenuForm.Show()
        Me.Hide()
    End Sub
End Class
End Namespace

' Menu screen for moving to other screens: each button shows one target form through its default
' instance, then hides this form rather than closing it.
Namespace Homepage
Public Class DTbase
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Hiding instead of closing keeps this form's instance and control state, so a later Show
        ' brings back the same window.
        HomeMenuForm.Show()
        Me.Hide()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Employee.Show()
        Me.Hide()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Institution.Show()
        Me.Hide()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Place.Show()
        Me.Hide()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Food.Show()
        Me.Hide()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Narretor.Show()
        Me.Hide()
    End Sub

End Class
End Namespace

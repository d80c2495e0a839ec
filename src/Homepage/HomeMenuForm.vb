' Works as a menu that sends the user to one of nine other forms: each of the buttons one to nine
' shows its form and then hides this one. The menu stays loaded but invisible while that form is
' open. No handler here shows the menu again. The tenth button asks for confirmation before ending
' the program.
Namespace Homepage
Public Class HomeMenuForm

    Private Sub HomeMenuForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        DTbase.Show()
        ' Hide rather than Close keeps this form's instance and control state alive, so another
        ' form can show it again unchanged.
        Me.Hide()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        newtimework.Show()
        Me.Hide()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Leavee.Show()
        Me.Hide()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        advance_payment.Show()
        Me.Hide()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        salary.Show()
        Me.Hide()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Trian.Show()
        Me.Hide()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Law.Show()
        Me.Hide()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Health.Show()
        Me.Hide()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        frmPreview.Show()
        Me.Hide()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' Only Yes ends the program. End stops the process at once, so FormClosing handlers on
        ' other open forms never run.
        If MsgBox("ต้องการปิดโปรแกรมใช่หรือไม่", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            End
        End If
    End Sub
End Class
End Namespace

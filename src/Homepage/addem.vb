Namespace Homepage
''' <summary>
''' Each of the four buttons opens one picker: InstitutionSearchForm, PlaceSearchForm,
''' FoodSearchForm or NarratorSearchForm. None of them hides this form, so it stays up while the
''' pickers fill its name and price boxes.
''' </summary>
Public Class addem
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        InstitutionSearchForm.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        PlaceSearchForm.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        FoodSearchForm.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        NarratorSearchForm.Show()
    End Sub
End Class
End Namespace

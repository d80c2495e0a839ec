' Searches the Foods_Train table as the user types and shows the matches in a grid.
' Double-clicking a row copies that row's twelve columns into the Food form's controls and then
' closes this form. The command and reader are shared across keystrokes, and connectdatabase runs
' at load, before any search can happen.
Imports System.Data.OleDb

Namespace Homepage
Public Class RestaurantSearchForm
    Dim dr As OleDbDataReader
    Dim cmd As New OleDbCommand
    Dim gSQL As String
    Private Sub RestaurantSearchForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        connectdatabase()
    End Sub

    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
        Dim dt As New DataTable
        gSQL = "select * from Foods_Train where Food_name Like ?"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Parameters.Clear()
            ' The text is wrapped in % wildcards and passed as a positional parameter, so typing
            ' "ric" matches any Food_name containing it, and an empty box matches every non-null
            ' name.
            .Parameters.AddWithValue("@Food_name", "%" & txtSearch.Text & "%")
            .Connection = DatabaseModule.Connection
            dr = .ExecuteReader
            ' When nothing matches, the grid is bound to the empty table.
            If dr.HasRows Then
                dt.Load(dr)
                FoodGrid.DataSource = dt
            Else
                FoodGrid.DataSource = dt
            End If
            ' The reader must be closed so the connection is free for the next keystroke's query.
            dr.Close()
        End With
    End Sub

    Private Sub FoodGrid_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles FoodGrid.CellMouseDoubleClick
        ' Header clicks report row index -1 and are ignored. Cells 0 to 11 rely on the column
        ' order returned by select *.
        If e.RowIndex >= 0 Then
            Food.foodNo.Text = FoodGrid.Rows(e.RowIndex).Cells(0).Value
            Food.foodname.Text = FoodGrid.Rows(e.RowIndex).Cells(1).Value
            Food.cboTR.SelectedValue = FoodGrid.Rows(e.RowIndex).Cells(2).Value
            Food.cboTF.SelectedValue = FoodGrid.Rows(e.RowIndex).Cells(3).Value
            Food.foodprice.Text = FoodGrid.Rows(e.RowIndex).Cells(4).Value
            Food.foodCT.Text = FoodGrid.Rows(e.RowIndex).Cells(5).Value
            Food.foodamper.Text = FoodGrid.Rows(e.RowIndex).Cells(6).Value
            Food.foodad.Text = FoodGrid.Rows(e.RowIndex).Cells(7).Value
            Food.foodtel.Text = FoodGrid.Rows(e.RowIndex).Cells(8).Value
            Food.foodemail.Text = FoodGrid.Rows(e.RowIndex).Cells(9).Value
            Food.foodcont.Text = FoodGrid.Rows(e.RowIndex).Cells(10).Value
            Food.foodcontt.Text = FoodGrid.Rows(e.RowIndex).Cells(11).Value
            Me.Close()
        End If
    End Sub
End Class
End Namespace

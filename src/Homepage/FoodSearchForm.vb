' Lets the user pick a food entry from the Foods_Train table. On load every row is shown in
' FoodGrid, each keystroke in txtSearch re-queries by Food_name, and a double-click copies the
' chosen row's name and price into addem before closing the form. The single cmd and dr fields are
' reused by every query, so each query closes its reader before the next one can run.
Imports System.Data.OleDb
Namespace Homepage
Public Class FoodSearchForm
    Dim dr As OleDbDataReader
    Dim cmd As New OleDbCommand
    Dim gSQL As String
    Private Sub FoodSearchForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' connectdatabase runs before any query uses DatabaseModule.Connection; SetGrid at this
        ' point only acts if the grid already has rows.
        Call connectdatabase()
        Call SetGrid()
        Call Showdata()
    End Sub
    Private Sub SetGrid()
        ' Column formatting is skipped while the grid has no rows, such as before any table is
        ' bound.
        If FoodGrid.RowCount > 0 Then

            FoodGrid.Columns(0).HeaderText = ""
            FoodGrid.Columns(1).HeaderText = ""
            FoodGrid.Columns(1).Width = 150
            FoodGrid.Columns(2).HeaderText = ""
            FoodGrid.Columns(3).HeaderText = ""
            FoodGrid.Columns(3).Width = 120
            FoodGrid.Columns(4).HeaderText = ""
            FoodGrid.Columns(5).HeaderText = ""
            FoodGrid.Columns(6).HeaderText = ""
            FoodGrid.Columns(7).HeaderText = ""
        End If
    End Sub
    Private Sub Showdata()
        Dim dt As New DataTable
        gSQL = "Select Food_ID,Food_name,TypeF_ID,TypeR_ID,Food_price,Food_country,Food_amper,Food_address,Food_tel,Food_email,Food_contact,Food_CTstatus  " & vbCrLf & "From Foods_Train"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = DatabaseModule.Connection
            dr = .ExecuteReader
            ' With no rows the grid keeps whatever it already showed.
            If dr.HasRows Then
                dt.Load(dr)
                FoodGrid.DataSource = dt
                Call SetGrid()
            End If
            dr.Close()
        End With
    End Sub

    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
        Dim dt As New DataTable
        gSQL = "Select Food_ID,Food_name,TypeF_ID,TypeR_ID,Food_price,Food_country,Food_amper,Food_address,Food_tel,Food_email,Food_contact,Food_CTstatus  " & vbCrLf & "From Foods_Train  Where Food_name Like ?"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            ' The command is shared, so old parameters are cleared on every keystroke; OleDb binds
            ' the ? placeholder by position, and the % wrapping gives a substring match, e.g.
            ' typing rice searches %rice%.
            .Parameters.Clear()
            .Parameters.AddWithValue("@search", "%" & txtSearch.Text & "%")
            .Connection = DatabaseModule.Connection
            dr = .ExecuteReader
            If dr.HasRows Then
                dt.Load(dr)
                FoodGrid.DataSource = dt
                Call SetGrid()
            Else
                FoodGrid.DataSource = dt
            End If
            dr.Close()
        End With
    End Sub

    Private Sub FoodGrid_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles FoodGrid.CellMouseDoubleClick
        ' Header clicks give RowIndex -1 and are ignored; by SELECT order, cell 1 is Food_name and
        ' cell 4 is Food_price.
        If e.RowIndex >= 0 Then
            addem.TextBox8.Text = FoodGrid.Rows(e.RowIndex).Cells(1).Value
            addem.TextBox3.Text = FoodGrid.Rows(e.RowIndex).Cells(4).Value
            Me.Close()
        End If

    End Sub
End Class
End Namespace

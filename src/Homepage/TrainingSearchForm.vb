' Lets the user pick an employee from a grid. On load the grid shows every Employeee row, typing
' in the search box re-queries by name substring, and double-clicking a row copies its three cells
' into Trian's text boxes and closes the form. Every query reuses one command and one reader
' field, so each reader is closed before the next query runs.
Imports System.Data.OleDb
Namespace Homepage
Public Class TrainingSearchForm
    Dim dr As OleDbDataReader
    Dim cmd As New OleDbCommand
    Dim gSQL As String

    Private Sub TrainingSearchForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        connectdatabase()
        SetGrid()
        Showdata()
    End Sub
    Private Sub SetGrid()

        ' Columns exist only once a table is bound, so Load's first call does nothing.
        If dgvem.RowCount > 0 Then

            dgvem.Columns(0).HeaderText = "รหัสพนักงาน"

            dgvem.Columns(1).HeaderText = "ชื่อพนักงาน"
            dgvem.Columns(1).Width = 170

            dgvem.Columns(2).HeaderText = "แผนก"
            dgvem.Columns(2).Width = 120

        End If
    End Sub
    Private Sub Showdata()

        Dim dt As New DataTable()
        gSQL = "Select Employee_ID,Employee_name,TypeEm_ID From Employeee"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = Connection
            dr = .ExecuteReader
            If dr.HasRows Then
                dt.Load(dr)
                dgvem.DataSource = dt
                SetGrid()
            End If
            dr.Close()
        End With
    End Sub

    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
        Dim dt As New DataTable()
        gSQL = "Select Employee_ID,Employee_name,TypeEm_ID From Employeee Where Employee_name  Like ?"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            ' Removes the parameter added on the previous keystroke, so cmd holds at most one.
            .Parameters.Clear()
            ' Wrapping the text in % matches it anywhere in the name: "an" becomes "%an%", and an
            ' empty box matches every name.
            .Parameters.AddWithValue("?", "%" & txtSearch.Text & "%")
            .Connection = Connection
            dr = .ExecuteReader()

            ' When nothing matches, the grid is bound to the empty table.
            If dr.HasRows Then
                dt.Load(dr)
                dgvem.DataSource = dt
                SetGrid()
            Else
                dgvem.DataSource = dt
            End If
            dr.Close()
        End With
    End Sub

    Private Sub dgvem_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvem.CellMouseDoubleClick
        ' The header row has index -1 and is skipped.
        If e.RowIndex >= 0 Then
            Trian.eno.Text = dgvem.Rows(e.RowIndex).Cells(0).Value
            Trian.ename.Text = dgvem.Rows(e.RowIndex).Cells(1).Value
            Trian.epanak.Text = dgvem.Rows(e.RowIndex).Cells(2).Value
            Me.Close()
        End If
    End Sub
End Class
End Namespace

' Loads employees (ID, name, type ID) over the shared OleDb `Connection` into a grid, and
' re-queries by name as the user types. `connectdatabase` runs first on load, before any query
' uses `Connection`. Both queries reuse one command and reader and close the reader before
' returning. Double-clicking a row copies its ID and name into `advance_payment` and closes this
' form.
Imports System.Data.OleDb

Namespace Homepage
Public Class EmployeeSearchForm
    Dim dr As OleDbDataReader
    Dim cmd As New OleDbCommand
    Dim gSQL As String

    Private Sub EmployeeSearchForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        connectdatabase()
        ' `SetGrid` acts only when the grid already has rows; `Showdata` sets the same headers
        ' itself after binding.
        Call SetGrid()
        Call Showdata()
    End Sub

    Private Sub SetGrid() 'ตั้งชื่อหัวคอลัมน์'
        If EmployeeGrid.RowCount > 0 Then
            EmployeeGrid.Columns.Item(0).HeaderText = "รหัสพนักงาน"
            EmployeeGrid.Columns.Item(1).HeaderText = "ชื่อพนักงาน"
            EmployeeGrid.Columns.Item(1).Width = 200
            EmployeeGrid.Columns.Item(2).HeaderText = "แผนก"
            EmployeeGrid.Columns.Item(2).Width = 120

        End If
    End Sub

    Private Sub Showdata()
        Dim dt As New DataTable
        ' No filter, so every employee row is loaded.
        gSQL = "Select Employee_ID,Employee_name,TypeEm_ID From Employeee"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = Connection
            dr = .ExecuteReader

            ' With no rows, the grid keeps its previous data source.
            If dr.HasRows Then
                dt.Load(dr)
                EmployeeGrid.DataSource = dt
                EmployeeGrid.Columns.Item(0).HeaderText = "รหัสพนักงาน"
                EmployeeGrid.Columns.Item(1).HeaderText = "ชื่อพนักงาน"
                EmployeeGrid.Columns.Item(1).Width = 200
                EmployeeGrid.Columns.Item(2).HeaderText = "แผนก"
                EmployeeGrid.Columns.Item(2).Width = 120
            End If
            dr.Close()
        End With
    End Sub

    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
        Dim dt As New DataTable
        gSQL = "Select Employee_ID,Employee_name,TypeEm_ID From Employeee Where Employee_name  Like ?"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            ' The command is shared, so earlier search parameters must be cleared or they would
            ' pile up.
            .Parameters.Clear()
            ' The text is wrapped in wildcards, so "so" becomes "%so%" and matches names
            ' containing "so" anywhere.
            .Parameters.AddWithValue("?", "%" & txtSearch.Text & "%")
            .Connection = Connection

            dr = .ExecuteReader

            ' When nothing matches, the grid is bound to the empty table, so no earlier rows stay.
            If dr.HasRows Then
                dt.Load(dr)
                EmployeeGrid.DataSource = dt
                Call SetGrid()
            Else
                EmployeeGrid.DataSource = dt
            End If

            dr.Close()
        End With
    End Sub

    Private Sub EmployeeGrid_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles EmployeeGrid.CellMouseDoubleClick
        ' A double-click on the header row gives -1, which has no data.
        If e.RowIndex < 0 Then Exit Sub
        ' Cells 0 and 1 hold Employee_ID and Employee_name, following the SELECT column order.
        advance_payment.eno.Text = EmployeeGrid.Rows(e.RowIndex).Cells(0).Value
        advance_payment.ename.Text = EmployeeGrid.Rows(e.RowIndex).Cells(1).Value
        Me.Close()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Leavee.Show()
        Me.Close()
    End Sub
End Class
End Namespace

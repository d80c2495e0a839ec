' Lets the user pick an employee for a leave entry from a grid of all employees, filtered by name
' as they type. On load it connects and then fills the grid. Each keystroke re-runs a name query
' through the same shared command and reader fields and binds a fresh table. Double-clicking a row
' copies its ID and name into the Leavee form and closes this one.
Imports System.Data.OleDb
Namespace Homepage
Public Class LeaveSearchForm
    ''' <summary>
    ''' Both queries share this reader, and each closes it before returning so the next query can
    ''' reuse the connection.
    ''' </summary>
    Dim dr As OleDbDataReader
    Dim cmd As New OleDbCommand
    Dim gSQL As String
    Private Sub LeaveSearchForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        connectdatabase()
        SetGrid()
        Showdata()
    End Sub
    Private Sub SetGrid()
        If EmployeeGrid.RowCount > 0 Then
            EmployeeGrid.Columns(0).HeaderText = "รหัสพนักงาน"    'ชื่อคอลัมน์  ของdbf
            EmployeeGrid.Columns(1).HeaderText = "ชื่อพนักงาน"
            EmployeeGrid.Columns(1).Width = 200
            EmployeeGrid.Columns(2).HeaderText = "แผนก"
            EmployeeGrid.Columns(2).Width = 120
        End If
    End Sub
    Private Sub Showdata()
        Dim dt As New DataTable
        gSQL = "Select Employee_ID,Employee_name,TypeEm_ID From Employeee"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Parameters.Clear()
            .Connection = DatabaseModule.Connection
            dr = .ExecuteReader
        End With
        If dr.HasRows Then
            dt.Load(dr)
            EmployeeGrid.DataSource = dt
            EmployeeGrid.Columns(0).HeaderText = "รหัสพนักงาน"    'ชื่อคอลัมน์  ของdbf
            EmployeeGrid.Columns(1).HeaderText = "ชื่อพนักงาน"
            EmployeeGrid.Columns(1).Width = 200
            EmployeeGrid.Columns(2).HeaderText = "แผนก"
            EmployeeGrid.Columns(2).Width = 120
        End If
        dr.Close()
    End Sub
    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
        Dim dt As New DataTable
        gSQL = "Select Employee_ID,Employee_name,TypeEm_ID From Employeee " &
            "Where Employee_name  Like ?"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Parameters.Clear()
            ' OleDb matches the ? placeholder by position, so the parameter name is not used for
            ' matching; typing "som" sends "%som%", which matches any name containing som.
            .Parameters.AddWithValue("@name", "%" & txtSearch.Text & "%")
            .Connection = DatabaseModule.Connection
            dr = .ExecuteReader
        End With
        ' When nothing matches, the grid is bound to the empty table, so no earlier rows stay.
        If dr.HasRows Then
            dt.Load(dr)
            EmployeeGrid.DataSource = dt
            ' Reapplies the headers and widths, because binding a new table regenerates the grid's
            ' columns.
            SetGrid()
        Else
            EmployeeGrid.DataSource = dt
        End If
        dr.Close()
    End Sub
    Private Sub EmployeeGrid_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles EmployeeGrid.CellMouseDoubleClick
        ' A double-click on the header row gives a row index of -1, which has no cells to copy.
        If e.RowIndex < 0 Then
            Exit Sub
        End If
        ' Column 0 holds the ID and column 1 the name, matching the order of the SELECT list.
        Leavee.EmployeeIdTextBox.Text = EmployeeGrid.Rows(e.RowIndex).Cells(0).Value
        Leavee.tEname.Text = EmployeeGrid.Rows(e.RowIndex).Cells(1).Value

        Me.Close()
    End Sub
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Leavee.Show()
        Me.Close()
    End Sub
End Class
End Namespace

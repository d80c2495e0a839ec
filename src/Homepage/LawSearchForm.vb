' Lets the user pick an employee for the Law form. On load it connects and fills dgvem with each
' employee's ID, name and TypeEm_ID. Each edit of txtSearch re-queries by name. Both queries reuse
' the one command cmd and reader dr on the shared Connection, so each reader is closed before the
' next query runs. Double-clicking a row copies its first two cells into Law's eno and ename, then
' closes this form.
Namespace Homepage
Public Class LawSearchForm
    Private dr As OleDb.OleDbDataReader
    Dim cmd As New OleDb.OleDbCommand
    Dim gSQL As String


    Private Sub LawSearchForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call connectdatabase()
        SetGrid()
        Call Showdata()
    End Sub
    Private Sub SetGrid()
        ' Column indexes 0–2 follow the SELECT column order. The guard skips styling while the
        ' grid holds no rows.
        If dgvem.RowCount > 0 Then
            dgvem.Columns(0).HeaderText = "รหัสพนักงาน"
            dgvem.Columns(1).HeaderText = "ชื่อพนักงาน"
            dgvem.Columns(1).Width = 200
            dgvem.Columns(2).HeaderText = "แผนก"
            dgvem.Columns(2).Width = 120
        End If
    End Sub
    Private Sub Showdata()
        Dim dt As New DataTable
        gSQL = "Select Employee_ID,Employee_name,TypeEm_ID From Employeee"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = Connection
            dr = .ExecuteReader
            If dr.HasRows Then
                dt.Load(dr)
                dgvem.DataSource = dt
                dgvem.Columns(0).HeaderText = "รหัสพนักงาน"
                dgvem.Columns(1).HeaderText = "ชื่อพนักงาน"
                dgvem.Columns(1).Width = 200
                dgvem.Columns(2).HeaderText = "แผนก"
                dgvem.Columns(2).Width = 120
            End If

            dr.Close()
        End With
    End Sub

    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
        Dim dt As New DataTable
        gSQL = "Select Employee_ID,Employee_name,TypeEm_ID From Employeee Where Employee_name " & " Like ?"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            ' cmd is shared, so the parameter from the last keystroke must go before a new one is
            ' added.
            .Parameters.Clear()
            ' OleDb binds this value to the ? marker by position, not by its name. Typing "so"
            ' sends "%so%", which matches any name containing "so"; empty text sends "%%".
            .Parameters.AddWithValue("@name", "%" & txtSearch.Text & "%")
            .Connection = Connection
            dr = .ExecuteReader
            If dr.HasRows Then
                dt.Load(dr)
                dgvem.DataSource = dt
                SetGrid()
            Else
                ' Binding the empty table clears the previous results when nothing matches.
                dgvem.DataSource = dt
            End If

            ' The reader must be closed, or the next ExecuteReader on this connection fails.
            dr.Close()
        End With
    End Sub

    Private Sub dgvem_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvem.CellMouseDoubleClick
        ' RowIndex is -1 for the header row, so clicks there are ignored.
        If e.RowIndex >= 0 Then
            With dgvem
                Law.eno.Text = .Rows(e.RowIndex).Cells(0).Value
                Law.ename.Text = .Rows(e.RowIndex).Cells(1).Value

            End With
            Close()
        End If
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Law.Show()
        Me.Close()
    End Sub
End Class
End Namespace

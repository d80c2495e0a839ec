' Records employee leave entries in an OleDb database and searches them by employee name. On load
' the form fills the leave-type list from Type_leave and shows the next leave number, taken from
' the 'LEA' row of RunDoc. Saving inserts a Leave row, writes the shown number back to RunDoc,
' clears the inputs and reads the next number. The shared command and reader fields are reused by
' the insert and the numbering methods.
Imports System.Data.OleDb

Namespace Homepage
Public Class Leavee
    ''' <summary>
    ''' The reader must be closed after each use, because the shared command runs again with it.
    ''' </summary>
    Private dr As OleDbDataReader
    Private cmd As New OleDbCommand
    Private gSQL As String

    Private Sub Leavee_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Runs before the other load steps, which all query DatabaseModule.Connection.
        Call connectdatabase()
        Call fillcboTL()
        Call SetGrid()
        Call GetDocNo()
    End Sub


    Private Sub fillcboTL()
        gSQL = "Select * From Type_leave"
        Dim da As New OleDbDataAdapter(gSQL, DatabaseModule.Connection)
        Dim dt As New DataTable
        da.Fill(dt)
        With Me.LeaveTypeComboBox
            .DataSource = dt
            ' The shown text is the type name; SelectedValue is TypeLe_ID, which the insert
            ' stores.
            .DisplayMember = dt.Columns("TypeLe_name").ColumnName
            .ValueMember = dt.Columns("TypeLe_ID").ColumnName
        End With
    End Sub


    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        ' OleDb binds ? placeholders by position, not by name, so the parameter order below must
        ' match the Leave table's column order.
        gSQL = "Insert Into Leave Values ("
        gSQL += "?,"
        gSQL += "?,"
        gSQL += "?,"
        gSQL += "?,"
        gSQL += "?)"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = DatabaseModule.Connection
            ' The shared command keeps parameters from earlier calls, so they are cleared first.
            .Parameters.Clear()
            .Parameters.AddWithValue("@LeaveNo", LeaveNumberTextBox.Text)
            .Parameters.AddWithValue("@EmployeeId", EmployeeIdTextBox.Text)
            .Parameters.AddWithValue("@EmployeeName", tEname.Text)
            .Parameters.AddWithValue("@LeaveDate", DateTimePicker1.Text)
            ' An empty string is stored when no leave type is selected.
            .Parameters.AddWithValue("@LeaveType", If(LeaveTypeComboBox.SelectedValue, ""))
            .ExecuteNonQuery()
        End With

        MessageBox.Show("เพิ่มรายการใหม่แล้ว", "เพิ่มขอ้มูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Must run before Cleartext, which reads the number again and replaces the text box value.
        Call UpdateDocNo()
        Call Cleartext()
        Call GetDocNo()
    End Sub


    Private Sub Cleartext()
        txtSearch.Text = ""
        EmployeeIdTextBox.Text = ""
        LeaveTypeComboBox.SelectedValue = ""
        tEname.Text = ""
        DateTimePicker1.Text = ""
        Call GetDocNo()
    End Sub


    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        Dim dt As New DataTable
        Dim cmd As New OleDbCommand
        ' The column order here sets the grid column indices that SetGrid labels.
        gSQL = "Select Leave_Id,Employee_ID,Employee_name,Leave_Date,TypeLe_ID From Leave" & " Where Employee_name = ?"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = DatabaseModule.Connection
            .Parameters.AddWithValue("@EmployeeName", txtSearch.Text)
            dr = .ExecuteReader
        End With
        ' With no matches the grid is bound to the empty table.
        If dr.HasRows Then
            dt.Load(dr)
            dgvLeave.DataSource = dt
            Call SetGrid()
        Else
            dgvLeave.DataSource = dt
        End If
        dr.Close()
    End Sub

    Private Sub SetGrid()
        ' Skipped when the grid has no rows, so the header text is set only after results are
        ' bound.
        If dgvLeave.RowCount > 0 Then
            dgvLeave.Columns(0).HeaderText = "รหัสการลา"
            dgvLeave.Columns(1).HeaderText = "รหัสพนักงาน"
            dgvLeave.Columns(2).HeaderText = "ชื่อพนักงาน"
            dgvLeave.Columns(2).Width = 170
            dgvLeave.Columns(3).HeaderText = "วันที่ลา"
            dgvLeave.Columns(4).HeaderText = "รหัสประเภทการลา"
        End If
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        HomeMenuForm.Show()
        Me.Hide()
    End Sub

    Private Sub GetDocNo()

        gSQL = "Select * From RunDoc Where DocNo = 'LEA'"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = DatabaseModule.Connection
            .Parameters.Clear()
            dr = .ExecuteReader
        End With

        ' Example: RunNo 41 shows 42; after a save UpdateDocNo stores 42, so the next number shown
        ' is 43.
        dr.Read()
        If dr.HasRows Then
            LeaveNumberTextBox.Text = dr("RunNo") + 1
        End If
        dr.Close()
    End Sub


    Private Sub UpdateDocNo()
        gSQL = "Update RunDoc Set RunNo = ?"
        gSQL += " Where DocNo = 'LEA'"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = DatabaseModule.Connection
            .Parameters.Clear()
            ' Writes the number just used, so RunNo always holds the last issued leave number.
            .Parameters.AddWithValue("@RunNo", LeaveNumberTextBox.Text)
            .ExecuteNonQuery()
        End With
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        LeaveSearchForm.Show()
    End Sub
End Class
End Namespace

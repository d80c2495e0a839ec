' Records health-check entries for employees. On load the form opens the shared connection, fills
' the institution combo and shows the next record number, read from the RunDoc row keyed 'HRF'.
' Saving inserts six positional values into health, then writes the number just used back to
' RunDoc, then clears the inputs, which reads the number again. The fields cmd and dr are shared
' by most handlers, so each reader is closed before that command is reused.
Imports System.Data.OleDb
Namespace Homepage
Public Class Health
    ''' <summary>
    ''' Shared reader: each handler that opens it closes it before returning, so the next
    ''' ExecuteReader on the shared connection can run.
    ''' </summary>
    Dim dr As OleDbDataReader
    ''' <summary>
    ''' Reused command: every use clears Parameters first so values bound by an earlier call are not
    ''' sent again.
    ''' </summary>
    Dim cmd As New OleDbCommand
    Dim gSQL As String
    Private Sub Health_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        connectdatabase()
        fillcboN()
        Cleartext()
        SetGrid()

        GetDocNo()
    End Sub
    Private Sub fillcboN()
        ' The combo shows Ins_name but its SelectedValue is Ins_ID, which the insert stores.
        gSQL = "Select * From Institution_Train"
        Dim da = New OleDbDataAdapter(gSQL, Connection)
        Dim dt As New DataTable
        da.Fill(dt)
        With cboN
            .DataSource = dt
            .DisplayMember = dt.Columns("Ins_name").ColumnName
            .ValueMember = dt.Columns("Ins_ID").ColumnName
        End With
    End Sub
    Private Sub GetDocNo()
        gSQL = "Select * From RunDoc Where DocNo = 'HRF'"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = Connection
            .Parameters.Clear()
            dr = .ExecuteReader
        End With
        dr.Read()
        If dr.HasRows Then
            ' Shows one past the last number used; for example, RunNo 41 puts 42 in hNo.
            hNo.Text = (dr("RunNo") + 1)
        Else

        End If
        dr.Close()
    End Sub
    Private Sub UpdateDocNo()
        ' OleDb binds "?" by position, not by the parameter name, so the single added value fills
        ' it. After record 42 is saved, RunNo becomes 42 and GetDocNo then shows 43.
        gSQL = "Update RunDoc Set RunNo = ?"
        gSQL &= " Where DocNo = 'HRF'"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = Connection
            .Parameters.Clear()
            .Parameters.AddWithValue("@RunNo", hNo.Text)
            .ExecuteNonQuery()
        End With
    End Sub
    Private Sub hNo_TextChanged(sender As Object, e As EventArgs) Handles hNo.TextChanged

    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        Dim dt As New DataTable
        ' A separate command, so the shared cmd and its parameters are untouched by the search.
        Dim cmd1 As New OleDbCommand
        gSQL = "Select Employee_ID,Employee_name,H_date,Ins_ID From health Where Employee_name  Like ?"

        With cmd1
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = Connection
            ' The wildcards on both sides match the text anywhere in the name; "ab" finds "xaby".
            .Parameters.AddWithValue("@Employee_name", "%" & txtSearch.Text & "%")
            dr = .ExecuteReader
        End With

        ' A search with no match binds the empty table, so no earlier rows stay.
        If dr.HasRows Then
            dt.Load(dr)
            dgvhealth.DataSource = dt
            SetGrid()

        Else
            dgvhealth.DataSource = dt
        End If
        dr.Close()
    End Sub

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        ' No column list is given, so the six parameters below must be added in the same order as
        ' the columns of the health table.
        gSQL = "Insert Into health Values ("
        gSQL &= "?,"
        gSQL &= "?,"
        gSQL &= "?,"
        gSQL &= "?,"
        gSQL &= "?,"
        gSQL &= "?)"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = Connection
            .Parameters.Clear()
            .Parameters.AddWithValue("@No", hNo.Text)
            .Parameters.AddWithValue("@Employee_ID", hEno.Text)
            .Parameters.AddWithValue("@Employee_name", hEname.Text)
            .Parameters.AddWithValue("@H_date", DateTimePicker1.Text)
            ' Appending "" turns a Nothing SelectedValue into an empty string.
            .Parameters.AddWithValue("@Ins_ID", cboN.SelectedValue & "")
            .Parameters.AddWithValue("@Files", hFiles.Text)
            .ExecuteNonQuery()
        End With
        MessageBox.Show("เพิ่มรายการใหม่แล้ว", "เพิ่มขอ้มูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Runs only after the insert, so RunDoc holds the number now stored; Cleartext then reads
        ' the next one.
        UpdateDocNo()

        Cleartext()
    End Sub
    ''' <summary>
    ''' hNo is not emptied: GetDocNo puts the next record number in it.
    ''' </summary>
    Private Sub Cleartext()
        txtSearch.Text = ""
        hEno.Text = ""
        cboN.SelectedValue = ""
        hEname.Text = ""
        hFiles.Text = ""
        GetDocNo()
    End Sub
    Private Sub SetGrid()
        ' Columns are indexed by position, so headers are set only when rows, and therefore
        ' columns, are present.
        If dgvhealth.RowCount > 0 Then
            dgvhealth.Columns(0).HeaderText = "รหัสพนักงาน"
            dgvhealth.Columns(1).HeaderText = "ชื่อพนักงาน"
            dgvhealth.Columns(1).Width = 170
            dgvhealth.Columns(2).HeaderText = "วันที่ตรวจ"
            dgvhealth.Columns(2).Width = 120
            dgvhealth.Columns(3).HeaderText = "รหัสหน่วยงาน"
        End If
    End Sub

    Private Sub hEno_KeyPress(sender As Object, e As KeyPressEventArgs) Handles hEno.KeyPress
        ' The lookup runs only when Enter is pressed, not on every keystroke.
        If e.KeyChar = ControlChars.Cr Then
            gSQL = "Select * From Employeee Where Employee_ID = ?"
            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Connection = Connection
                .Parameters.Clear()
                .Parameters.AddWithValue("@Employee_ID", hEno.Text)
                dr = .ExecuteReader
            End With
            dr.Read()
            If dr.HasRows Then
                hEname.Text = dr("Employee_name").ToString
            Else
                MessageBox.Show("ไม่พบข้อมูลลูกค้า")
            End If
            dr.Close()
        End If
    End Sub

    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        ' Hiding keeps this form and its inputs in memory for when it is shown again.
        HomeMenuForm.Show()
        Me.Hide()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Dim OPF As New OpenFileDialog
        With OPF
            .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
            .Title = "เลือกไฟล์ MS Excel"
            .Filter = "All Files (*.*)|*.*|Excel files (*.xlsx)|*.xlsx|CSV Files (*.csv)|*.csv|XLS Files (*.xls)|*xls"
            .FilterIndex = 1
            .RestoreDirectory = True
        End With
        ' นำข้อมูลต่างๆ ไปใส่ component ที่ต้องการ
        If OPF.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The chosen path is what the save stores in the Files column.
            hFiles.Text = OPF.FileName
            ' HDR=YES treats the sheet's first row as column names. The Using block closes the
            ' connection when it ends.
            Dim excelConnectionString As String = " Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & OPF.FileName & "; Extended Properties=""Excel 12.0 Xml; HDR=YES"";"
            Using excelConnection As New OleDbConnection(excelConnectionString)
                excelConnection.Open()
            End Using

        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        HealthSearchForm.Show()
    End Sub
End Class
End Namespace

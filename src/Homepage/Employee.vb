' Maintains employee records in the Employeee table from a Windows form. The four lookup combo
' boxes are bound at load, a search fills every input from one row, and the insert, update and
' delete buttons write the inputs back through parameterized OleDb commands. All methods share one
' command object, one reader field and one SQL string, so each method resets the command text,
' connection and parameters before it runs. New employee numbers come from the RunDoc row keyed
' 'EMP': GetDocNo offers RunNo plus one in emNo, and a successful insert stores that number back
' through UpdateDocNo. Cleartext follows each successful write and each failed search, so the form
' returns to a blank record with a fresh number.
Imports System.Data.OleDb
Namespace Homepage
Public Class Employee
    ''' <summary>
    ''' Reader shared by GetDocNo and the search; each of them closes it before returning.
    ''' </summary>
    Dim dr As OleDbDataReader
    ''' <summary>
    ''' Reused for every query. Each parameterized call clears the parameter list before and after
    ''' it runs, and GetDocNo, which adds no parameters, depends on that.
    ''' </summary>
    Dim cmd As New OleDbCommand
    ''' <summary>
    ''' Scratch text that each method rebuilds from scratch before using it.
    ''' </summary>
    Dim gSQL As String
    ''' <summary>
    ''' The combo boxes are bound before Cleartext because Cleartext assigns SelectedValue on all
    ''' four of them. Cleartext itself calls GetDocNo, so emNo ends up holding the next number.
    ''' </summary>
    Private Sub Employee_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Runs before any of the queries below use Connection.
        connectdatabase()
        fillcbotypeem()
        fillcboedu()
        fillcbotypesalary()
        fillcbotypeSd()
        Cleartext()
        GetDocNo()
    End Sub
    ''' <summary>
    ''' Binds cbotypeem to Type_Employee, showing the name column and using the ID column as
    ''' SelectedValue; the three methods below repeat the pattern. Columns returns Nothing for an
    ''' absent column, so a renamed column fails here with a null reference.
    ''' </summary>
    Private Sub fillcbotypeem()
        gSQL = "Select * From Type_Employee"
        Dim da As New OleDbDataAdapter(gSQL, Connection)
        Dim dt = New DataTable
        da.Fill(dt)
        With cbotypeem
            .DataSource = dt
            .DisplayMember = dt.Columns("TypeEm_name").ColumnName
            .ValueMember = dt.Columns("TypeEm_ID").ColumnName
        End With
    End Sub
    ''' <summary>
    ''' Same binding for the education lookup, used by cboedu.
    ''' </summary>
    Private Sub fillcboedu()
        gSQL = "Select * From Type_education"
        Dim da As New OleDbDataAdapter(gSQL, Connection)
        Dim dt = New DataTable
        da.Fill(dt)
        With cboedu
            .DataSource = dt
            .DisplayMember = dt.Columns("TypeEd_name").ColumnName
            .ValueMember = dt.Columns("TypeEd_ID").ColumnName
        End With
    End Sub
    ''' <summary>
    ''' Same binding for the salary type lookup, used by cbotypesalary.
    ''' </summary>
    Private Sub fillcbotypesalary()
        gSQL = "Select * From Type_Salary"
        Dim da As New OleDbDataAdapter(gSQL, Connection)
        Dim dt = New DataTable
        da.Fill(dt)
        With cbotypesalary
            .DataSource = dt
            .DisplayMember = dt.Columns("TypeSalary_name").ColumnName
            .ValueMember = dt.Columns("TypeSalary_ID").ColumnName
        End With
    End Sub
    ''' <summary>
    ''' Same binding for the Type_soider lookup, used by cbotypeSd.
    ''' </summary>
    Private Sub fillcbotypeSd()
        gSQL = "Select * From Type_soider"
        Dim da As New OleDbDataAdapter(gSQL, Connection)
        Dim dt = New DataTable
        da.Fill(dt)
        With cbotypeSd
            .DataSource = dt
            .DisplayMember = dt.Columns("TypeSd_name").ColumnName
            .ValueMember = dt.Columns("TypeSd_ID").ColumnName
        End With
    End Sub

    ''' <summary>
    ''' Reads the 'EMP' counter and shows the next number; for example, RunNo 41 puts "42" in emNo.
    ''' If there is no 'EMP' row, emNo keeps whatever it held, which after Cleartext is empty.
    ''' </summary>
    Private Sub GetDocNo()
        gSQL = "Select * From RunDoc Where DocNo = 'EMP'"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = Connection
            ' No parameter is added here, because the other users of cmd leave its list cleared.
            dr = .ExecuteReader
        End With
        dr.Read()
        If dr.HasRows Then
            ' dr("RunNo") is an Object, so the + 1 is a late-bound addition, and the numeric
            ' result turns into text on assignment.
            emNo.Text = dr("RunNo") + 1
        Else

        End If
        dr.Close()
    End Sub
    ''' <summary>
    ''' Stores the number just used as RunNo, so after inserting employee "42" the row holds 42 and
    ''' the next GetDocNo offers 43. It reads emNo, so it has to run before Cleartext overwrites
    ''' that box.
    ''' </summary>
    Private Sub UpdateDocNo()
        gSQL = "Update RunDoc Set RunNo = ?"
        gSQL += " Where DocNo = 'EMP'"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = Connection
            .Parameters.Clear()
            ' OleDb binds ? placeholders by position, not by name; the name only labels the
            ' parameter.
            .Parameters.AddWithValue("@RunNo", emNo.Text)
            .ExecuteNonQuery()
            .Parameters.Clear()
        End With
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' MessageBox.Show returns a DialogResult, which is stored as a MsgBoxResult. Both types
        ' give Yes the value 6, so the comparison below matches the Yes button.
        Dim msg As MsgBoxResult = MessageBox.Show("ต้องการลบรายการหรือไม่", "ยืนยันการลบ", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If msg = MsgBoxResult.Yes Then
            gSQL = "Delete From Employeee where Employee_ID  = ?"
            Dim deleted As Integer
            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Connection = Connection
                .Parameters.Clear()
                ' The key is the record shown in emNo, as for the update.
                .Parameters.AddWithValue("@Employee_ID", emNo.Text)
                ' ExecuteNonQuery returns the number of rows removed. It returns 0 when no
                ' employee has that number, which picks the second message below.
                deleted = .ExecuteNonQuery()
                .Parameters.Clear()
            End With
            MessageBox.Show(If(deleted > 0, "ลบรายการแล้ว", "ไม่พบข้อมูลสินค้า"), "ลบข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Runs in both outcomes, so a fresh number replaces the deleted one in emNo.
            Cleartext()
        End If
    End Sub

    ''' <summary>
    ''' Looks up one employee by the number typed in txtSearch. On a hit, emNo receives the found
    ''' ID, which the update and delete buttons then use as their key.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        gSQL = "select * from Employeee where Employee_ID  = ?"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = Connection
            .Parameters.Clear()
            .Parameters.AddWithValue("@Employee_ID", txtSearch.Text)
            dr = .ExecuteReader
            .Parameters.Clear()
        End With
        ' Read moves to the first row, and HasRows then tells whether the query matched at all.
        ' Only that first row is loaded.
        dr.Read()
        If dr.HasRows Then
            emNo.Text = dr("Employee_ID").ToString
            emname.Text = dr("Employee_name").ToString
            emid.Text = dr("Employee_cardNo").ToString
            ' The text boxes take ToString of each field, so a database null shows as empty text.
            TextBox1.Text = dr("Employee_BD").ToString
            emage.Text = dr("Employee_age").ToString
            emsadsana.Text = dr("Employee_race").ToString
            emnati.Text = dr("Employee_nationality").ToString
            emtel.Text = dr("Employee_tel").ToString
            emadd.Text = dr("Employee_address").ToString
            emfacebook.Text = dr("Employee_facebook").ToString
            emline.Text = dr("Employee_line").ToString
            ememail.Text = dr("Employee_email").ToString
            emweight.Text = dr("Employee_weight").ToString
            emheight.Text = dr("Employee_height").ToString
            empic.Text = dr("Employee_pic").ToString
            ' Combo boxes are set by value and matched against the ValueMember column bound at
            ' load.
            cbotypeem.SelectedValue = dr("TypeEm_ID").ToString
            cbotypesalary.SelectedValue = dr("TypeSalary_ID").ToString
            emsalary.Text = dr("Employee_salary").ToString
            TextBox2.Text = dr("Employee_Datework").ToString
            emsoi.Text = dr("Employee_Soi").ToString
            emstatus.Text = dr("Employee_statas").ToString
            emfamily.Text = dr("Employee_family").ToString
            emnameF.Text = dr("Employee_FatherN").ToString
            emnameM.Text = dr("Employee_MotherN").ToString
            emgrade.Text = dr("Employee_EdGrade").ToString
            cboedu.SelectedValue = dr("TypeEd_ID").ToString
            emgenius.Text = dr("Employee_genius").ToString
            emnameWork.Text = dr("Employee_workN").ToString
            emdisease.Text = dr("Employee_disease").ToString
            cbotypeSd.SelectedValue = dr("TypeSd_ID").ToString
        Else
            ' Cleartext also empties txtSearch, so the typed search text is lost. The reader is closed
            ' first, as Cleartext's GetDocNo runs a command on the same connection.
            MessageBox.Show("ไม่พบข้อมูลสินค้า")
            dr.Close()
            Cleartext()
        End If
        ' In the found branch this is the only close. After the else branch's close, it runs on an
        ' already closed reader.
        dr.Close()
    End Sub
    ''' <summary>
    ''' Resets every input, then GetDocNo puts the next number in emNo for the next insert.
    ''' </summary>
    Private Sub Cleartext()
        txtSearch.Text = ""
        emNo.Text = ""
        emname.Text = ""
        TextBox1.Text = ""
        TextBox2.Text = ""
        emid.Text = ""
        emage.Text = ""
        emsadsana.Text = ""
        emnati.Text = ""
        emtel.Text = ""
        emadd.Text = ""
        emfacebook.Text = ""
        emline.Text = ""
        ememail.Text = ""
        emweight.Text = ""
        emheight.Text = ""
        empic.Text = ""
        cbotypeem.SelectedValue = ""
        cbotypesalary.SelectedValue = ""
        emsalary.Text = ""
        emsoi.Text = ""
        emstatus.Text = ""
        emfamily.Text = ""
        emnameF.Text = ""
        emnameM.Text = ""
        emgrade.Text = ""
        cboedu.SelectedValue = ""
        emgenius.Text = ""
        emnameWork.Text = ""
        emdisease.Text = ""
        cbotypeSd.SelectedValue = ""
        ' GetDocNo runs last because the blanking above has emptied emNo.
        GetDocNo()
    End Sub

    ''' <summary>
    ''' Writes every input back to the row whose Employee_ID is in emNo. The 29 SET placeholders
    ''' plus the WHERE one make 30 positional parameters, so the AddWithValue calls below must
    ''' follow the SET list in order, with emNo last.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        gSQL = "Update Employeee Set Employee_name =?,"
        gSQL += "Employee_cardNo=?,"
        gSQL += "Employee_BD=?,"
        gSQL += "Employee_age=?,"
        gSQL += "Employee_race=?,"
        gSQL += "Employee_nationality=?,"
        gSQL += "Employee_tel=?,"
        gSQL += "Employee_address=?,"
        gSQL += "Employee_facebook=?,"
        gSQL += "Employee_line=?,"
        gSQL += "Employee_email=?,"
        gSQL += "Employee_weight=?,"
        gSQL += "Employee_height=?,"
        gSQL += "Employee_pic=?,"
        gSQL += "TypeEm_ID=?,"
        gSQL += "TypeSalary_ID=?,"
        gSQL += "Employee_salary=?,"
        gSQL += "Employee_Datework=?,"
        gSQL += "Employee_Soi=?,"
        gSQL += "Employee_statas=?,"
        gSQL += "Employee_family=?,"
        gSQL += "Employee_FatherN=?,"
        gSQL += "Employee_MotherN=?,"
        gSQL += "Employee_EdGrade =?,"
        gSQL += "TypeEd_ID =?,"
        gSQL += "Employee_genius =?,"
        gSQL += "Employee_workN =?,"
        gSQL += "Employee_disease =?,"
        gSQL += "TypeSd_ID =?"
        gSQL += " Where Employee_ID =?"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = Connection
            .Parameters.Clear()
            .Parameters.AddWithValue("@Employee_name", emname.Text)
            .Parameters.AddWithValue("@Employee_cardNo", emid.Text)
            .Parameters.AddWithValue("@Employee_BD", TextBox1.Text)
            .Parameters.AddWithValue("@Employee_age", emage.Text)
            .Parameters.AddWithValue("@Employee_race", emsadsana.Text)
            .Parameters.AddWithValue("@Employee_nationality", emnati.Text)
            .Parameters.AddWithValue("@Employee_tel", emtel.Text)
            .Parameters.AddWithValue("@Employee_address", emadd.Text)
            .Parameters.AddWithValue("@Employee_facebook", emfacebook.Text)
            .Parameters.AddWithValue("@Employee_line", emline.Text)
            .Parameters.AddWithValue("@Employee_email", ememail.Text)
            .Parameters.AddWithValue("@Employee_weight", emweight.Text)
            .Parameters.AddWithValue("@Employee_height", emheight.Text)
            .Parameters.AddWithValue("@Employee_pic", empic.Text)
            ' Convert.ToString turns a Nothing SelectedValue, when no item is chosen, into an
            ' empty string.
            .Parameters.AddWithValue("@TypeEm_ID", Convert.ToString(cbotypeem.SelectedValue))
            .Parameters.AddWithValue("@TypeSalary_ID", Convert.ToString(cbotypesalary.SelectedValue))
            .Parameters.AddWithValue("@Employee_salary", emsalary.Text)
            .Parameters.AddWithValue("@Employee_Datework", TextBox2.Text)
            .Parameters.AddWithValue("@Employee_Soi", emsoi.Text)
            .Parameters.AddWithValue("@Employee_statas", emstatus.Text)
            .Parameters.AddWithValue("@Employee_family", emfamily.Text)
            .Parameters.AddWithValue("@Employee_FatherN", emnameF.Text)
            .Parameters.AddWithValue("@Employee_MotherN", emnameM.Text)
            .Parameters.AddWithValue("@Employee_EdGrade", emgrade.Text)
            .Parameters.AddWithValue("@TypeEd_ID", Convert.ToString(cboedu.SelectedValue))
            .Parameters.AddWithValue("@Employee_genius", emgenius.Text)
            .Parameters.AddWithValue("@Employee_workN", emnameWork.Text)
            .Parameters.AddWithValue("@Employee_disease", emdisease.Text)
            .Parameters.AddWithValue("@TypeSd_ID", Convert.ToString(cbotypeSd.SelectedValue))
            .Parameters.AddWithValue("@Employee_ID", emNo.Text)
            .ExecuteNonQuery()
            .Parameters.Clear()
        End With
        MessageBox.Show("แก้ไขรายการใหม่", "แก้ไขข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Drops the edited record from the form and shows the next new number.
        Cleartext()
    End Sub

    ''' <summary>
    ''' Hide, rather than Close, keeps this form and its inputs alive for when it is shown again.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        DTbase.Show()
        Me.Hide()

    End Sub

    ''' <summary>
    ''' The INSERT names no columns, so its 30 placeholders fill the table's columns in their
    ''' defined order. The AddWithValue calls must follow that order exactly, starting with emNo as
    ''' the key.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            gSQL = "Insert into Employeee Values ("
            gSQL += "?,"
            gSQL += "?,"
            gSQL += "?,"
            gSQL += "?,"
            gSQL += "?,"
            gSQL += "?,"
            gSQL += "?,"
            gSQL += "?,"
            gSQL += "?,"
            gSQL += "?,"
            gSQL += "?,"
            gSQL += "?,"
            gSQL += "?,"
            gSQL += "?,"
            gSQL += "?,"
            gSQL += "?,"
            gSQL += "?,"
            gSQL += "?,"
            gSQL += "?,"
            gSQL += "?,"
            gSQL += "?,"
            gSQL += "?,"
            gSQL += "?,"
            gSQL += "?,"
            gSQL += "?,"
            gSQL += "?,"
            gSQL += "?,"
            gSQL += "?,"
            gSQL += "?,"
            gSQL += "?)"
            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Connection = Connection
                .Parameters.Clear()
                .Parameters.AddWithValue("@Employee_ID", emNo.Text)
                .Parameters.AddWithValue("@Employee_name", emname.Text)
                .Parameters.AddWithValue("@Employee_cardNo", emid.Text)
                .Parameters.AddWithValue("@Employee_BD", TextBox1.Text)
                .Parameters.AddWithValue("@Employee_age", emage.Text)
                .Parameters.AddWithValue("@Employee_race", emsadsana.Text)
                .Parameters.AddWithValue("@Employee_nationality", emnati.Text)
                .Parameters.AddWithValue("@Employee_tel", emtel.Text)
                .Parameters.AddWithValue("@Employee_address", emadd.Text)
                .Parameters.AddWithValue("@Employee_facebook", emfacebook.Text)
                .Parameters.AddWithValue("@Employee_line", emline.Text)
                .Parameters.AddWithValue("@Employee_email", ememail.Text)
                .Parameters.AddWithValue("@Employee_weight", emweight.Text)
                .Parameters.AddWithValue("@Employee_height", emheight.Text)
                .Parameters.AddWithValue("@Employee_pic", empic.Text)
                .Parameters.AddWithValue("@TypeEm_ID", Convert.ToString(cbotypeem.SelectedValue))
                .Parameters.AddWithValue("@TypeSalary_ID", Convert.ToString(cbotypesalary.SelectedValue))
                .Parameters.AddWithValue("@Employee_salary", emsalary.Text)
                .Parameters.AddWithValue("@Employee_Datework", TextBox2.Text)
                .Parameters.AddWithValue("@Employee_Soi", emsoi.Text)
                .Parameters.AddWithValue("@Employee_statas", emstatus.Text)
                .Parameters.AddWithValue("@Employee_family", emfamily.Text)
                .Parameters.AddWithValue("@Employee_FatherN", emnameF.Text)
                .Parameters.AddWithValue("@Employee_MotherN", emnameM.Text)
                .Parameters.AddWithValue("@Employee_EdGrade", emgrade.Text)
                .Parameters.AddWithValue("@TypeEd_ID", Convert.ToString(cboedu.SelectedValue))
                .Parameters.AddWithValue("@Employee_genius", emgenius.Text)
                .Parameters.AddWithValue("@Employee_workN", emnameWork.Text)
                .Parameters.AddWithValue("@Employee_disease", emdisease.Text)
                .Parameters.AddWithValue("@TypeSd_ID", Convert.ToString(cbotypeSd.SelectedValue))
                ' If this throws, for example because the key already exists, control jumps to
                ' Catch and skips UpdateDocNo and Cleartext. The counter is then not advanced, and
                ' the typed inputs stay on the form for correction.
                .ExecuteNonQuery()
                .Parameters.Clear()
            End With
            MessageBox.Show("เพิ่มรายการใหม่แล้ว", "เพิ่มขอ้มูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Reached only after the insert succeeds, so RunDoc advances only when a row was
            ' actually stored.
            UpdateDocNo()
            Cleartext()
        Catch ex As Exception
            ' Every exception from the block lands here; the error itself is shown under the message.
            MessageBox.Show("มีรหัสนี้แล้ว" & vbCrLf & ex.Message, "เพิ่มขอ้มูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
End Class
End Namespace

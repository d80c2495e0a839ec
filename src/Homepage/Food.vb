' Maintains the Foods_Train table through one form. It finds a record by partial ID and loads it
' into the inputs, inserts a new record, and updates or deletes the record whose ID is shown. It
' also fills two lookup combo boxes from Type_res and Type_foods. New IDs come from a running
' counter in the RunDoc row keyed 'FOO': GetDocNo proposes the counter plus one, and after an
' insert UpdateDocNo stores the inserted ID as the new counter. Every query runs on the shared
' Connection through the single cmd field, so each method clears the parameters and closes its
' reader before another command runs.
Imports System.Data.OleDb
Namespace Homepage
Public Class Food
    ''' <summary>
    ''' GetDocNo, showdata and the search share this reader, and each closes it before returning,
    ''' because the next command reuses the same cmd and connection.
    ''' </summary>
    Dim dr As OleDbDataReader
    ''' <summary>
    ''' Every query reuses this command object, and each one clears Parameters so that values from
    ''' the previous statement are not sent along.
    ''' </summary>
    Dim cmd As New OleDbCommand
    Dim gSQL As String
    ''' <summary>
    ''' connectdatabase must run first, because every later step uses Connection. Cleartext already
    ''' calls GetDocNo, so the ID is fetched once before the combos are bound and once after.
    ''' </summary>
    Private Sub Food_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        connectdatabase()
        Cleartext()
        fillcboTR()
        fillcboTF()

        GetDocNo()
    End Sub
    ''' <summary>
    ''' Binds cboTF to all Type_foods rows, showing TypeF_name and exposing TypeF_ID as
    ''' SelectedValue, which the insert and update write into Foods_Train.
    ''' </summary>
    Private Sub fillcboTF()
        gSQL = "Select * From Type_foods"
        Dim da As New OleDbDataAdapter(gSQL, Connection)
        Dim dt As New DataTable

        da.Fill(dt)
        With cboTF
            .DataSource = dt
            .DisplayMember = dt.Columns("TypeF_name").ColumnName
            .ValueMember = dt.Columns("TypeF_ID").ColumnName
        End With
    End Sub
    ''' <summary>
    ''' Binds cboTR to Type_res, showing Type_name and exposing TypeR_ID as SelectedValue.
    ''' </summary>
    Private Sub fillcboTR()
        gSQL = "Select * From Type_res"
        Dim da As New OleDbDataAdapter(gSQL, Connection)
        Dim dt As New DataTable

        da.Fill(dt)
        With cboTR
            .DataSource = dt
            .DisplayMember = dt.Columns("Type_name").ColumnName
            .ValueMember = dt.Columns("TypeR_ID").ColumnName
        End With
    End Sub
    ''' <summary>
    ''' Proposes the next food ID: if RunNo in the FOO row is 41, foodNo shows 42. If the row is
    ''' missing, foodNo keeps its current text, which is empty after Cleartext.
    ''' </summary>
    Private Sub GetDocNo()
        gSQL = "Select * From RunDoc Where DocNo = 'FOO'"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = Connection
            .Parameters.Clear()
        End With
        dr = cmd.ExecuteReader
        dr.Read()
        If dr.HasRows Then
            foodNo.Text = dr("RunNo") + 1
        Else

        End If
        dr.Close()
    End Sub
    ''' <summary>
    ''' Stores foodNo as the counter, so it must run after the insert and before Cleartext empties
    ''' foodNo. Inserting ID 42 stores 42, and the next GetDocNo proposes 43.
    ''' </summary>
    Private Sub UpdateDocNo()
        gSQL = "Update RunDoc Set RunNo = ?"
        gSQL += " Where DocNo = 'FOO'"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = Connection
            .Parameters.Clear()
            ' OleDb binds ? placeholders by position, not by name, so the order of AddWithValue
            ' calls is what matters.
            .Parameters.AddWithValue("?", foodNo.Text)
            .ExecuteNonQuery()
        End With
    End Sub
    ''' <summary>
    ''' Loads the first row the table returns into the inputs, or leaves them unchanged when the
    ''' table is empty.
    ''' </summary>
    Private Sub showdata()
        gSQL = "select * from Foods_Train"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = Connection
            .Parameters.Clear()
        End With
        dr = cmd.ExecuteReader
        dr.Read()
        If dr.HasRows Then
            foodNo.Text = dr("Food_ID").ToString
            foodname.Text = dr("Food_name").ToString
            cboTR.SelectedValue = dr("TypeR_ID").ToString
            cboTF.SelectedValue = dr("TypeF_ID").ToString
            foodprice.Text = dr("Food_price").ToString
            foodCT.Text = dr("Food_country").ToString
            foodamper.Text = dr("Food_amper").ToString
            foodad.Text = dr("Food_address").ToString
            foodtel.Text = dr("Food_tel").ToString
            foodemail.Text = dr("Food_email").ToString
            foodcont.Text = dr("Food_contact").ToString
            foodcontt.Text = dr("Food_CTstatus").ToString
        End If
        dr.Close()
    End Sub
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' The pattern wraps the search text in %, so any ID containing it matches. Searching 12
        ' can hit 12, 112 or 120, and only the first row returned is shown.
        gSQL = "select * from Foods_Train where Food_ID Like ?"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = Connection
            .Parameters.Clear()
            .Parameters.AddWithValue("?", "%" & txtSearch.Text & "%")
        End With
        dr = cmd.ExecuteReader
        dr.Read()
        If dr.HasRows Then
            foodNo.Text = dr("Food_ID").ToString
            foodname.Text = dr("Food_name").ToString
            cboTR.SelectedValue = dr("TypeR_ID").ToString
            cboTF.SelectedValue = dr("TypeF_ID").ToString
            foodprice.Text = dr("Food_price").ToString
            foodCT.Text = dr("Food_country").ToString
            foodamper.Text = dr("Food_amper").ToString
            foodad.Text = dr("Food_address").ToString
            foodtel.Text = dr("Food_tel").ToString
            foodemail.Text = dr("Food_email").ToString
            foodcont.Text = dr("Food_contact").ToString
            foodcontt.Text = dr("Food_CTstatus").ToString
        Else
            MessageBox.Show("ไม่พบข้อมูลสินค้า")
            ' Closed here because Cleartext runs GetDocNo, which opens a new reader on the same
            ' command and connection.
            dr.Close()
            Cleartext()
        End If
        dr.Close()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        ' No column list is given, so the twelve values must follow the column order of
        ' Foods_Train, and the AddWithValue calls below must keep that same order.
        gSQL = "Insert Into Foods_Train Values ("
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
            .Parameters.AddWithValue("?", foodNo.Text)
            .Parameters.AddWithValue("?", foodname.Text)
            ' Convert.ToString turns a missing selection (Nothing) into an empty string.
            .Parameters.AddWithValue("?", Convert.ToString(cboTR.SelectedValue))
            .Parameters.AddWithValue("?", Convert.ToString(cboTF.SelectedValue))
            .Parameters.AddWithValue("?", foodprice.Text)
            .Parameters.AddWithValue("?", foodCT.Text)
            .Parameters.AddWithValue("?", foodamper.Text)
            .Parameters.AddWithValue("?", foodad.Text)
            .Parameters.AddWithValue("?", foodtel.Text)
            .Parameters.AddWithValue("?", foodemail.Text)
            .Parameters.AddWithValue("?", foodcont.Text)
            .Parameters.AddWithValue("?", foodcontt.Text)
            .ExecuteNonQuery()
        End With
        MessageBox.Show("เพิ่มรายการใหม่แล้ว",
"เพิ่มขอ้มูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Runs only after ExecuteNonQuery returns; if the insert throws, neither the counter nor
        ' the inputs change.
        UpdateDocNo()
        Cleartext()
    End Sub
    Private Sub Cleartext()
        txtSearch.Text = ""
        foodNo.Text = ""
        foodname.Text = ""
        cboTR.SelectedValue = ""
        cboTF.SelectedValue = ""
        foodprice.Text = ""
        foodCT.Text = ""
        foodamper.Text = ""
        foodad.Text = ""
        foodtel.Text = ""
        foodemail.Text = ""
        foodcont.Text = ""
        foodcontt.Text = ""
        GetDocNo()
    End Sub
    ''' <summary>
    ''' Performs the same reset as Cleartext, but keeps txtSearch and does not fetch a new ID.
    ''' </summary>
    Private Sub NewDoc()
        foodNo.Text = ""
        foodname.Text = ""
        cboTR.SelectedValue = ""
        cboTF.SelectedValue = ""
        foodprice.Text = ""
        foodCT.Text = ""
        foodamper.Text = ""
        foodad.Text = ""
        foodtel.Text = ""
        foodemail.Text = ""
        foodcont.Text = ""
        foodcontt.Text = ""
    End Sub
    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        ' Hides this form rather than closing it, so its inputs keep their values if it is shown
        ' again.
        DTbase.Show()
        Me.Hide()
    End Sub
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        gSQL = "Update Foods_Train Set Food_name = ?,"
        gSQL += "TypeR_ID = ?,"
        gSQL += "TypeF_ID = ?,"
        gSQL += "Food_price = ?,"
        gSQL += "Food_country = ?,"
        gSQL += "Food_amper = ?,"
        gSQL += "Food_address = ?,"
        gSQL += "Food_tel = ?,"
        gSQL += "Food_email = ?,"
        gSQL += "Food_contact = ?,"
        gSQL += "Food_CTstatus = ?"
        ' The ID placeholder comes last, so foodNo is added after the eleven SET values. If no row
        ' has that ID, nothing changes and the message still appears.
        gSQL += " Where Food_ID = ?"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = Connection
            .Parameters.Clear()
            .Parameters.AddWithValue("?", foodname.Text)
            .Parameters.AddWithValue("?", Convert.ToString(cboTR.SelectedValue))
            .Parameters.AddWithValue("?", Convert.ToString(cboTF.SelectedValue))
            .Parameters.AddWithValue("?", foodprice.Text)
            .Parameters.AddWithValue("?", foodCT.Text)
            .Parameters.AddWithValue("?", foodamper.Text)
            .Parameters.AddWithValue("?", foodad.Text)
            .Parameters.AddWithValue("?", foodtel.Text)
            .Parameters.AddWithValue("?", foodemail.Text)
            .Parameters.AddWithValue("?", foodcont.Text)
            .Parameters.AddWithValue("?", foodcontt.Text)
            .Parameters.AddWithValue("?", foodNo.Text)
            .ExecuteNonQuery()
        End With
        MessageBox.Show("แก้ไขรายการใหม่",
"แก้ไขข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Cleartext()
    End Sub
    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        Dim i As MsgBoxResult
        i = MessageBox.Show("ต้องการลบรายการหรือไม่",
"ยืนยันการลบ", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' Only a Yes answer deletes; a No answer leaves the data and the inputs as they are.
        If i = vbYes Then
            gSQL = "Delete From Foods_Train where Food_ID  = ?"
            Dim deleted As Integer
            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Connection = Connection
                .Parameters.Clear()
                ' The row deleted is the one shown in foodNo.
                .Parameters.AddWithValue("?", foodNo.Text)
                deleted = .ExecuteNonQuery()
            End With
            ' ExecuteNonQuery returns the number of rows removed, so zero means no record had the
            ' shown ID, and the search's not-found text appears instead.
            MessageBox.Show(If(deleted > 0, "ลบรายการแล้ว", "ไม่พบข้อมูลสินค้า"),
    "ลบข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' showdata fills the inputs from the first remaining row, and then Cleartext empties
            ' them again and proposes the next ID.
            showdata()
            Cleartext()
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Opens the restaurant search form without hiding this one.
        RestaurantSearchForm.Show()
    End Sub
End Class
End Namespace

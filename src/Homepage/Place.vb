' Maintains Place_Train venue records in a form through the shared DatabaseModule.Connection, with
' search by ID, insert, update and delete. New IDs come from the RunDoc row whose DocNo is 'PLA':
' GetDocNo shows RunNo + 1 in pno, and after an insert UpdateDocNo writes that ID back as the new
' RunNo. Every handler reuses the single cmd, gSQL and dr fields, resetting the command text,
' connection and parameters before it executes. Cleartext empties the inputs and fetches the next
' ID again, so after each insert, update or delete the form is ready for a new record.
Imports System.Data.OleDb
Namespace Homepage
Public Class Place

    ''' <summary>
    ''' Shared reader; it is closed after each use because OLE DB will not run another command on a
    ''' connection that still has an open reader.
    ''' </summary>
    Private dr As OleDbDataReader
    Private cmd As New OleDbCommand

    ''' <summary>
    ''' Rebuilt by each handler just before it is assigned to cmd.CommandText.
    ''' </summary>
    Private gSQL As String

    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        DTbase.Show()
        Hide()
    End Sub

    Private Sub Place_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Runs before Cleartext and GetDocNo, since both query through DatabaseModule.Connection.
        connectdatabase()
        Call Cleartext()
        Call GetDocNo()
    End Sub

    ''' <summary>
    ''' Proposes the next venue ID; for example, a RunNo of 41 puts "42" in pno.
    ''' </summary>
    Private Sub GetDocNo()
        gSQL = "Select * From RunDoc Where DocNo = 'PLA'"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = DatabaseModule.Connection
            dr = .ExecuteReader
        End With

        ' Read is called before HasRows is checked; if there is no 'PLA' row, pno keeps its
        ' current text, which is empty after Cleartext.
        dr.Read()
        If dr.HasRows Then
            pno.Text = dr.Item("RunNo") + 1
        End If

        dr.Close()

    End Sub

    ''' <summary>
    ''' Persists the ID in pno as the new counter, so after inserting 42 the next GetDocNo yields
    ''' 43.
    ''' </summary>
    Private Sub UpdateDocNo()
        gSQL = "Update RunDoc Set RunNo = ?"
        gSQL += " Where DocNo = 'PLA'"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = DatabaseModule.Connection
            .Parameters.Clear()
            ' OLE DB binds ? placeholders by position, not by name, so the order of additions is
            ' what matters.
            .Parameters.AddWithValue("@RunNo", pno.Text)
            .ExecuteNonQuery()
            .Parameters.Clear()
        End With

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

        ' Looks up the venue whose ID was typed into txtSearch.
        gSQL = "select * from Place_Train where Place_ID  = ?"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = DatabaseModule.Connection
            .Parameters.Clear()
            .Parameters.AddWithValue("@Place_ID", txtSearch.Text)
            dr = .ExecuteReader
            .Parameters.Clear()
        End With

        dr.Read()

        If dr.HasRows Then

            ' Loading pno with the found ID makes later update and delete clicks act on this
            ' record.
            pno.Text = dr.Item("Place_ID").ToString()

            pname.Text = dr.Item("Place_name").ToString()
            pprice.Text = dr.Item("Place_price").ToString()
            qtyp.Text = dr.Item("Place__qtyP").ToString()
            qty.Text = dr.Item("Place__qtyN").ToString()
            pCT.Text = dr.Item("Place_country").ToString()
            pemail.Text = dr.Item("Place_email").ToString()
            ptel.Text = dr.Item("Place_tel").ToString()
            padd.Text = dr.Item("Place_address").ToString()
            pcont.Text = dr.Item("Place_contact").ToString()
            pcontt.Text = dr.Item("Place_CTstatus").ToString()

        Else
            MessageBox.Show("ไม่พบข้อมูล")
            dr.Close()
            Call Cleartext()
        End If
        dr.Close()

    End Sub

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click

        ' No column list is given, so the 11 values must follow the physical column order of
        ' Place_Train.
        gSQL = "Insert Into Place_Train Values ("
        gSQL += "?,?,?,?,?,?,?,?,?,?,?)"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = DatabaseModule.Connection
            .Parameters.Clear()
            .Parameters.AddWithValue("@Place_ID", pno.Text)
            .Parameters.AddWithValue("@Place_name", pname.Text)
            .Parameters.AddWithValue("@Place_price", pprice.Text)
            .Parameters.AddWithValue("@Place__qtyP", qtyp.Text)
            .Parameters.AddWithValue("@Place__qtyN", qty.Text)
            .Parameters.AddWithValue("@Place_country", pCT.Text)
            .Parameters.AddWithValue("@Place_email", pemail.Text)
            .Parameters.AddWithValue("@Place_tel", ptel.Text)
            .Parameters.AddWithValue("@Place_address", padd.Text)
            .Parameters.AddWithValue("@Place_contact", pcont.Text)
            .Parameters.AddWithValue("@Place_CTstatus", pcontt.Text)
            .ExecuteNonQuery()
            .Parameters.Clear()
        End With

        MessageBox.Show("เพิ่มรายการใหม่แล้ว", "เพิ่มข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' UpdateDocNo must run before Cleartext, which empties pno.
        Call UpdateDocNo()
        Call Cleartext()

    End Sub

    Private Sub Cleartext()
        txtSearch.Text = ""
        pno.Text = ""
        pname.Text = ""
        pprice.Text = ""
        qtyp.Text = ""
        qty.Text = ""
        pCT.Text = ""
        pemail.Text = ""
        ptel.Text = ""
        padd.Text = ""
        pcont.Text = ""
        pcontt.Text = ""
        ' Refills pno with the next free ID, so the form never ends up with a blank ID.
        Call GetDocNo()

    End Sub

    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click

        ' The ten SET placeholders come first and Place_ID comes last, so the parameters below are
        ' added in that same order.
        gSQL = "Update Place_Train Set Place_name = ?,"
        gSQL += "Place_price = ?,"
        gSQL += "Place__qtyP = ?,"
        gSQL += "Place__qtyN = ?,"
        gSQL += "Place_country = ?,"
        gSQL += "Place_email = ?,"
        gSQL += "Place_tel = ?,"
        gSQL += "Place_address = ?,"
        gSQL += "Place_contact = ?,"
        gSQL += "Place_CTstatus = ?"
        gSQL += " Where Place_ID = ?"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = DatabaseModule.Connection
            .Parameters.Clear()
            .Parameters.AddWithValue("@Place_name", pname.Text)
            .Parameters.AddWithValue("@Place_price", pprice.Text)
            .Parameters.AddWithValue("@Place__qtyP", qtyp.Text)
            .Parameters.AddWithValue("@Place__qtyN", qty.Text)
            .Parameters.AddWithValue("@Place_country", pCT.Text)
            .Parameters.AddWithValue("@Place_email", pemail.Text)
            .Parameters.AddWithValue("@Place_tel", ptel.Text)
            .Parameters.AddWithValue("@Place_address", padd.Text)
            .Parameters.AddWithValue("@Place_contact", pcont.Text)
            .Parameters.AddWithValue("@Place_CTstatus", pcontt.Text)
            .Parameters.AddWithValue("@Place_ID", pno.Text)
            .ExecuteNonQuery()
            .Parameters.Clear()
        End With

        MessageBox.Show("แก้ไขรายการใหม่", "แก้ไขข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Call Cleartext()

    End Sub

    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        Dim ans As MsgBoxResult

        ans = MessageBox.Show("ต้องการลบรายการหรือไม่", "ยืนยันการลบ", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If ans = MsgBoxResult.Yes Then

            ' The key is the venue shown in pno.
            gSQL = "Delete From Place_Train where Place_ID  = ?"
            Dim deleted As Integer

            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Connection = DatabaseModule.Connection
                .Parameters.Clear()
                .Parameters.AddWithValue("@Place_ID", pno.Text)
                ' ExecuteNonQuery returns the number of affected rows; 0 means no venue had that
                ' ID, and this count chooses which message is shown.
                deleted = .ExecuteNonQuery()
                .Parameters.Clear()
            End With

            MessageBox.Show(If(deleted > 0, "ลบรายการแล้ว", "ไม่พบข้อมูล"), "ลบข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Call Cleartext()

        End If

    End Sub
End Class
End Namespace

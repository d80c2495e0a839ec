' Maintains narrator records in the Narretor_Train table through an OleDb connection opened by
' DatabaseModule. On load the fields are cleared and IdBox is pre-filled with the next number from
' the RunDoc counter row whose DocNo is NAR. Search fills the fields from one record, insert
' writes them as a new row and then advances the counter, and update and delete act on the record
' whose ID is in IdBox. All queries share one command and one reader field, and each action that
' finishes ends in Cleartext, which fetches the next number again.
Imports System.Data.OleDb
Namespace Homepage
Public Class Narretor
    ''' <summary>
    ''' Shared by GetDocNo and the search handler, each of which closes it after reading.
    ''' </summary>
    Dim dr As OleDbDataReader
    ''' <summary>
    ''' Reused by every query; each method resets the text and connection and clears the parameters
    ''' before executing.
    ''' </summary>
    Dim cmd As New OleDbCommand
    Dim gSQL As String

    Private Sub Narretor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DatabaseModule.connectdatabase()
        ' Cleartext already calls GetDocNo, so the next line repeats the same counter lookup.
        Cleartext()
        GetDocNo()

    End Sub

    ''' <summary>
    ''' Shows RunNo + 1 in IdBox; for example, a stored RunNo of 41 shows 42. If no NAR row exists,
    ''' IdBox keeps whatever it held.
    ''' </summary>
    Private Sub GetDocNo()
        gSQL = "Select * From RunDoc Where DocNo = 'NAR'"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = DatabaseModule.Connection
            .Parameters.Clear()
            dr = .ExecuteReader
        End With
        dr.Read()
        If dr.HasRows = True Then
            IdBox.Text = dr("RunNo") + 1
        Else

        End If
        dr.Close()

    End Sub

    ''' <summary>
    ''' Stores the current IdBox text as the new RunNo, so after inserting ID 42 the next GetDocNo
    ''' offers 43.
    ''' </summary>
    Private Sub UpdateDocNo()
        gSQL = "Update RunDoc Set RunNo = ?"
        gSQL = gSQL & " Where DocNo = 'NAR'"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = DatabaseModule.Connection
            .Parameters.Clear()
            ' OleDb binds ? placeholders by position, so the order in which parameters are added
            ' must match the SQL.
            .Parameters.AddWithValue("?", IdBox.Text)
            .ExecuteNonQuery()
        End With
    End Sub


    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

        gSQL = "select * from Narretor_Train where Nar_ID  = ?"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = DatabaseModule.Connection
            .Parameters.Clear()
            ' The search text is matched against Nar_ID.
            .Parameters.AddWithValue("?", txtSearch.Text)
            dr = .ExecuteReader
        End With
        dr.Read()
        If dr.HasRows = True Then
            ' Overwriting IdBox with the found ID makes later update and delete calls target this
            ' record.
            IdBox.Text = dr("Nar_ID").ToString
            narname.Text = dr("Nar_name").ToString
            nargeniuse.Text = dr("Nar_genius").ToString
            narstatus.Text = dr("Nar_Status").ToString
            narprice.Text = dr("Nar_price").ToString
            naradd.Text = dr("Nar_address").ToString
            nartel.Text = dr("Nar_tel").ToString
            naremail.Text = dr("Nar_email").ToString

        Else
            MessageBox.Show("ไม่พบข้อมูล")
            dr.Close()
            ' Clears the fields and restores the next counter number in IdBox.
            Cleartext()
        End If
        dr.Close()
    End Sub

    ''' <summary>
    ''' With no column list, the eight values must follow the table's column order: ID, name,
    ''' genius, status, price, address, tel and email.
    ''' </summary>
    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        gSQL = "Insert Into Narretor_Train Values ("
        gSQL = gSQL & "?,"
        gSQL = gSQL & "?,"
        gSQL = gSQL & "?,"
        gSQL = gSQL & "?,"
        gSQL = gSQL & "?,"
        gSQL = gSQL & "?,"
        gSQL = gSQL & "?,"
        gSQL = gSQL & "?)"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = DatabaseModule.Connection
            .Parameters.Clear()
            .Parameters.AddWithValue("?", IdBox.Text)
            .Parameters.AddWithValue("?", narname.Text)
            .Parameters.AddWithValue("?", nargeniuse.Text)
            .Parameters.AddWithValue("?", narstatus.Text)
            .Parameters.AddWithValue("?", narprice.Text)
            .Parameters.AddWithValue("?", naradd.Text)
            .Parameters.AddWithValue("?", nartel.Text)
            .Parameters.AddWithValue("?", naremail.Text)
            .ExecuteNonQuery()
        End With
        MessageBox.Show("เพิ่มรายการใหม่แล้ว", "เพิ่มข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' The counter is set to the ID just inserted, which is whatever IdBox held, even if it was
        ' typed over.
        UpdateDocNo()
        Cleartext()
    End Sub

    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        ' Rewrites seven fields of the row whose Nar_ID equals IdBox; the ID parameter is added
        ' last to match the final placeholder.
        gSQL = "Update Narretor_Train Set Nar_name =?,"
        gSQL = gSQL & "Nar_genius=?,"
        gSQL = gSQL & "Nar_Status=?,"
        gSQL = gSQL & "Nar_price=?,"
        gSQL = gSQL & "Nar_address=?,"
        gSQL = gSQL & "Nar_tel=?,"
        gSQL = gSQL & "Nar_email=?"
        gSQL = gSQL & " Where Nar_ID =?"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = DatabaseModule.Connection
            .Parameters.Clear()
            .Parameters.AddWithValue("?", narname.Text)
            .Parameters.AddWithValue("?", nargeniuse.Text)
            .Parameters.AddWithValue("?", narstatus.Text)
            .Parameters.AddWithValue("?", narprice.Text)
            .Parameters.AddWithValue("?", naradd.Text)
            .Parameters.AddWithValue("?", nartel.Text)
            .Parameters.AddWithValue("?", naremail.Text)
            .Parameters.AddWithValue("?", IdBox.Text)
            .ExecuteNonQuery()
        End With
        MessageBox.Show("แก้ไขรายการใหม่", "แก้ไขข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Cleartext()

    End Sub

    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        Dim ans As MsgBoxResult
        ans = MessageBox.Show("ต้องการลบรายการหรือไม่", "ยืนยันการลบ", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If ans = MsgBoxResult.Yes Then
            gSQL = "Delete From Narretor_Train where Nar_ID  = ?"
            Dim deleted As Integer
            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Connection = DatabaseModule.Connection
                .Parameters.Clear()
                ' The row removed is the one shown in IdBox.
                .Parameters.AddWithValue("?", IdBox.Text)
                ' Holds the number of affected rows; 0 means no row had this ID and selects the
                ' not-found message below.
                deleted = .ExecuteNonQuery()
            End With
            MessageBox.Show(If(deleted > 0, "ลบรายการแล้ว", "ไม่พบข้อมูล"), "ลบข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Cleartext()
        Else


        End If

    End Sub
    ''' <summary>
    ''' Empties all eight fields, then calls GetDocNo so that IdBox offers the next free number for
    ''' a new entry.
    ''' </summary>
    Private Sub Cleartext()
        IdBox.Text = ""
        narname.Text = ""
        nargeniuse.Text = ""
        narstatus.Text = ""
        narprice.Text = ""
        naradd.Text = ""
        nartel.Text = ""
        naremail.Text = ""
        GetDocNo()
    End Sub

    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        DTbase.Show()
        ' Hide keeps this form loaded, so its field contents remain if it is shown again.
        Me.Hide()

    End Sub
End Class
End Namespace

' A Windows form for looking up, adding, editing and deleting Institution_Train rows through
' OleDb, one record at a time in its text boxes. On load, and after every clear, it reads the
' 'INS' row of RunDoc and proposes RunNo + 1 as the next ID. A successful insert writes the used
' ID back to RunDoc. All methods share one command and one reader field on the shared Connection.
' Each query therefore rebuilds the command text and parameters, and closes its reader before the
' next query runs.
Imports System.Data.OleDb
Namespace Homepage
Public Class Institution
    ''' <summary>
    ''' Reader shared by every query method; each method closes it before another query runs through
    ''' the same command.
    ''' </summary>
    Dim dr As OleDbDataReader
    ''' <summary>
    ''' One command reused for every statement; each use resets CommandText and clears Parameters so
    ''' no value from the previous statement is sent along.
    ''' </summary>
    Dim cmd As New OleDbCommand
    Dim gSQL As String

    ''' <summary>
    ''' The connection must be ready before GetDocNo, which runs a query on Connection.
    ''' </summary>
    Private Sub Institution_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call connectdatabase()
        Call GetDocNo()

    End Sub

    ''' <summary>
    ''' Proposes the next ID from the RunDoc counter: if RunNo is 5 the ID box shows 6. When no
    ''' 'INS' row exists, the box keeps its current text.
    ''' </summary>
    Private Sub GetDocNo()
        gSQL = "Select * From RunDoc Where DocNo = 'INS'"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Parameters.Clear()
            .Connection = Connection
            dr = .ExecuteReader
        End With
        dr.Read()
        ' Guards the read of RunNo, which would throw when Read found no row.
        If dr.HasRows Then
            AgencyIdTextBox.Text = (dr.Item("RunNo") + 1)
        Else
        End If
        dr.Close()
    End Sub

    ''' <summary>
    ''' Stores the ID box text as the new RunNo, so after inserting ID 6 the next GetDocNo proposes
    ''' 7; a hand-typed ID moves the counter to that value instead.
    ''' </summary>
    Private Sub UpdateDocNo()
        gSQL = "Update RunDoc Set RunNo = ?"
        gSQL += " Where DocNo = 'INS'"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Parameters.Clear()
            ' OleDb binds ? placeholders by position, so the name "@RunNo" is only a label.
            .Parameters.AddWithValue("@RunNo", AgencyIdTextBox.Text)
            .Connection = Connection
            .ExecuteNonQuery()
        End With
    End Sub

    ''' <summary>
    ''' Fills the form from the first row Institution_Train returns, with no filter, using the same
    ''' field mapping as the search handler.
    ''' </summary>
    Private Sub showdata()
        gSQL = "select * from Institution_Train"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Parameters.Clear()
            .Connection = Connection
            dr = .ExecuteReader
        End With
        dr.Read()
        If dr.HasRows Then
            AgencyIdTextBox.Text = dr.Item("Ins_ID").ToString
            isnname.Text = dr.Item("Ins_name").ToString
            CountryTextBox.Text = dr.Item("Ins_country").ToString
            isntel.Text = dr.Item("Ins_tel").ToString
            isnemail.Text = dr.Item("Ins_email").ToString
            isnad.Text = dr.Item("Ins_address").ToString
            isncont.Text = dr.Item("Ins_contact").ToString
            isncontt.Text = dr.Item("Ins_CTstatus").ToString
        Else
            MessageBox.Show("ไม่พบข้อมูลสินค้า")
            ' Closed before Cleartext because Cleartext calls GetDocNo, which opens a new reader
            ' through the same command.
            dr.Close()
            Call Cleartext()
            txtSearch.Text = ""
        End If
        dr.Close()
    End Sub

    ''' <summary>
    ''' Empties every field, then refills the ID box with the next counter number so the form is
    ''' ready for a new entry.
    ''' </summary>
    Private Sub Cleartext()
        txtSearch.Text = ""
        AgencyIdTextBox.Text = ""
        isnname.Text = ""
        CountryTextBox.Text = ""
        isntel.Text = ""
        isnemail.Text = ""
        isnad.Text = ""
        isncont.Text = ""
        isncontt.Text = ""
        Call GetDocNo()
    End Sub

    ''' <summary>
    ''' Loads the record whose Ins_ID equals the search box text; on no match it reports this,
    ''' clears the form and proposes a fresh ID.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        gSQL = "select * from Institution_Train where Ins_ID  = ?"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Parameters.Clear()
            .Parameters.AddWithValue("@Ins_ID", txtSearch.Text)
            .Connection = Connection
            dr = .ExecuteReader
        End With
        dr.Read()
        If dr.HasRows Then
            AgencyIdTextBox.Text = dr.Item("Ins_ID").ToString
            isnname.Text = dr.Item("Ins_name").ToString
            CountryTextBox.Text = dr.Item("Ins_country").ToString
            isntel.Text = dr.Item("Ins_tel").ToString
            isnemail.Text = dr.Item("Ins_email").ToString
            isnad.Text = dr.Item("Ins_address").ToString
            isncont.Text = dr.Item("Ins_contact").ToString
            isncontt.Text = dr.Item("Ins_CTstatus").ToString
        Else
            MessageBox.Show("ไม่พบข้อมูลสินค้า")
            ' Must close first, since Cleartext opens its own reader through cmd.
            dr.Close()
            Call Cleartext()
            txtSearch.Text = ""
        End If
        dr.Close()
    End Sub

    ''' <summary>
    ''' Saves the form as a new row under the proposed or typed ID; the counter advances only when
    ''' the insert succeeds.
    ''' </summary>
    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        Try
            ' The column list names the eight columns the values fill; Ins_price keeps its default.
            gSQL = "Insert into Institution_Train (Ins_ID,Ins_name,Ins_country,Ins_tel,Ins_email,Ins_address,Ins_contact,Ins_CTstatus) Values ("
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
                .Parameters.Clear()
                ' Values are added in column-list order, which is the order the positional
                ' placeholders follow.
                .Parameters.AddWithValue("@Ins_ID", AgencyIdTextBox.Text)
                .Parameters.AddWithValue("@Ins_name", isnname.Text)
                .Parameters.AddWithValue("@Ins_country", CountryTextBox.Text)
                .Parameters.AddWithValue("@Ins_tel", isntel.Text)
                .Parameters.AddWithValue("@Ins_email", isnemail.Text)
                .Parameters.AddWithValue("@Ins_address", isnad.Text)
                .Parameters.AddWithValue("@Ins_contact", isncont.Text)
                .Parameters.AddWithValue("@Ins_CTstatus", isncontt.Text)
                .Connection = Connection
                .ExecuteNonQuery()
            End With
            MessageBox.Show("เพิ่มรายการใหม่แล้ว", "เพิ่มขอ้มูล", MessageBoxButtons.OK,
                            MessageBoxIcon.Information)
            ' Runs before Cleartext so that its GetDocNo reads the counter just written.
            Call UpdateDocNo()
            Call Cleartext()
        Catch ex As Exception
            ' Reached on any failure in the Try, including one from UpdateDocNo; the error itself is
            ' shown under the message.
            MessageBox.Show("มีรหัสนี้แล้วไม่สามารถเพิ่มได้" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        Dim Response As MsgBoxResult
        Response = MessageBox.Show("ต้องการลบรายการหรือไม่", "ยืนยันการลบ", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' MessageBox.Show returns a DialogResult; DialogResult.Yes and MsgBoxResult.Yes share the
        ' value 6, so the comparison holds.
        If Response = MsgBoxResult.Yes Then
            ' Deletes the agency shown in the ID field.
            gSQL = "Delete From Institution_Train where Ins_ID  = ?"
            Dim deleted As Integer
            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Parameters.Clear()
                .Parameters.AddWithValue("@Ins_ID", AgencyIdTextBox.Text)
                .Connection = Connection
                ' The returned row count is 0 when no row had that ID, which selects the not-found
                ' message below.
                deleted = .ExecuteNonQuery()
            End With
            MessageBox.Show(If(deleted > 0, "ลบรายการแล้ว", "ไม่พบข้อมูลสินค้า"), "ลบข้อมูล", MessageBoxButtons.OK,
                            MessageBoxIcon.Information)
            Call Cleartext()
            txtSearch.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Writes the edited fields to the row whose ID is in the ID box; the ID itself is never
    ''' changed, and the same message appears even when no row matches.
    ''' </summary>
    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        gSQL = "Update Institution_Train Set Ins_name =?,"
        gSQL += "Ins_country=?,"
        gSQL += "Ins_tel=?,"
        gSQL += "Ins_email=?,"
        gSQL += "Ins_address=?,"
        gSQL += "Ins_contact=?,"
        gSQL += "Ins_CTstatus=?"
        gSQL += " Where Ins_ID =?"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Parameters.Clear()
            .Parameters.AddWithValue("@Ins_name", isnname.Text)
            .Parameters.AddWithValue("@Ins_country", CountryTextBox.Text)
            .Parameters.AddWithValue("@Ins_tel", isntel.Text)
            .Parameters.AddWithValue("@Ins_email", isnemail.Text)
            .Parameters.AddWithValue("@Ins_address", isnad.Text)
            .Parameters.AddWithValue("@Ins_contact", isncont.Text)
            .Parameters.AddWithValue("@Ins_CTstatus", isncontt.Text)
            ' Added last because the Where placeholder comes after the seven Set placeholders.
            .Parameters.AddWithValue("@Ins_ID", AgencyIdTextBox.Text)
            .Connection = Connection
            .ExecuteNonQuery()
        End With
        MessageBox.Show("แก้ไขรายการใหม่", "แก้ไขข้อมูล", MessageBoxButtons.OK,
            MessageBoxIcon.Information)
        Call Cleartext()
    End Sub

    ''' <summary>
    ''' Hides this form rather than closing it, so its field values stay in memory while DTbase is
    ''' shown.
    ''' </summary>
    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        DTbase.Show()
        Me.Hide()
    End Sub

End Class

End Namespace

' Lets the user pick an institution from the Institution_Train table. On load every row is listed
' in InstitutionGrid, typing in txtSearch re-queries by Ins_name, and a double-click sends the
' chosen row's name and price to addem and closes the form. One shared cmd and dr serve every
' query, so each reader is closed before the next query runs.
Imports System.Data.OleDb
Namespace Homepage
Public Class InstitutionSearchForm
    Dim dr As OleDbDataReader
    Dim cmd As New OleDbCommand
    Dim gSQL As String
    Private Sub InstitutionSearchForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' connectdatabase is called ahead of any query on DatabaseModule.Connection; SetGrid here
        ' does nothing unless the grid already holds rows.
        Call connectdatabase()
        Call SetGrid()
        Call Showdata()
    End Sub
    Private Sub SetGrid()
        ' Headers and widths are set by position to match the nine columns of the SELECT, so
        ' changing the query's column order means changing these indexes too.
        If InstitutionGrid.RowCount > 0 Then
            InstitutionGrid.Columns(0).HeaderText = "รหัสหน่วยงาน"
            InstitutionGrid.Columns(1).HeaderText = "ชื่อหน่วยงาน"
            InstitutionGrid.Columns(1).Width = 150
            InstitutionGrid.Columns(2).HeaderText = "จังหวัดหน่วยงาน"
            InstitutionGrid.Columns(3).HeaderText = "เบอร์โทรศัพท์หน่วยงาน"
            InstitutionGrid.Columns(3).Width = 120
            InstitutionGrid.Columns(4).HeaderText = "อีเมล์หน่วยงาน"
            InstitutionGrid.Columns(5).HeaderText = "ที่อยู่หน่วยงาน"
            InstitutionGrid.Columns(6).HeaderText = "ชื่อผู้ติดต่อ"
            InstitutionGrid.Columns(7).HeaderText = "ตำแหน่งผู้ติดต่อ"
            InstitutionGrid.Columns(8).HeaderText = "ราคา"
        End If
    End Sub
    Private Sub Showdata()
        Dim dt As New DataTable
        gSQL = "Select Ins_ID,Ins_name,Ins_country,Ins_tel,Ins_email,Ins_address,Ins_contact,Ins_CTstatus,Ins_price  From Institution_Train"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = DatabaseModule.Connection
            dr = .ExecuteReader
            ' An empty result leaves the grid as it was; the reader is still closed below so the
            ' shared command can run again.
            If dr.HasRows Then
                dt.Load(dr)
                InstitutionGrid.DataSource = dt
                Call SetGrid()
            End If
            dr.Close()
        End With
    End Sub

    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
        Dim dt As New DataTable
        gSQL = "Select Ins_ID,Ins_name,Ins_country,Ins_tel,Ins_email,Ins_address,Ins_contact,Ins_CTstatus,Ins_price  From Institution_Train  Where Ins_name Like ?"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            ' Parameters are cleared because cmd is reused on each keystroke; the ? placeholder is
            ' bound by position, and surrounding the text with % matches it anywhere in Ins_name,
            ' e.g. %bank%.
            .Parameters.Clear()
            .Parameters.AddWithValue("@search", "%" & txtSearch.Text & "%")
            .Connection = DatabaseModule.Connection
            dr = .ExecuteReader
            If dr.HasRows Then
                dt.Load(dr)
                InstitutionGrid.DataSource = dt
                Call SetGrid()
            Else
                InstitutionGrid.DataSource = dt
            End If
            dr.Close()
        End With
    End Sub

    Private Sub InstitutionGrid_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles InstitutionGrid.CellMouseDoubleClick
        ' A RowIndex of -1 means the header was clicked; cell 1 is Ins_name and cell 8 is
        ' Ins_price in the query's column order.
        If e.RowIndex >= 0 Then
            addem.TextBox6.Text = InstitutionGrid.Rows(e.RowIndex).Cells(1).Value
            addem.TextBox5.Text = InstitutionGrid.Rows(e.RowIndex).Cells(8).Value
            Me.Close()
        End If

    End Sub
End Class
End Namespace

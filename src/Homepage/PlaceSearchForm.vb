' Lists rows of the Place_Train table in a grid, filters them by place name on each keystroke, and
' sends the chosen place's name and price back to addem. Load must call connectdatabase before
' Showdata, because both queries use Connection. One shared cmd and reader serve both queries.
' Each result goes into a new DataTable bound to PlaceGrid, and then SetGrid relabels the eleven
' columns.
Imports System.Data.OleDb
Namespace Homepage
Public Class PlaceSearchForm
    Dim dr As OleDbDataReader
    Dim cmd As New OleDbCommand
    Dim gSQL As String
    Private Sub PlaceSearchForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        connectdatabase()
        SetGrid()
        Showdata()
    End Sub
    ''' <summary>
    ''' Indexes 0 to 10 match the eleven columns selected below, in order. Columns 1 and 3 are
    ''' widened. The RowCount guard leaves the call from Load, made before any data is bound, with
    ''' nothing to do.
    ''' </summary>
    Private Sub SetGrid()
        If PlaceGrid.RowCount > 0 Then
            PlaceGrid.Columns(0).HeaderText = "รหัสสถานที่"
            PlaceGrid.Columns(1).HeaderText = "ชื่อสถานที่"
            PlaceGrid.Columns(1).Width = 150
            PlaceGrid.Columns(2).HeaderText = "ราคา"
            PlaceGrid.Columns(3).HeaderText = "บรรจุ"
            PlaceGrid.Columns(3).Width = 120
            PlaceGrid.Columns(4).HeaderText = "จำนวน"
            PlaceGrid.Columns(5).HeaderText = "จังหวัดสถานที่"
            PlaceGrid.Columns(6).HeaderText = "อีเมล์สถานที่"
            PlaceGrid.Columns(7).HeaderText = "เบอร์โทรศัพท์"
            PlaceGrid.Columns(8).HeaderText = "ที่อยู่สถานที่"
            PlaceGrid.Columns(9).HeaderText = "ชื่อผู้ติดต่อ"
            PlaceGrid.Columns(10).HeaderText = "ตำแหน่งผู้ติดต่อ"
        End If
    End Sub
    Private Sub Showdata()
        Dim dt As New DataTable
        ' The column order here fixes the cell indexes used by SetGrid and the double-click
        ' handler, so reordering it shifts both.
        gSQL = "Select Place_ID,Place_name,Place_price,Place__qtyP,Place__qtyN,Place_country,Place_email,Place_tel,Place_address," & vbCrLf &
            "Place_contact,Place_CTstatus From Place_Train"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = Connection
            dr = .ExecuteReader
            If dr.HasRows Then
                dt.Load(dr)
                PlaceGrid.DataSource = dt
                SetGrid()
            End If
            dr.Close()
        End With

    End Sub

    ''' <summary>
    ''' The pattern is %text%, so "ban" matches any place name containing "ban". An empty box gives
    ''' "%%", which returns every row with a non-null name.
    ''' </summary>
    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
        Dim dt As New DataTable
        gSQL = "Select Place_ID,Place_name,Place_price,Place__qtyP,Place__qtyN,Place_country,Place_email,Place_tel,Place_address," & vbCrLf &
            "Place_contact,Place_CTstatus From Place_Train  Where Place_name Like ?"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = Connection
            ' OleDb matches parameters to ? marks by position. Clearing first keeps exactly one
            ' value on the shared cmd across keystrokes.
            .Parameters.Clear()
            .Parameters.AddWithValue("@name", "%" & txtSearch.Text & "%")
            dr = .ExecuteReader
            If dr.HasRows Then
                dt.Load(dr)
                PlaceGrid.DataSource = dt
                SetGrid()
            Else
                ' With no matches, the empty table is bound so the grid shows nothing instead of
                ' the previous results.
                PlaceGrid.DataSource = dt
            End If
            dr.Close()
        End With
    End Sub

    Private Sub PlaceGrid_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles PlaceGrid.CellMouseDoubleClick
        ' Header double-clicks give RowIndex -1 and are ignored.
        If e.RowIndex < 0 Then
            Return
        End If

        ' Cell 1 is Place_name and cell 2 is Place_price. The form closes once both values are
        ' copied.
        addem.TextBox7.Text = PlaceGrid.Rows(e.RowIndex).Cells(1).Value
        addem.TextBox2.Text = PlaceGrid.Rows(e.RowIndex).Cells(2).Value

        Me.Close()

    End Sub
End Class
End Namespace

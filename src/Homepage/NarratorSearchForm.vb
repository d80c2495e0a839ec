' Lists rows of the Narretor_Train table in a grid, narrows them by name as the user types, and
' sends the chosen row's name and price back to addem. Load calls connectdatabase first, because
' Showdata and the search handler both read Connection. Both queries share one cmd and dr. Each
' loads a fresh DataTable and then calls SetGrid, so the headers follow the eight selected columns
' in order.
Imports System.Data.OleDb
Namespace Homepage
Public Class NarratorSearchForm
    Dim dr As OleDbDataReader
    Dim cmd As New OleDbCommand
    Dim gSQL As String
    Private Sub NarratorSearchForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        connectdatabase()
        SetGrid()
        Showdata()
    End Sub
    ''' <summary>
    ''' Indexes 0 to 7 follow the column order of the SELECT lists. The RowCount check skips this
    ''' while nothing is bound, as on the first call from Load.
    ''' </summary>
    Private Sub SetGrid()
        If NarratorGrid.RowCount > 0 Then
            NarratorGrid.Columns(0).HeaderText = "รหัสวิทยากร"
            NarratorGrid.Columns(1).HeaderText = "ชื่อวิทยากร"
            NarratorGrid.Columns(1).Width = 150
            NarratorGrid.Columns(2).HeaderText = "ความชำนวญ"
            NarratorGrid.Columns(3).HeaderText = "ตำแหน่งวิทยากร"
            NarratorGrid.Columns(4).HeaderText = "อัตราค่าวิทยากร"
            NarratorGrid.Columns(5).HeaderText = "ที่อยู่วิทยากร"
            NarratorGrid.Columns(6).HeaderText = "เบอร์โทรศัพท์วิทยากร"
            NarratorGrid.Columns(7).HeaderText = "อีเมล์วิทยากร"
        End If
    End Sub
    Private Sub Showdata()
        Dim dt As New DataTable
        gSQL = "Select Nar_ID,Nar_name,Nar_genius,Nar_Status,Nar_price,Nar_address,Nar_tel,Nar_email " & vbCrLf &
            "From Narretor_Train"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = Connection
            dr = .ExecuteReader
            If dr.HasRows Then
                dt.Load(dr)
                NarratorGrid.DataSource = dt
                SetGrid()
            End If
            dr.Close()
        End With

    End Sub

    ''' <summary>
    ''' Runs on every keystroke. The text is wrapped as %text%, so typing "an" matches any name
    ''' containing "an". An empty box gives "%%", which matches every non-null name.
    ''' </summary>
    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
        Dim dt As New DataTable
        gSQL = "Select Nar_ID,Nar_name,Nar_genius,Nar_Status,Nar_price,Nar_address,Nar_tel,Nar_email " & vbCrLf &
            "From Narretor_Train Where Nar_name Like ?"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = Connection
            ' OleDb binds ? placeholders by position, not by the "@name" label. The single
            ' parameter is cleared and added again each time so that only one stays on the shared
            ' cmd.
            .Parameters.Clear()
            .Parameters.AddWithValue("@name", "%" & txtSearch.Text & "%")
            dr = .ExecuteReader
            If dr.HasRows Then
                dt.Load(dr)
                NarratorGrid.DataSource = dt
                SetGrid()
            Else
                ' Binding the empty, never-loaded table clears the grid when nothing matches.
                NarratorGrid.DataSource = dt
            End If
            dr.Close()
        End With
    End Sub

    Private Sub NarratorGrid_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles NarratorGrid.CellMouseDoubleClick
        ' A double-click on the header row reports RowIndex -1, which has no data row.
        If e.RowIndex < 0 Then
            Return
        End If

        ' Cell 1 is Nar_name and cell 4 is Nar_price, by their position in the SELECT list.
        addem.TextBox9.Text = NarratorGrid.Rows(e.RowIndex).Cells(1).Value
        addem.TextBox1.Text = NarratorGrid.Rows(e.RowIndex).Cells(4).Value

        Me.Close()

    End Sub
End Class
End Namespace

Imports System.Reflection
Imports System.Threading
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test on a UI thread of its own, so the screens' default instances (My.Forms) are new for
''' each test, on a fresh database made from the program's own Database/hr.sql.
''' </summary>
Public Module Ui
    ''' <summary>The text of every MessageBox shown, in order; each is answered with Answer.</summary>
    Public Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.Yes
    Private Database As String

    Public Sub Run(test As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Thread(
            Sub()
                Try
                    UseNewDatabase()
                    Messages.Clear()
                    Answer = DialogResult.Yes
                    Dim closer As New Windows.Forms.Timer With {.Interval = 100}
                    AddHandler closer.Tick, AddressOf CloseMessageBox
                    closer.Start()
                    test()
                    closer.Stop()
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each open In Application.OpenForms.Cast(Of Form).ToList()
                        open.Dispose()
                    Next
                End Try
            End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
    End Sub

    Private Sub UseNewDatabase()
        Dim file = IO.Path.GetTempFileName()
        Using db As New SqliteConnection("Data Source=" & file)
            db.Open()
            Using create As New SqliteCommand(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database", "hr.sql")), db)
                create.ExecuteNonQuery()
            End Using
        End Using
        Database = "Data Source=" & file
        Homepage.DatabaseModule.Connection.Close()
        Homepage.DatabaseModule.Connection.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;" & Database
    End Sub

    Private Sub CloseMessageBox(sender As Object, e As EventArgs)
        For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            Messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
            box.DialogResult = Answer
        Next
    End Sub

    ''' <summary>Raises a control's Click, as a mouse click would.</summary>
    Public Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Runs the given SQL on the test's database and gives the first column of the first row.</summary>
    Public Function Query(sql As String) As Object
        Using db As New SqliteConnection(Database)
            db.Open()
            Return New SqliteCommand(sql, db).ExecuteScalar()
        End Using
    End Function
End Module

Public Module Screens
    ''' <summary>Every text box of a screen but the given ones.</summary>
    Public Function Boxes(screen As Control, ParamArray skip() As Control) As List(Of TextBoxBase)
        Dim found As New List(Of TextBoxBase)
        For Each child As Control In screen.Controls
            If TypeOf child Is TextBoxBase AndAlso Not skip.Contains(child) Then found.Add(child)
            found.AddRange(Boxes(child, skip))
        Next
        Return found
    End Function

    ''' <summary>Types each box's own name into it, so a field bound to the wrong column shows.</summary>
    Public Sub FillWithNames(boxes As List(Of TextBoxBase))
        boxes.ForEach(Sub(box) box.Text = box.Name)
    End Sub

    Public Sub AssertNames(boxes As List(Of TextBoxBase))
        Assert.Equal(boxes.Select(Function(box) box.Name), boxes.Select(Function(box) box.Text))
    End Sub

    Public Function All(screen As Control) As List(Of Control)
        Dim found As New List(Of Control)
        For Each child As Control In screen.Controls
            found.Add(child)
            found.AddRange(All(child))
        Next
        Return found
    End Function

    Public Sub DoubleClickRow(grid As DataGridView, row As Integer)
        Dim args As New DataGridViewCellMouseEventArgs(0, row, 1, 1, New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0))
        GetType(DataGridView).GetMethod("OnCellMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {args})
    End Sub

    ''' <summary>A name that matches nothing empties the picker's grid; clearing the box lists every row again.</summary>
    Public Sub NoMatchEmptiesTheGrid(searchBox As TextBox, grid As DataGridView)
        Dim all = Column(grid, 0)
        searchBox.Text = "ไม่มีชื่อนี้"
        Assert.Empty(Column(grid, 0))
        searchBox.Text = ""
        Assert.Equal(all, Column(grid, 0))
    End Sub

    Public Function Column(grid As DataGridView, index As Integer) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(index).Value)).ToList()
    End Function
End Module

Imports Homepage

''' <summary>The record screens of DTbase, Leave and Welfare, run as the menu opens them.</summary>
Public Class RecordScreenTests
    ''' <summary>
    ''' Shows DTbase, clicks the button the selector picks and returns the one other visible form.
    ''' Single throws if the click opened no form or more than one, so each record screen must be
    ''' the only extra window.
    ''' </summary>
    Private Shared Function OpenFromDTbase(button As Func(Of DTbase, Button)) As Form
        Dim menu = My.MyProject.Forms.DTbase
        menu.Show()
        Ui.Click(button(menu))
        Return Application.OpenForms.Cast(Of Form).Single(Function(f) f.Visible AndAlso f IsNot menu)
    End Function

    <Fact>
    Public Sub EmployeeAddSearchUpdateDelete()
        Ui.Run(
            Sub()
                Dim screen = CType(OpenFromDTbase(Function(m) m.Button1), Employee)
                ' Three employee types and two salary types fill the combos. emNo shows the next
                ' number, 1 while the EMP counter has no value.
                Assert.Equal(3, screen.cbotypeem.Items.Count)
                Assert.Equal(2, screen.cbotypesalary.Items.Count)
                Assert.Equal("1", screen.emNo.Text)
                Dim boxes = Screens.Boxes(screen, screen.txtSearch, screen.emNo)
                ' Every gathered box gets its own name as text, so after the search AssertNames
                ' can catch a field that came back empty or in the wrong box.
                Screens.FillWithNames(boxes)
                screen.cbotypeem.SelectedValue = "2"
                screen.cboedu.SelectedValue = "3"
                screen.cbotypesalary.SelectedValue = "2"
                screen.cbotypeSd.SelectedValue = "1"
                ' The first add stores record 1 and sets RunNo for EMP to 1, so emNo moves to 2.
                ' The second add, with only the name changed, stores record 2.
                Ui.Click(screen.Button1)
                Assert.Equal(1L, Ui.Query("Select RunNo From RunDoc Where DocNo = 'EMP'"))
                Assert.Equal("2", screen.emNo.Text)
                screen.emname.Text = "มานะ อดทน"
                Ui.Click(screen.Button1)
                Assert.Equal("มานะ อดทน", Ui.Query("Select Employee_name From Employeee Where Employee_ID = '2'"))

                ' Searching ID 1 must restore every box and all four combo values.
                screen.txtSearch.Text = "1"
                Ui.Click(screen.PictureBox2)
                Screens.AssertNames(boxes)
                Assert.Equal({"2", "3", "2", "1"}, {screen.cbotypeem.SelectedValue, screen.cboedu.SelectedValue, screen.cbotypesalary.SelectedValue, screen.cbotypeSd.SelectedValue})

                screen.emname.Text = "สมหญิง รักงาน"
                ' Button3 updates the record on screen, ID 1, with the new name.
                Ui.Click(screen.Button3)
                Assert.Equal("สมหญิง รักงาน", Ui.Query("Select Employee_name From Employeee Where Employee_ID = '1'"))

                ' No record on screen: emNo holds the next number, and nothing is deleted.
                Ui.Click(screen.Button2)
                ' The search loads record 1. Then the search box is changed to 2, yet the delete
                ' removes record 1, the one on screen, leaving only record 2.
                screen.txtSearch.Text = "1"
                Ui.Click(screen.PictureBox2)
                screen.txtSearch.Text = "2"
                Ui.Click(screen.Button2)
                Assert.Equal("2", Ui.Query("Select Group_Concat(Employee_ID) From Employeee"))
                ' The messages come in order: two add notices and the update notice. Then the
                ' empty-screen delete asks first and reports not found. Last come the second
                ' delete's prompt and its done notice.
                Assert.Equal({"เพิ่มรายการใหม่แล้ว", "เพิ่มรายการใหม่แล้ว", "แก้ไขรายการใหม่", "ต้องการลบรายการหรือไม่", "ไม่พบข้อมูลสินค้า", "ต้องการลบรายการหรือไม่", "ลบรายการแล้ว"}, Ui.Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub EmployeeWithAnIdThatExistsIsRefusedAndAnUnknownIdIsNotFound()
        Ui.Run(
            Sub()
                Dim screen = CType(OpenFromDTbase(Function(m) m.Button1), Employee)
                screen.emname.Text = "สมชาย"
                ' The first add takes ID 1. Forcing emNo back to 1 makes the second add collide,
                ' so both the stored name and RunNo stay unchanged.
                Ui.Click(screen.Button1)
                screen.emNo.Text = "1"
                screen.emname.Text = "อีกคน"
                Ui.Click(screen.Button1)
                Assert.Equal("สมชาย", Ui.Query("Select Employee_name From Employeee Where Employee_ID = '1'"))
                Assert.Equal(1L, Ui.Query("Select RunNo From RunDoc Where DocNo = 'EMP'"))

                ' An unknown ID clears the name and puts the next number, 2, back in emNo.
                screen.txtSearch.Text = "99"
                Ui.Click(screen.PictureBox2)
                Assert.Equal({"", "2"}, {screen.emname.Text, screen.emNo.Text})
                Assert.Equal(3, Ui.Messages.Count)
                ' The refusal message starts with the screen's own text and a line break, followed
                ' by the SQLite error text.
                Assert.StartsWith("มีรหัสนี้แล้ว" & vbCrLf, Ui.Messages(1))
                Assert.Contains("UNIQUE constraint failed", Ui.Messages(1))
                Assert.Equal("ไม่พบข้อมูลสินค้า", Ui.Messages(2))
            End Sub)
    End Sub

    ''' <summary>
    ''' Adds record 1 with every box holding its own name and record 2 after it, searches 1 back by
    ''' ID and renames it; a search that finds nothing leaves the next number, a delete with no
    ''' record on screen deletes nothing, and a delete removes the record on screen whatever the
    ''' search box holds. The database is checked after each step.
    ''' </summary>
    Private Shared Sub AddSearchUpdateDelete(screen As Form, idBox As TextBox, searchBox As TextBox, nameBox As TextBox,
                                             add As Control, search As Control, update As Control, delete As Control,
                                             docNo As String, table As String, idColumn As String, nameColumn As String, notFound As String)
        Assert.Equal("1", idBox.Text)
        ' Two adds leave this document's counter at 2, so after a failed search the ID box shows
        ' 3.
        Dim boxes = Screens.Boxes(screen, searchBox, idBox)
        Screens.FillWithNames(boxes)
        Ui.Click(add)
        Assert.Equal("2", idBox.Text)
        nameBox.Text = "ที่สอง"
        Ui.Click(add)
        ' The counter row is found by the docNo passed in, for example INS for institutions.
        Assert.Equal(2L, Ui.Query("Select RunNo From RunDoc Where DocNo = '" & docNo & "'"))
        Assert.Equal("ที่สอง", Ui.Query("Select " & nameColumn & " From " & table & " Where " & idColumn & " = '2'"))
        searchBox.Text = "1"
        Ui.Click(search)
        Screens.AssertNames(boxes)
        nameBox.Text = "ชื่อใหม่"
        Ui.Click(update)
        Assert.Equal("ชื่อใหม่", Ui.Query("Select " & nameColumn & " From " & table & " Where " & idColumn & " = '1'"))
        ' ID 99 is unknown, so the ID box falls back to the next number: two records exist, giving
        ' 3.
        searchBox.Text = "99"
        Ui.Click(search)
        Assert.Equal("3", idBox.Text)
        ' No record is on screen here, so this delete only asks and then reports notFound.
        Ui.Click(delete)
        searchBox.Text = "1"
        Ui.Click(search)
        searchBox.Text = "2"
        Ui.Click(delete)
        Assert.Equal("2", Ui.Query("Select Group_Concat(" & idColumn & ") From " & table))
        ' notFound is passed in because its text differs by screen. It comes once after the failed
        ' search and again after the empty delete.
        Assert.Equal({"เพิ่มรายการใหม่แล้ว", "เพิ่มรายการใหม่แล้ว", "แก้ไขรายการใหม่", notFound, "ต้องการลบรายการหรือไม่", notFound, "ต้องการลบรายการหรือไม่", "ลบรายการแล้ว"}, Ui.Messages)
    End Sub

    <Fact>
    Public Sub InstitutionAddSearchUpdateDelete()
        Ui.Run(
            Sub()
                ' DTbase Button2 opens the institution screen. Its picture boxes 6, 1, 7 and 8 act
                ' as add, search, update and delete.
                Dim screen = CType(OpenFromDTbase(Function(m) m.Button2), Institution)
                AddSearchUpdateDelete(screen, screen.AgencyIdTextBox, screen.txtSearch, screen.isnname,
                                      screen.PictureBox6, screen.PictureBox1, screen.PictureBox7, screen.PictureBox8,
                                      "INS", "Institution_Train", "Ins_ID", "Ins_name", "ไม่พบข้อมูลสินค้า")
            End Sub)
    End Sub

    <Fact>
    Public Sub PlaceAddSearchUpdateDelete()
        Ui.Run(
            Sub()
                ' Place opens from Button3 and uses the same four picture boxes.
                Dim screen = CType(OpenFromDTbase(Function(m) m.Button3), Place)
                AddSearchUpdateDelete(screen, screen.pno, screen.txtSearch, screen.pname,
                                      screen.PictureBox6, screen.PictureBox1, screen.PictureBox7, screen.PictureBox8,
                                      "PLA", "Place_Train", "Place_ID", "Place_name", "ไม่พบข้อมูล")
            End Sub)
    End Sub

    <Fact>
    Public Sub NarratorAddSearchUpdateDelete()
        Ui.Run(
            Sub()
                ' Narretor opens from Button5, with its ID in IdBox.
                Dim screen = CType(OpenFromDTbase(Function(m) m.Button5), Narretor)
                AddSearchUpdateDelete(screen, screen.IdBox, screen.txtSearch, screen.narname,
                                      screen.PictureBox6, screen.PictureBox1, screen.PictureBox7, screen.PictureBox8,
                                      "NAR", "Narretor_Train", "Nar_ID", "Nar_name", "ไม่พบข้อมูล")
            End Sub)
    End Sub

    <Fact>
    Public Sub RestaurantAddSearchUpdateDeleteAndItsNameSearch()
        Ui.Run(
            Sub()
                Dim screen = CType(OpenFromDTbase(Function(m) m.Button4), Food)
                ' The restaurant screen has two restaurant types and three food types. Its
                ' controls differ from the shared helper: PictureBox2 adds, PictureBox1 searches,
                ' PictureBox5 updates and PictureBox7 deletes.
                Assert.Equal(2, screen.cboTR.Items.Count)
                Assert.Equal(3, screen.cboTF.Items.Count)
                Assert.Equal("1", screen.foodNo.Text)
                Dim boxes = Screens.Boxes(screen, screen.txtSearch, screen.foodNo)
                Screens.FillWithNames(boxes)
                screen.cboTR.SelectedValue = "2"
                screen.cboTF.SelectedValue = "3"
                Ui.Click(screen.PictureBox2)
                Assert.Equal(1L, Ui.Query("Select RunNo From RunDoc Where DocNo = 'FOO'"))
                Assert.Equal("2", screen.foodNo.Text)
                screen.foodname.Text = "ร้านที่สอง"
                Ui.Click(screen.PictureBox2)
                Assert.Equal("ร้านที่สอง", Ui.Query("Select Food_name From Foods_Train Where Food_ID = '2'"))

                screen.txtSearch.Text = "1"
                Ui.Click(screen.PictureBox1)
                Screens.AssertNames(boxes)
                Assert.Equal({"2", "3"}, {screen.cboTR.SelectedValue, screen.cboTF.SelectedValue})
                screen.foodname.Text = "ครัวริมน้ำ"
                Ui.Click(screen.PictureBox5)
                Assert.Equal("ครัวริมน้ำ", Ui.Query("Select Food_name From Foods_Train Where Food_ID = '1'"))

                ' Button1 opens RestaurantSearchForm. Each change to its text filters by a part of
                ' the name, so "ริมน้ำ" finds only restaurant 1.
                Ui.Click(screen.Button1)
                Dim search = My.MyProject.Forms.RestaurantSearchForm
                search.txtSearch.Text = "ริมน้ำ"
                Assert.Equal({"1"}, Screens.Column(search.FoodGrid, 0))
                search.txtSearch.Text = "ไม่มีร้านนี้"
                Assert.Empty(Screens.Column(search.FoodGrid, 0))
                search.txtSearch.Text = "ริมน้ำ"
                ' The double-click loads the whole record back: every box but the name shows its
                ' own filled-in text, and the name shows the updated name.
                Screens.DoubleClickRow(search.FoodGrid, 0)
                Screens.AssertNames(boxes.Where(Function(b) b IsNot screen.foodname).ToList())
                Assert.Equal({"ครัวริมน้ำ", "1", "2", "3"}, {screen.foodname.Text, screen.foodNo.Text, screen.cboTR.SelectedValue, screen.cboTF.SelectedValue})

                ' The search box holds another code: the restaurant on screen is the one deleted.
                screen.txtSearch.Text = "2"
                Ui.Click(screen.PictureBox7)
                Assert.Equal("2", Ui.Query("Select Group_Concat(Food_ID) From Foods_Train"))
            End Sub)
    End Sub

    <Fact>
    Public Sub LeaveAddUnderATakenNumberThenSearchByNameAndThePickerFillsTheEmployee()
        Ui.Run(
            Sub()
                Ui.Query("Insert Into Employeee (Employee_ID, Employee_name, TypeEm_ID) Values ('7', 'สมศรี มีสุข', '1')")
                ' Leave number 1 is taken already: the add stores a second record under it.
                Ui.Query("Insert Into Leave (Leave_Id, Employee_ID) Values ('1', '9')")
                Dim menu = My.MyProject.Forms.HomeMenuForm
                Ui.Click(menu.Button3)
                Dim screen = My.MyProject.Forms.Leavee
                Assert.Equal(3, screen.LeaveTypeComboBox.Items.Count)
                ' The number shows 1 even though leave 1 already exists.
                Assert.Equal("1", screen.LeaveNumberTextBox.Text)
                Ui.Click(screen.Button1)
                Dim picker = My.MyProject.Forms.LeaveSearchForm
                Assert.Equal({"7"}, Screens.Column(picker.EmployeeGrid, 0))
                Screens.NoMatchEmptiesTheGrid(picker.txtSearch, picker.EmployeeGrid)
                Screens.DoubleClickRow(picker.EmployeeGrid, 0)
                Assert.Equal({"7", "สมศรี มีสุข"}, {screen.EmployeeIdTextBox.Text, screen.tEname.Text})
                screen.LeaveTypeComboBox.SelectedValue = "2"
                Ui.Click(screen.PictureBox6)
                ' After the add the number moves to 2. A second Leave row under Leave_Id 1 now
                ' holds employee 7 with type 2.
                Assert.Equal("2", screen.LeaveNumberTextBox.Text)
                Assert.Equal("2", Ui.Query("Select TypeLe_ID From Leave Where Leave_Id = '1' And Employee_ID = '7'"))

                ' The leave search matches the whole name only: the full name finds leave 1, while
                ' the first name alone finds nothing.
                screen.txtSearch.Text = "สมศรี มีสุข"
                Ui.Click(screen.PictureBox4)
                Assert.Equal({"1"}, Screens.Column(screen.dgvLeave, 0))
                screen.txtSearch.Text = "สมศรี"
                Ui.Click(screen.PictureBox4)
                Assert.Empty(Screens.Column(screen.dgvLeave, 0))
            End Sub)
    End Sub

    <Fact>
    Public Sub WelfareAddSearchAndEmployeeLookups()
        Ui.Run(
            Sub()
                Ui.Query("Insert Into Employeee (Employee_ID, Employee_name, TypeEm_ID) Values ('7', 'สมศรี มีสุข', '1')")
                Ui.Query("Insert Into Institution_Train (Ins_ID, Ins_name) Values ('3', 'โรงพยาบาลกลาง')")
                Dim menu = My.MyProject.Forms.HomeMenuForm
                Ui.Click(menu.Button8)
                Dim screen = My.MyProject.Forms.Health
                ' cboN lists only the seeded institution, whose ID 3 is picked below.
                Assert.Equal(1, screen.cboN.Items.Count)
                Assert.Equal("1", screen.hNo.Text)

                screen.hEno.Text = "8"
                ' Pressing Enter in hEno is simulated by calling the protected OnKeyPress through
                ' reflection. Unknown ID 8 gives a not-found message, and known ID 7 fills the
                ' name.
                GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(screen.hEno, {New KeyPressEventArgs(ControlChars.Cr)})
                Assert.Equal({"ไม่พบข้อมูลลูกค้า"}, Ui.Messages)
                screen.hEno.Text = "7"
                GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(screen.hEno, {New KeyPressEventArgs(ControlChars.Cr)})
                Assert.Equal("สมศรี มีสุข", screen.hEname.Text)

                screen.cboN.SelectedValue = "3"
                ' The first add stores record 1 with institution 3 and sets the HRF counter to 1,
                ' so hNo moves to 2.
                Ui.Click(screen.PictureBox6)
                Assert.Equal("3", Ui.Query("Select Ins_ID From health Where No = '1' And Employee_ID = '7'"))
                Assert.Equal(1L, Ui.Query("Select RunNo From RunDoc Where DocNo = 'HRF'"))
                Assert.Equal("2", screen.hNo.Text)
                screen.hEno.Text = "8"
                ' The second add is stored with employee 8, which has no Employeee row.
                Ui.Click(screen.PictureBox6)
                Assert.Equal("8", Ui.Query("Select Employee_ID From health Where No = '2'"))

                ' Unlike the leave search, this one matches part of a name: "ศรี" finds employee
                ' 7.
                screen.txtSearch.Text = "ศรี"
                Ui.Click(screen.PictureBox4)
                Assert.Equal({"7"}, Screens.Column(screen.dgvhealth, 0))
                screen.txtSearch.Text = "ไม่มีใคร"
                Ui.Click(screen.PictureBox4)
                Assert.Empty(Screens.Column(screen.dgvhealth, 0))

                ' Button1 opens HealthSearchForm; its double-click fills hEno and hEname.
                Ui.Click(screen.Button1)
                Dim picker = My.MyProject.Forms.HealthSearchForm
                Screens.NoMatchEmptiesTheGrid(picker.txtSearch, picker.dgvem)
                Screens.DoubleClickRow(picker.dgvem, 0)
                Assert.Equal({"7", "สมศรี มีสุข"}, {screen.hEno.Text, screen.hEname.Text})
            End Sub)
    End Sub
    <Fact>
    Public Sub WelfareFileButtonPutsTheChosenPathInItsBox()
        Ui.Run(
            Sub()
                ' Only the .xlsx name and the file's existence matter to the dialog; the file's
                ' contents are not read here.
                Dim chosen = IO.Path.GetTempFileName() & ".xlsx"
                IO.File.WriteAllBytes(chosen, {&H50, &H4B, 3, 4, 0, 0, 0, 0})
                ' The timer polls every 300 ms for a modal form, the open-file dialog that
                ' PictureBox1 starts. It fills the dialog's name box and presses Open. It must
                ' start before the click because the click blocks until the dialog closes.
                Dim picker As New Windows.Forms.Timer With {.Interval = 300}
                AddHandler picker.Tick,
                    Sub()
                        Dim dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal)
                        If dialog Is Nothing Then Return
                        picker.Stop()
                        Dim controls = Screens.All(dialog)
                        ' The file dialog's second box is its file name.
                        controls.OfType(Of ComboBox).ElementAt(1).Text = chosen
                        controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "Open").PerformClick()
                    End Sub
                picker.Start()
                Ui.Click(My.MyProject.Forms.HomeMenuForm.Button8)
                Dim screen = My.MyProject.Forms.Health
                Ui.Click(screen.PictureBox1)
                Assert.Equal(chosen, screen.hFiles.Text)
            End Sub)
    End Sub
End Class

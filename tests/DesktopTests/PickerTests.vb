Imports Homepage

''' <summary>The pickers, training, advance payment, rule violation, the report and the two plain screens.</summary>
Public Class PickerTests
    ''' <summary>
    ''' Seeds employees 7 and 8 with TypeEm_ID 1 and 2. The pickers below expect to list them as
    ''' rows 0 and 1.
    ''' </summary>
    Private Shared Sub AddTwoEmployees()
        Ui.Query("Insert Into Employeee (Employee_ID, Employee_name, TypeEm_ID) Values ('7', 'สมศรี มีสุข', '1'), ('8', 'มานะ อดทน', '2')")
    End Sub

    <Fact>
    Public Sub AdvancePaymentPickerListsFiltersAndFills()
        Ui.Run(
            Sub()
                AddTwoEmployees()
                ' Menu Button4 is expected to open advance_payment, and its Button1 opens
                ' EmployeeSearchForm.
                Ui.Click(My.MyProject.Forms.HomeMenuForm.Button4)
                Dim screen = My.MyProject.Forms.advance_payment
                Ui.Click(screen.Button1)
                Dim picker = My.MyProject.Forms.EmployeeSearchForm
                ' With the search box still empty, the picker lists both seeded IDs.
                Assert.Equal({"7", "8"}, Screens.Column(picker.EmployeeGrid, 0))
                Screens.NoMatchEmptiesTheGrid(picker.txtSearch, picker.EmployeeGrid)
                ' Setting Text raises TextChanged, which re-queries. Part of one name leaves only
                ' employee 8.
                picker.txtSearch.Text = "มานะ"
                Assert.Equal({"8"}, Screens.Column(picker.EmployeeGrid, 0))
                ' The double-click on the filtered grid must copy ID and name into the screen and
                ' close the picker, which the Visible check confirms.
                Screens.DoubleClickRow(picker.EmployeeGrid, 0)
                Assert.Equal({"8", "มานะ อดทน"}, {screen.eno.Text, screen.ename.Text})
                Assert.False(picker.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub TrainingPickersFillTheEmployeeAndEveryCost()
        Ui.Run(
            Sub()
                AddTwoEmployees()
                Dim dtbase = My.MyProject.Forms.DTbase
                dtbase.Show()
                ' The institution is created through its own screen and then priced by a direct
                ' update. The place, food and narrator costs are inserted straight into their
                ' tables, one row each.
                Ui.Click(dtbase.Button2)
                Dim institution = My.MyProject.Forms.Institution
                institution.isnname.Text = "ศูนย์อบรมกลาง"
                Ui.Click(institution.PictureBox6)
                Ui.Query("Update Institution_Train Set Ins_price = '1500'")
                Ui.Query("Insert Into Place_Train (Place_ID, Place_name, Place_price) Values ('1', 'ห้องประชุม', '2000')")
                Ui.Query("Insert Into Foods_Train (Food_ID, Food_name, TypeR_ID, TypeF_ID, Food_price) Values ('1', 'ครัวไทย', '1', '2', '300')")
                Ui.Query("Insert Into Narretor_Train (Nar_ID, Nar_name, Nar_genius, Nar_Status, Nar_price) Values ('1', 'อาจารย์สมชาย', 'บัญชี', 'อาจารย์', '5000')")

                Ui.Click(My.MyProject.Forms.HomeMenuForm.Button6)
                Dim screen = My.MyProject.Forms.Trian
                Ui.Click(screen.Button1)
                ' After the no-match check the grid must list both employees again. Row 1 is then
                ' employee 8, and its third cell, TypeEm_ID 2, goes into epanak.
                Screens.NoMatchEmptiesTheGrid(My.MyProject.Forms.TrainingSearchForm.txtSearch, My.MyProject.Forms.TrainingSearchForm.dgvem)
                Screens.DoubleClickRow(My.MyProject.Forms.TrainingSearchForm.dgvem, 1)
                Assert.Equal({"8", "มานะ อดทน", "2"}, {screen.eno.Text, screen.ename.Text, screen.epanak.Text})

                ' Each addem button opens a picker with a single cost row. Double-clicking row 0
                ' copies that row's name and price into a pair of addem boxes.
                Ui.Click(screen.Button2)
                Dim costs = My.MyProject.Forms.addem
                Ui.Click(costs.Button1)
                Screens.NoMatchEmptiesTheGrid(My.MyProject.Forms.InstitutionSearchForm.txtSearch, My.MyProject.Forms.InstitutionSearchForm.InstitutionGrid)
                Screens.DoubleClickRow(My.MyProject.Forms.InstitutionSearchForm.InstitutionGrid, 0)
                Ui.Click(costs.Button2)
                Screens.NoMatchEmptiesTheGrid(My.MyProject.Forms.PlaceSearchForm.txtSearch, My.MyProject.Forms.PlaceSearchForm.PlaceGrid)
                Screens.DoubleClickRow(My.MyProject.Forms.PlaceSearchForm.PlaceGrid, 0)
                Ui.Click(costs.Button3)
                Screens.NoMatchEmptiesTheGrid(My.MyProject.Forms.FoodSearchForm.txtSearch, My.MyProject.Forms.FoodSearchForm.FoodGrid)
                Screens.DoubleClickRow(My.MyProject.Forms.FoodSearchForm.FoodGrid, 0)
                Ui.Click(costs.Button4)
                Screens.NoMatchEmptiesTheGrid(My.MyProject.Forms.NarratorSearchForm.txtSearch, My.MyProject.Forms.NarratorSearchForm.NarratorGrid)
                Screens.DoubleClickRow(My.MyProject.Forms.NarratorSearchForm.NarratorGrid, 0)
                ' The values come in name and price pairs for institution, place, food and
                ' narrator. They land in TextBox6/5, 7/2, 8/3 and 9/1 in that order.
                Assert.Equal({"ศูนย์อบรมกลาง", "1500", "ห้องประชุม", "2000", "ครัวไทย", "300", "อาจารย์สมชาย", "5000"},
                             {costs.TextBox6.Text, costs.TextBox5.Text, costs.TextBox7.Text, costs.TextBox2.Text, costs.TextBox8.Text, costs.TextBox3.Text, costs.TextBox9.Text, costs.TextBox1.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub RuleViolationPickerFillsAndItsBackReturnsToLaw()
        Ui.Run(
            Sub()
                AddTwoEmployees()
                ' Menu Button7 opens Law; row 0 of its picker is employee 7.
                Ui.Click(My.MyProject.Forms.HomeMenuForm.Button7)
                Dim screen = My.MyProject.Forms.Law
                Ui.Click(screen.Button1)
                Screens.NoMatchEmptiesTheGrid(My.MyProject.Forms.LawSearchForm.txtSearch, My.MyProject.Forms.LawSearchForm.dgvem)
                Screens.DoubleClickRow(My.MyProject.Forms.LawSearchForm.dgvem, 0)
                Assert.Equal({"7", "สมศรี มีสุข"}, {screen.eno.Text, screen.ename.Text})
                ' Law is hidden first, so the final Visible check passes only if the picker's
                ' picture box shows Law again.
                screen.Hide()
                Ui.Click(screen.Button1)
                Ui.Click(My.MyProject.Forms.LawSearchForm.PictureBox1)
                Assert.True(screen.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub ReportShowsTheLoadedFileAndTheTypedValue()
        Ui.Run(
            Sub()
                Ui.Click(My.MyProject.Forms.HomeMenuForm.Button9)
                Dim screen = My.MyProject.Forms.frmPreview
                screen.TextBox1.Text = "สมศรี มีสุข"
                screen.Button1.PerformClick()
                ' The viewer stub holds a single Label, so Single finds it. Its text is the loaded
                ' report path on the first line, then one "name = value" line per parameter. Here
                ' the one parameter, lawww, carries the typed name.
                Dim shown = Screens.All(screen.CrystalReportViewer1).Single().Text
                Assert.Equal("D:\Project\WindowsApp1\Homepage\CrystalReport2.rpt" & vbCrLf & "lawww = สมศรี มีสุข", shown)
            End Sub)
    End Sub

    <Fact>
    Public Sub WorkTimeAndSalaryReturnToTheMenu()
        Ui.Run(
            Sub()
                Dim menu = My.MyProject.Forms.HomeMenuForm
                menu.Show()
                ' Button2 opens newtimework; its picture box must bring the menu back.
                Ui.Click(menu.Button2)
                Ui.Click(My.MyProject.Forms.newtimework.PictureBox1)
                Assert.True(menu.Visible)
                ' Button5 opens salary and must hide the menu, so Visible stays False until
                ' salary's picture box shows the menu and hides salary.
                Ui.Click(menu.Button5)
                Assert.False(menu.Visible)
                Ui.Click(My.MyProject.Forms.salary.PictureBox1)
                Assert.True(menu.Visible)
                Assert.False(My.MyProject.Forms.salary.Visible)
            End Sub)
    End Sub
End Class

Imports Homepage

Public Class StartTests
    <Fact>
    Public Sub TheStartShowsTheMenuAndEveryMenuButtonOpensItsScreen()
        Ui.Run(
            Sub()
                Dim screens As New List(Of String)
                ' The timer fires once the entry point's message loop is running, so the menu
                ' exists; it stops itself on its first tick.
                Dim check As New Windows.Forms.Timer With {.Interval = 300}
                AddHandler check.Tick,
                    Sub()
                        check.Stop()
                        Dim menu = My.MyProject.Forms.HomeMenuForm
                        screens.Add(If(menu.Visible, "menu", "no menu"))
                        For Each button In {menu.Button1, menu.Button2, menu.Button3, menu.Button4, menu.Button5, menu.Button6, menu.Button7, menu.Button8, menu.Button9}
                            menu.Show()
                            Ui.Click(button)
                            ' Single fails the test unless each button leaves exactly one visible
                            ' screen besides the menu, with message boxes not counted.
                            Dim shown = Application.OpenForms.Cast(Of Form).Single(Function(f) f.Visible AndAlso f IsNot menu AndAlso f.GetType().Name <> "MessageBoxForm")
                            screens.Add(shown.Name)
                            shown.Hide()
                        Next
                        ' Button10 asks before closing, and Ui's message-box closer answers it
                        ' with No.
                        Ui.Answer = DialogResult.No
                        menu.Show()
                        Ui.Click(menu.Button10)
                        menu.Close()
                    End Sub
                check.Start()
                ' Invoke blocks until the program's message loop ends, which happens after the
                ' tick handler closes the menu.
                GetType(HomeMenuForm).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
                ' The first entry is the menu check, followed by the screen names in button order.
                Assert.Equal({"menu", "DTbase", "newtimework", "Leavee", "advance_payment", "salary", "Trian", "Law", "Health", "frmPreview"}, screens)
                Assert.Equal({"ต้องการปิดโปรแกรมใช่หรือไม่"}, Ui.Messages)
            End Sub)
    End Sub
End Class

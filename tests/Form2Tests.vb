''' <summary>
''' These tests cover the sector window, Form2, whose 15 rows each have a today value, a days
''' up/down count (Dud), a limit and a relative-strength box. Controls are looked up by name plus
''' row number through Ctl. Register fills one row, and RegButton then folds every today value into
''' the counts and recolours the rows. The remaining tests cover the colour rules, save and open
''' through the answered file dialog, printing the captured window, and the help window.
''' </summary>
Public Class Form2Tests

    ''' <summary>
    ''' Show runs the window's Load event before the tests touch its rows.
    ''' </summary>
    Private Shared Function Sectors() As Form2
        Dim f As New Form2
        f.Show()
        Return f
    End Function

    ''' <summary>Sets row n's Dud text and limit, then registers today's value for it.</summary>
    Private Shared Sub Register(ByVal f As Form2, ByVal n As Integer, ByVal dud As String, ByVal limit As Integer, ByVal today As Integer)
        ' The count only changes when RegButton is clicked; setting today here just queues the
        ' value for that click.
        Ctl(f, "Dud" & n).Text = dud
        Ctl(f, "LimitUD" & n).Value = limit
        Ctl(f, "today" & n).Value = today
    End Sub

    <Fact>
    Public Sub RegisterCountsDaysUpOrDownAndColoursBySector()
        Ui.Run(
            Sub()
                Dim f = Sectors()
                Register(f, 1, "3", 5, 1)
                Register(f, 2, "+2", 1, -1)
                Register(f, 3, "5", 1, 0)
                Register(f, 4, "-2", 1, -2)
                ' An emptied count box counts as 0, for its limit and for the register.
                Register(f, 5, "", 2, 1)
                ' Row 3 registers nothing new, so it should keep whatever colour it had; White is
                ' set first so the check below can see that.
                f.Color3.BackColor = Color.White
                f.RegButton.PerformClick()
                Assert.Equal({"+4", "-1", "5", "-4", "+1"}, {f.Dud1.Text, f.Dud2.Text, f.Dud3.Text, f.Dud4.Text, f.Dud5.Text})
                Assert.Equal({Color.Salmon, Color.LightGreen, Color.White, Color.DarkGreen, Color.MistyRose},
                             {f.Color1.BackColor, f.Color2.BackColor, f.Color3.BackColor, f.Color4.BackColor, f.Color5.BackColor})
                ' Registering resets each used today box to 0.
                Assert.Equal({0D, 0D, 0D}, {f.today1.Value, f.today2.Value, f.today4.Value})
                ' A second click with no new input changes nothing.
                f.RegButton.PerformClick()
                Assert.Equal("+4", f.Dud1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub LimitAndRelativeBoxesRecolour()
        Ui.Run(
            Sub()
                Dim f = Sectors()
                f.Dud1.Text = "4"
                ' A count at or past its limit turns Red going up or DarkGreen going down. Below
                ' its limit it turns Salmon going up or LimeGreen going down. A count of 0 turns
                ' White. Changing either the count or the limit recolours the row.
                For Each c In {New With {.Dud = "4", .Limit = 2, .Colour = Color.Red}, New With {.Dud = "4", .Limit = 5, .Colour = Color.Salmon},
                               New With {.Dud = "4", .Limit = 4, .Colour = Color.Red}, New With {.Dud = "-3", .Limit = 5, .Colour = Color.LimeGreen},
                               New With {.Dud = "-3", .Limit = 3, .Colour = Color.DarkGreen}, New With {.Dud = "-3", .Limit = 2, .Colour = Color.DarkGreen},
                               New With {.Dud = "0", .Limit = 1, .Colour = Color.White}}
                    f.Dud1.Text = c.Dud
                    f.LimitUD1.Value = c.Limit
                    Assert.Equal(c.Colour, f.Color1.BackColor)
                Next
                ' Relative strength reads against a fixed limit of 6; only the BUY end gets white text.
                For Each c In {New With {.Rs = 6, .Back = Color.DarkGreen, .Fore = Color.White}, New With {.Rs = 4, .Back = Color.LimeGreen, .Fore = Color.Black},
                               New With {.Rs = -2, .Back = Color.MistyRose, .Fore = Color.Black}, New With {.Rs = -7, .Back = Color.Red, .Fore = Color.Black}}
                    f.RSud1.Value = c.Rs
                    Assert.Equal({c.Back, c.Fore}, {f.RSud1.BackColor, f.RSud1.ForeColor})
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveThenOpenGivesBackEveryRow()
        ' A unique temp file name keeps runs from clashing with each other. The file is deleted
        ' after the UI thread ends.
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".drj")
        Dim fields = {"today", "Dud", "LimitUD", "RSud"}
        Ui.Run(
            Sub()
                Dim f = Sectors()
                For n = 1 To 15
                    ' Each row gets different values; row 1, for example, gets count "-1", limit
                    ' 2, today -1 and relative strength -2.
                    Register(f, n, CStr(n Mod 4 - 2), 1 + n Mod 10, {1, -1, 0}(n Mod 3))
                    Ctl(f, "RSud" & n).Value = n Mod 7 - 3
                Next
                ' Registering first means the saved counts include today's values and the today
                ' boxes are back at 0.
                f.RegButton.PerformClick()
                Ui.FileName = path
                f.MenuItemF2.PerformClick()
                ' A second, fresh window loads the file, so every matching value must have come
                ' from the file.
                Dim g = Sectors()
                g.MenuItemF1.PerformClick()
                For n = 1 To 15
                    For Each name In fields
                        ' Every saved row field is compared as text across all 15 rows.
                        Assert.Equal(Ctl(f, name & n).Text, Ctl(g, name & n).Text)
                    Next
                Next
                Assert.Equal({"Action Performed: Data Saved", "Action Performed: Data Loaded"}, Ui.Alerts)
                ' Another form's header is refused; a file that ends early is a file error.
                IO.File.WriteAllText(path, """DRJ File/Form 1"",1,2")
                g.MenuItemF1.PerformClick()
                ' The header is correct but the fields stop after row 1's first values, so the
                ' open fails with a file error.
                IO.File.WriteAllText(path, """TELRENEX File/Form 2"",1,""+1""")
                g.MenuItemF1.PerformClick()
                ' The first two alerts came from the successful save and load.
                Assert.Equal({"File Alert!: Not Valid DRJ file", "File Alert!: File Error"}, Ui.Alerts.Skip(2))
            End Sub)
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub PrintDrawsTheCapturedWindow()
        Ui.Run(
            Sub()
                ' Checked inside the black Energy/Oil label.
                Dim f = Sectors()
                ' The label's own back colour must show up both in the captured image and on the
                ' printed page.
                PrintsTheWindow(f, f.PrintDocument1, f.MenuItemF3, f.SecLabel1)
            End Sub)
    End Sub

    <Fact>
    Public Sub HelpInfoOpensTheGuide()
        Ui.Run(Sub() ShowsTheGuide(Sectors().MenuItemH1))
    End Sub

End Class

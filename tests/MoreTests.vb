''' <summary>
''' Exercises the calculator, calendar, snapshot and system tray features, each in its own Run. A
''' modal window is driven from inside an Answer action, which runs while the click that opened it
''' is still blocked, and the action must close that window itself. Windows that are not modal are
''' reached through their default instances in Forms after the click returns.
''' </summary>
Public Class MoreTests
    <Fact>
    Public Sub CalculatorAppliesOperationsInTheOrderEntered()
        Run(Sub()
                Start()
                Dim display As String = Nothing
                Answer(Sub(f)
                           ' Keys apply left to right: 12 + 3 is 15, times 2 is 30, divided by 4
                           ' is 7.5, and minus .5 gives 7. Operator precedence would have made 12
                           ' + 3 * 2 equal 18.
                           For Each key As String In {"1", "2", "+", "3", "*", "2", "=", "/", "4", "=", "-", ".", "5", "="}
                               Press(f, key)
                           Next
                           display = Forms.calculator.Display.Text
                           Press(f, "C")
                           Assert.Equal("0", Forms.calculator.Display.Text)
                           f.Close()
                       End Sub)
                Notepad.CalculatorToolStripMenuItem.PerformClick()
                Assert.Equal("7", display)
            End Sub)
    End Sub

    <Fact>
    Public Sub CalendarKeepsANoteForEachDate()
        Run(Sub()
                ' A note's file name is the month followed by the two-digit day. So month 3, day 5
                ' reads 305.txt, and month 7, day 14 gives 714.txt.
                IO.File.WriteAllText("305.txt", "spring cleaning")
                Start()
                Dim notes As New List(Of String)
                Answer(Sub(f)
                           Dim calendar As Calendar = Forms.Calendar
                           calendar.MonthCalendar1.SetDate(New Date(2027, 3, 5))
                           notes.Add(calendar.TextBox1.Text)
                           calendar.MonthCalendar1.SetDate(New Date(2027, 7, 14))
                           notes.Add(calendar.TextBox1.Text)
                           calendar.TextBox1.Text = "holiday"
                           calendar.SaveNote.PerformClick()
                           ' Selecting another date and then coming back shows the saved note
                           ' again.
                           calendar.MonthCalendar1.SetDate(New Date(2027, 3, 5))
                           calendar.MonthCalendar1.SetDate(New Date(2027, 7, 14))
                           notes.Add(calendar.TextBox1.Text)
                           f.Close()
                       End Sub)
                Notepad.ToolStripButton12.PerformClick()
                Assert.Equal({"spring cleaning", "", "holiday"}, notes)
                Assert.Equal("holiday", IO.File.ReadAllText("714.txt"))
            End Sub)
    End Sub

    <Fact>
    Public Sub SnapshotOfTheScreenIsSavedAsPng()
        Run(Sub()
                Dim file As String = IO.Path.GetFullPath("shot.png")
                Start()
                Notepad.SnapshotToolStripMenuItem.PerformClick()
                Dim snappy As Snapshoter = Forms.Snapshoter
                Assert.True(snappy.Visible)
                snappy.TakeSnapshot.PerformClick()
                ' The snapshot covers the whole primary screen.
                Assert.Equal(Screen.PrimaryScreen.Bounds.Size, snappy.PictureBox1.Image.Size)
                ' The save dialog is modal. AnswerFile types the path into its focused box and
                ' presses Save.
                AnswerFile(file, "Save")
                snappy.SaveSnapshot.PerformClick()
                ' Using disposes the image, so the file is not held open after the checks.
                Using saved As Image = Image.FromFile(file)
                    Assert.Equal(Imaging.ImageFormat.Png, saved.RawFormat)
                    Assert.Equal(Screen.PrimaryScreen.Bounds.Size, saved.Size)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub SystemTrayMenu()
        Run(Sub()
                Start()
                Notepad.MinimizeToSystemTrayToolStripMenuItem.PerformClick()
                Assert.False(Notepad.Visible)
                Assert.True(Notepad.Systemtrayicons.Visible)
                Notepad.RestoreToolStripMenuItem.PerformClick()
                Assert.True(Notepad.Visible)
                Assert.False(Notepad.Systemtrayicons.Visible)
                Answer("OK")
                Notepad.NewToolStripMenuItem.PerformClick()
                Assert.Equal(2, Application.OpenForms.OfType(Of mynotepad)().Count())
                Answer(Sub(f) f.Close())
                Notepad.OpenCalculatorToolStripMenuItem.PerformClick()
                Answer(Sub(f) f.Close())
                Notepad.OpenEventCalenderToolStripMenuItem.PerformClick()
                Notepad.RunAdvanceSnappyToolStripMenuItem.PerformClick()
                ' Shown's first two entries are the OK answers queued by Start and before New. The
                ' calculator and calendar follow, while the snapshot form opens without a modal
                ' window.
                Assert.Equal({"Calculator", "Calendar"}, Shown.Skip(2))
                Assert.True(Forms.Snapshoter.Visible)
                Notepad.CloseToolStripMenuItem.PerformClick()
                ' DoEvents lets the pending closes run before OpenForms is checked.
                Application.DoEvents()
                Assert.Empty(Application.OpenForms)
            End Sub)
    End Sub
End Class

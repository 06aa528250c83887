''' <summary>
''' Checks that view choices and window size changed in one session are saved when the window closes
''' and applied when the notepad starts again. It also checks that a note file for the current day
''' opens the calendar at start.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub SavedSettingsAreAppliedAtTheNextStart()
        Run(Sub()
                Start()
                Dim first As mynotepad = Notepad
                first.Wordwrap.PerformClick()
                first.ToolBar.PerformClick()
                first.StatusBar.PerformClick()
                first.BlackBoardToolStripMenuItem.PerformClick()
                first.Size = New Size(600, 400)
                first.Close()
                WaitFor(Function() first.IsDisposed)
                ' The name is built the way the calendar names its notes: the month, then the
                ' two-digit day.
                IO.File.WriteAllText(Today.Month.ToString & Today.Day.ToString("00") & ".txt", "dentist")
                Dim note As String = Nothing
                ' This answer is queued before Start's own OK, so the calendar must be the first
                ' modal window of the second start.
                Answer(Sub(f)
                           note = Forms.Calendar.TextBox1.Text
                           f.Close()
                       End Sub)
                Start()
                Assert.Equal("dentist", note)
                Assert.False(Notepad.TextBox1.WordWrap)
                Assert.False(Notepad.ToolStrip1.Visible)
                Assert.False(Notepad.StatusStrip1.Visible)
                Assert.Equal(Color.White, Notepad.TextBox1.ForeColor)
                Assert.Equal(Color.Black, Notepad.TextBox1.BackColor)
                Assert.Equal(New Size(600, 400), Notepad.Size)
            End Sub)
    End Sub
End Class

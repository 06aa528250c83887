''' <summary>
''' Checks the View and Format items: each toggle, font, colour, zoom, alignment and status count
''' must change the text box and, where kept, the matching setting. Every test starts from default
''' settings in its own Run. Common dialogs are answered through Answer, with their controls found
''' by type, text or position.
''' </summary>
Public Class ViewTests
    <Fact>
    Public Sub WordWrapIsRemembered()
        Run(Sub()
                Start()
                Notepad.Wordwrap.PerformClick()
                ' Or and And check the text box and the setting together: both are false after one
                ' click and both true after the second.
                Assert.False(Notepad.TextBox1.WordWrap Or Settings.wordwrap)
                Notepad.Wordwrap.PerformClick()
                Assert.True(Notepad.TextBox1.WordWrap And Settings.wordwrap)
            End Sub)
    End Sub

    <Fact>
    Public Sub FontIsRemembered()
        Run(Sub()
                Settings.myfonts = New Font("Verdana", 12)
                Start()
                Answer("Cancel")
                Notepad.FontToolStripMenuItem.PerformClick()
                Assert.Equal(12, Settings.myfonts.Size)
                For Each size As String In {"14", "20", "16"}
                    Answer(Sub(f)
                               ' The size list is the list box that holds the size as an item.
                               ' Sizes 14, 20, then 16 show that the last choice wins, not the
                               ' largest.
                               f.Controls.OfType(Of ListBox)().First(Function(sizes) sizes.Items.Contains(size)).SelectedItem = size
                               Press(f, "OK")
                               ' The font in use outlives the dialog's choice of another.
                               Notepad.TextBox1.Font.GetHeight()
                           End Sub)
                    Notepad.ToolStripButton10.PerformClick()
                Next
                Assert.Equal(16, Notepad.TextBox1.Font.Size)
                Assert.Equal(16, Settings.myfonts.Size)
            End Sub)
    End Sub

    <Fact>
    Public Sub ZoomStepsLimitsAndDefault()
        Run(Sub()
                ' The zoom steps run under a culture whose decimal separator is a comma.
                Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
                Start()
                Dim box As RichTextBox = Notepad.TextBox1
                Notepad.ZoomInToolStripMenuItem.PerformClick()
                ' One zoom-in step adds 0.05, so 1 becomes 1.05, compared to 3 decimals.
                Assert.Equal(1.05, box.ZoomFactor, 3)
                ' The item's state is polled by WaitFor rather than read straight after the click.
                WaitFor(Function() Notepad.DefaultZoomToolStripMenuItem.Enabled)
                Notepad.DefaultZoomToolStripMenuItem.PerformClick()
                Assert.Equal(1, box.ZoomFactor)
                WaitFor(Function() Not Notepad.DefaultZoomToolStripMenuItem.Enabled)
                Notepad.ZoomOutToolStripMenuItem.PerformClick()
                Assert.Equal(0.95, box.ZoomFactor, 3)
                ' 63.97 plus a 0.05 step would pass 64, the top of the RichTextBox zoom range. The
                ' program shows the titled window and leaves the zoom as it was.
                box.ZoomFactor = 63.97
                Answer("OK")
                Notepad.ZoomInToolStripMenuItem.PerformClick()
                Assert.Equal("Zoom In Text - Advance Notepad", Shown.Last())
                Assert.Equal(63.97, box.ZoomFactor, 3)
                ' At 0.06 a step down would give 0.01, below the 1/64 bottom of the range. The
                ' window is shown and the zoom ends at about 0.0158.
                box.ZoomFactor = 0.06
                Answer("OK")
                Notepad.ZoomOutToolStripMenuItem.PerformClick()
                Assert.Equal("Zoom Out Text - Advance Notepad", Shown.Last())
                Assert.Equal(0.0158, box.ZoomFactor, 4)
            End Sub)
    End Sub

    <Fact>
    Public Sub StatusBarAndToolBarAreRemembered()
        Run(Sub()
                Start()
                Notepad.StatusBar.PerformClick()
                Notepad.ToolBar.PerformClick()
                Assert.False(Notepad.StatusStrip1.Visible Or Settings.statusbar)
                Assert.False(Notepad.ToolStrip1.Visible Or Settings.toolbar)
                Notepad.StatusBar.PerformClick()
                Notepad.ToolBar.PerformClick()
                Assert.True(Notepad.StatusStrip1.Visible And Settings.statusbar)
                Assert.True(Notepad.ToolStrip1.Visible And Settings.toolbar)
            End Sub)
    End Sub

    <Fact>
    Public Sub TextAlignAndRightToLeftReadingOrder()
        Run(Sub()
                Start()
                Notepad.TextBox1.Text = "line"
                Notepad.CenterToolStripMenuItem.PerformClick()
                Assert.Equal(HorizontalAlignment.Center, Notepad.TextBox1.SelectionAlignment)
                Assert.False(Notepad.Wordwrap.Enabled)
                Notepad.RightToolStripMenuItem1.PerformClick()
                Assert.Equal(HorizontalAlignment.Right, Notepad.TextBox1.SelectionAlignment)
                Notepad.LeftToolStripMenuItem.PerformClick()
                Assert.Equal(HorizontalAlignment.Left, Notepad.TextBox1.SelectionAlignment)
                Assert.True(Notepad.Wordwrap.Enabled)
                Notepad.RightToLeftToolStripMenuItem.PerformClick()
                Assert.Equal(RightToLeft.Yes, Notepad.TextBox1.RightToLeft)
            End Sub)
    End Sub

    <Fact>
    Public Sub StatusBarCountsLinesColumnAndCharacters()
        Run(Sub()
                Start()
                Notepad.TextBox1.Focus()
                SendKeys.SendWait("ab{ENTER}cd")
                Notepad.TextBox1.Select(4, 0)
                SendKeys.SendWait("c")
                Assert.Equal("Ln: 2", Notepad.line.Text)
                Assert.Equal("Col: 2", Notepad.column.Text)
                Assert.Equal("Chr: 6", Notepad.Tchr.Text)
                Notepad.TextBox1.Select(2, 0)
                SendKeys.SendWait("x")
                Assert.Equal("Col: 3", Notepad.column.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub TextThemesAreRemembered()
        Run(Sub()
                Start()
                Notepad.BlackBoardToolStripMenuItem.PerformClick()
                ' Each pair mixes a text box colour with a setting, so that both are checked.
                Assert.Equal({Color.White, Color.Black}, {Notepad.TextBox1.ForeColor, Settings.backcolor})
                Notepad.WhiteBoardDefaultToolStripMenuItem.PerformClick()
                Assert.Equal({Color.Black, Color.White}, {Settings.forecolor, Notepad.TextBox1.BackColor})
                Answer(Sub(f) TypeColour(f, "255"))
                Notepad.FontColourToolStripMenuItem.PerformClick()
                ' ToArgb compares only the colour values, because a Color made by FromArgb does
                ' not equal a named colour with the same values.
                Assert.Equal(Color.FromArgb(255, 0, 0).ToArgb(), Settings.forecolor.ToArgb())
                Answer("Cancel")
                Notepad.BackColourToolStripMenuItem.PerformClick()
                Assert.Equal(Color.White, Settings.backcolor)
                Answer(Sub(f) TypeColour(f, "128"))
                Notepad.BackColourToolStripMenuItem.PerformClick()
                Assert.Equal(Color.FromArgb(128, 0, 0).ToArgb(), Notepad.TextBox1.BackColor.ToArgb())
                Assert.Equal(Color.FromArgb(128, 0, 0).ToArgb(), Settings.backcolor.ToArgb())
                Answer("Cancel")
                Notepad.FontColourToolStripMenuItem.PerformClick()
                Assert.Equal(Color.FromArgb(255, 0, 0).ToArgb(), Notepad.TextBox1.ForeColor.ToArgb())
            End Sub)
    End Sub

    ' Types the red part of a colour into the colour dialog, then presses OK.
    Private Sub TypeColour(ByVal dialog As Form, ByVal red As String)
        ' The red box is picked by its position in the dialog. Selecting its text first makes the
        ' typed keys replace the old value.
        Dim box As TextBox = dialog.Controls.OfType(Of TextBox)().First(Function(t) t.Location = New Point(404, 203))
        box.Focus()
        box.SelectAll()
        SendKeys.SendWait(red)
        Press(dialog, "OK")
    End Sub

    <Fact>
    Public Sub TopMostAndFilePathFollowTheirChecks()
        Run(Sub()
                Start()
                Assert.False(Notepad.TopMostToolStripMenuItem.Checked)
                Notepad.TopMostToolStripMenuItem.PerformClick()
                Assert.True(Notepad.TopMost And Notepad.TopMostToolStripMenuItem.Checked)
                Notepad.TopMostToolStripMenuItem.PerformClick()
                Assert.False(Notepad.TopMost Or Notepad.TopMostToolStripMenuItem.Checked)
                Notepad.ShowFilePathInStatusBarToolStripMenuItem.PerformClick()
                Assert.False(Notepad.ShowFilePathInStatusBarToolStripMenuItem.Checked Or Notepad.path.Available)
                Notepad.ShowFilePathInStatusBarToolStripMenuItem.PerformClick()
                Assert.True(Notepad.ShowFilePathInStatusBarToolStripMenuItem.Checked And Notepad.path.Available)
            End Sub)
    End Sub

    <Fact>
    Public Sub ClickedLinkGoesToTheSystemsHandler()
        Run(Sub()
                ' The script writes its first argument to the file opened, and BROWSER points at
                ' it. The test passes when the clicked link's URL shows up in that file.
                IO.File.WriteAllText("browser", "#!/bin/sh" & vbLf & "echo ""$1"" > opened" & vbLf)
                Shell("chmod +x browser")
                Environment.SetEnvironmentVariable("BROWSER", IO.Path.GetFullPath("browser"))
                Start()
                Notepad.TextBox1.Text = "see http://127.0.0.1:9/page here"
                ' DoEvents lets the text box lay out the new text before a character position is
                ' read from it.
                Application.DoEvents()
                ' Index 10 falls inside the URL, which starts at index 4. The position is the top
                ' of that character, so the click goes 5 pixels lower.
                Dim link As Point = Notepad.TextBox1.PointToScreen(Notepad.TextBox1.GetPositionFromCharIndex(10))
                Shell("xdotool mousemove " & link.X & " " & link.Y + 5 & " click 1")
                WaitFor(Function() IO.File.Exists("opened"))
                Assert.Equal("http://127.0.0.1:9/page", IO.File.ReadAllText("opened").Trim())
            End Sub)
    End Sub
End Class

''' <summary>
''' Drives the notepad's menu items and toolbar buttons on a started window and checks the resulting
''' text and selection. It covers the editing commands, case changes, the select and clear commands,
''' and inserting the time and date.
''' </summary>
Public Class EditTests
    <Fact>
    Public Sub UndoRedoCutCopyPasteAndDelete()
        Run(Sub()
                Start()
                Dim box As RichTextBox = Notepad.TextBox1
                box.Focus()
                SendKeys.SendWait("one two")
                ' The typed text forms a single undo step, so one Undo empties the box.
                Notepad.UndoToolStripMenuItem.PerformClick()
                Assert.Equal("", box.Text)
                Notepad.RedoToolStripMenuItem.PerformClick()
                Assert.Equal("one two", box.Text)
                ' Selecting the first four characters, "one ", and cutting them leaves "two" with
                ' "one " on the clipboard. With the caret at the end, pasting gives "twoone ".
                box.Select(0, 4)
                Notepad.CutToolStripMenuItem.PerformClick()
                Assert.Equal("two", box.Text)
                box.Select(3, 0)
                Notepad.PasteToolStripMenuItem.PerformClick()
                Assert.Equal("twoone ", box.Text)
                box.Select(0, 3)
                ' Copy puts "two" on the clipboard, and Delete removes it without replacing that.
                ' Pasting at the end of "one " therefore gives "one two".
                Notepad.CopyToolStripMenuItem1.PerformClick()
                Notepad.DeleteToolStripMenuItem.PerformClick()
                Assert.Equal("one ", box.Text)
                box.Select(4, 0)
                Notepad.ToolStripButton7.PerformClick()
                Assert.Equal("one two", box.Text)
                box.Text = "ab cd" & vbLf & "ef gh"
                Notepad.SelectAllToolStripMenuItem.PerformClick()
                Notepad.CopyToolStripMenuItem.PerformClick()
                ' The whole text is copied: "ab cd", a line feed and "ef gh". It is then pasted at
                ' index 2, between "ab" and " cd", so the full text appears again there.
                box.Select(2, 0)
                Notepad.PasteToolStripMenuItem1.PerformClick()
                Assert.Equal("abab cd" & vbLf & "ef gh cd" & vbLf & "ef gh", box.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub CaseOfTheSelection()
        Run(Sub()
                Start()
                Notepad.TextBox1.Text = "hELLO wORLD"
                Notepad.TextBox1.SelectAll()
                Notepad.LowerCase.PerformClick()
                Assert.Equal("hello world", Notepad.TextBox1.Text)
                Notepad.TextBox1.SelectAll()
                Notepad.TitleCase.PerformClick()
                Assert.Equal("Hello World", Notepad.TextBox1.Text)
                ' After title casing the text is "Hello World". Characters 6 to 10 are "World",
                ' which the toolbar upper-case button turns into "WORLD".
                Notepad.TextBox1.Select(6, 5)
                Notepad.ToolStripButton17.PerformClick()
                Assert.Equal("Hello WORLD", Notepad.TextBox1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SelectAllDeselectAllAndClearAll()
        Run(Sub()
                Start()
                Notepad.TextBox1.Text = "some text"
                Notepad.SelectAllToolStripMenuItem.PerformClick()
                Assert.Equal("some text", Notepad.TextBox1.SelectedText)
                Notepad.DeselectAllToolStripMenuItem.PerformClick()
                Assert.Equal("", Notepad.TextBox1.SelectedText)
                Notepad.ClearAllToolStripMenuItem.PerformClick()
                Assert.Equal("", Notepad.TextBox1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub TimeAndDateGoInAtTheCaret()
        Run(Sub()
                Start()
                Notepad.TextBox1.Text = "[]"
                Notepad.TextBox1.Select(1, 0)
                Notepad.TimeDateToolStripMenuItem.PerformClick()
                ' The time and date replace the empty selection between the brackets. The pattern
                ' expects a clock time, a slash and today's DateString.
                Assert.Matches("^\[\d{1,2}:\d\d:\d\d.*/" & DateString & "\]$", Notepad.TextBox1.Text)
            End Sub)
    End Sub
End Class

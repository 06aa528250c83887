''' <summary>
''' Drives the Find window through its buttons and checks where the selection lands and what the
''' text becomes. Each test runs inside Run, and Start consumes the startup message, so later Answer
''' calls line up with the windows the search opens. Searching is checked forward, with both check
''' boxes set and past the last match. Replacing is checked for one match, for all matches from the
''' top, and for adjacent and self-containing matches.
''' </summary>
Public Class FindTests
    <Fact>
    Public Sub FindNextCaseWholeWordAndStartAtTheBeginning()
        Run(Sub()
                Start()
                Notepad.TextBox1.Text = "Cat cat concat cat"
                Notepad.FindReplaceToolStripMenuItem.PerformClick()
                Dim find As Find = Forms.Find
                Assert.Equal("Find", find.Text)
                find.tb1.Text = "cat"
                find.fnd.PerformClick()
                Assert.Equal(0, Notepad.TextBox1.SelectionStart)
                find.fndnxt.PerformClick()
                Assert.Equal(4, Notepad.TextBox1.SelectionStart)
                ' With both boxes checked, the match at 11 inside "concat" is skipped, so the next
                ' one after the selection at 4 is at 15.
                find.ck1.Checked = True
                find.ck2.Checked = True
                find.fndnxt.PerformClick()
                Assert.Equal(15, Notepad.TextBox1.SelectionStart)
                ' Past the last match a "Can't Find" window appears and is answered Yes.
                ' Afterwards the selection is at 4 with length 3, not at 0, because "Cat" no
                ' longer matches once the boxes are checked.
                Answer("Yes")
                find.fndnxt.PerformClick()
                Assert.Equal("Can't Find", Shown.Last())
                Assert.Equal(4, Notepad.TextBox1.SelectionStart)
                Assert.Equal(3, Notepad.TextBox1.SelectionLength)
            End Sub)
    End Sub

    <Fact>
    Public Sub ReplaceTheFoundTextAndReplaceAllFromTheTop()
        Run(Sub()
                Start()
                Notepad.TextBox1.Text = "cat and cat and cat"
                Notepad.ReplaceToolStripMenuItem.PerformClick()
                Dim find As Find = Forms.Find
                Assert.Equal("Replace", find.Text)
                find.tb1.Text = "cat"
                find.tb2.Text = "dog"
                find.fnd.PerformClick()
                find.rep.PerformClick()
                Assert.Equal("dog and cat and cat", Notepad.TextBox1.Text)
                ' The caret is moved to the end so that replace-all is seen to begin from the top,
                ' not from the caret.
                Notepad.TextBox1.Select(Notepad.TextBox1.TextLength, 0)
                find.tb2.Text = "cow"
                find.repall.PerformClick()
                Assert.Equal("dog and cow and cow", Notepad.TextBox1.Text)
                Notepad.TextBox1.Text = "betabeta beta"
                find.tb1.Text = "beta"
                find.tb2.Text = "b"
                find.repall.PerformClick()
                ' Adjacent matches in "betabeta" are each replaced.
                Assert.Equal("bb b", Notepad.TextBox1.Text)
                Notepad.TextBox1.Text = "aXa"
                find.tb1.Text = "a"
                find.tb2.Text = "aa"
                ' Replacing "a" with "aa" gives "aaXaa", so the inserted text is not searched
                ' again.
                find.repall.PerformClick()
                Assert.Equal("aaXaa", Notepad.TextBox1.Text)
            End Sub)
    End Sub
End Class

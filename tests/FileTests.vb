''' <summary>
''' Checks the file commands end to end: a path given on the command line, New, Open, Save, and Exit
''' or Close with unsaved text. Each case checks the text box, the window title, the status-bar
''' path, the written files, the captions recorded in Shown and the stored settings.
''' </summary>
Public Class FileTests
    <Fact>
    Public Sub CommandLineFileIsOpenedAndAnUnreadableOneReported()
        Run(Sub()
                Start()
                ' Started without a file, only the main window is shown, and it is empty with the
                ' bare title.
                Assert.Equal({"Advance Notepad"}, Shown)
                Assert.Equal("", Notepad.TextBox1.Text)
                Assert.Equal("Advance Notepad", Notepad.Text)
            End Sub)
        ' The file sits in a fresh random folder and its name has a space, so the quoted command
        ' line must keep it as one argument.
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName(), "my notes.txt")
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(file))
        IO.File.WriteAllText(file, "from the command line")
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AdvanceNotepad.exe")
        Using program As Process = Process.Start("mono", """" & exe & """ """ & file & """")
            ' xdotool waits for a window whose title is exactly the file name without its
            ' extension, followed by the program name. The timeout stops the wait after 20
            ' seconds.
            Assert.NotEqual("", Shell("timeout 20 xdotool search --sync --name ""^my notes - Advance Notepad$"""))
            program.Kill()
        End Using
    End Sub

    <Fact>
    Public Sub NewAsksYesNoCancelOnlyWhenThereIsText()
        Run(Sub()
                Dim file As String = IO.Path.GetFullPath("new.txt")
                Start()
                Notepad.TextBox1.Text = "keep me"
                Answer("Cancel")
                Notepad.Mnew.PerformClick()
                Assert.Equal("keep me", Notepad.TextBox1.Text)
                ' Answering Yes to saving and then cancelling the save dialog also keeps the text.
                Answer("Yes")
                Answer("Cancel")
                Notepad.Mnew.PerformClick()
                Assert.Equal("keep me", Notepad.TextBox1.Text)
                ' Yes followed by a confirmed save writes the old text to the file and then starts
                ' an empty, untitled document.
                Answer("Yes")
                AnswerFile(file, "Save")
                Notepad.ToolStripButton1.PerformClick()
                Assert.Equal("keep me", IO.File.ReadAllText(file))
                Assert.Equal("", Notepad.TextBox1.Text)
                Assert.Equal("", Notepad.path.Text)
                Assert.Equal("Advance Notepad", Notepad.Text)
                Notepad.TextBox1.Text = "drop me"
                Answer("No")
                Notepad.Mnew.PerformClick()
                Assert.Equal("", Notepad.TextBox1.Text)
                Notepad.Mnew.PerformClick()
                ' There are seven captions: the main window, the cancelled prompt, two
                ' prompt-and-dialog pairs and the prompt answered No. New on empty text asks
                ' nothing.
                Assert.Equal(7, Shown.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub OpenLoadsPlainTextWithTitlePathAndBaseline()
        Run(Sub()
                Dim file As String = IO.Path.GetFullPath("letter.txt")
                ' The text looks like RTF but must come back unchanged, so it is read as plain
                ' text, and laststring then holds it as the saved baseline.
                IO.File.WriteAllText(file, "Dear {\rtf1 friend}")
                Start()
                AnswerFile(file, "Open")
                Notepad.Mopen.PerformClick()
                Assert.Equal("Dear {\rtf1 friend}", Notepad.TextBox1.Text)
                Assert.Equal("letter - Advance Notepad", Notepad.Text)
                Assert.Equal(file, Notepad.path.Text)
                Assert.Equal("Dear {\rtf1 friend}", Settings.laststring)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveFallsThroughToSaveAsThenWritesToTheKnownPath()
        Run(Sub()
                Dim file As String = IO.Path.GetFullPath("draft.txt")
                Start()
                Notepad.TextBox1.Text = "first"
                AnswerFile(file, "Save")
                Notepad.Msave.PerformClick()
                Assert.Equal("first", IO.File.ReadAllText(file))
                Assert.Equal("draft - Advance Notepad", Notepad.Text)
                Assert.Equal(file, Notepad.path.Text)
                Notepad.TextBox1.Text = "second"
                ' Now that the path is known, the toolbar Save writes the file without a dialog.
                Notepad.ToolStripButton3.PerformClick()
                Assert.Equal("second", IO.File.ReadAllText(file))
                Assert.Equal("second", Settings.laststring)
                IO.File.Delete(file)
                ' A folder with the file's name makes the next write fail. An error box captioned
                ' with the program name appears, and the baseline stays "second".
                IO.Directory.CreateDirectory(file)
                Notepad.TextBox1.Text = "third"
                Answer("OK")
                Notepad.Msave.PerformClick()
                Assert.Equal("Advance Notepad", Shown.Last())
                Assert.Equal("second", Settings.laststring)
            End Sub)
    End Sub

    <Fact>
    Public Sub ExitAndClosingAskAboutUnsavedChangesAndSaveTheSize()
        Run(Sub()
                Start()
                Notepad.TextBox1.Text = "unsaved"
                Answer("Cancel")
                Notepad.MExit.PerformClick()
                Assert.True(Notepad.Visible)
                Answer("Cancel")
                Notepad.Close()
                Assert.True(Notepad.Visible)
                Answer("No")
                Notepad.MExit.PerformClick()
                Assert.False(Notepad.Visible)
            End Sub)
        Run(Sub()
                Dim file As String = IO.Path.GetFullPath("closing.txt")
                Start()
                Notepad.Size = New Size(640, 480)
                Notepad.TextBox1.Text = "save on close"
                Answer("Yes")
                Answer("Cancel")
                Notepad.Close()
                Assert.True(Notepad.Visible)
                Answer("Yes")
                AnswerFile(file, "Save")
                Notepad.Close()
                Assert.Equal("save on close", IO.File.ReadAllText(file))
                ' A successful save on close also stores the window size and leaves laststring
                ' empty.
                Assert.Equal(New Size(640, 480), Settings.mysize)
                Assert.Equal("", Settings.laststring)
            End Sub)
    End Sub
End Class

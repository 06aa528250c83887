Imports System.Runtime.InteropServices

Public Class HostTests
    ' Prints through the Print dialog, answered by the action, and returns the text of each page
    ' of the PDF that the printer writes.
    Private Function PagesPrinted(ByVal dialog As Action(Of Form)) As String()
        ' The printer writes its PDF files under HOME/PDF. Only a file written after since that
        ' contains the %%EOF marker counts, so older output and half-written files are passed
        ' over.
        Dim printed As String = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Dim since As Date = Now
        Dim pdf As String = Nothing
        Answer(dialog)
        Notepad.Mprint.PerformClick()
        WaitFor(Function()
                    pdf = If(IO.Directory.Exists(printed), IO.Directory.GetFiles(printed).FirstOrDefault(Function(f) IO.File.GetLastWriteTime(f) > since AndAlso IO.File.ReadAllText(f).Contains("%%EOF")), Nothing)
                    Return pdf IsNot Nothing
                End Function)
        ' pdftotext with - writes the text to standard output, and a form feed, character 12,
        ' separates the pages. Pages left empty after trimming are dropped.
        Return Shell("pdftotext """ & pdf & """ -").Split(ChrW(12)).Select(Function(page) page.Trim()).Where(Function(page) page <> "").ToArray()
    End Function

    <Fact>
    Public Sub PageSetupOpensAndEveryLinePrintsOnTheChosenPages()
        Run(Sub()
                Start()
                Answer("OK")
                Notepad.PageSetupToolStripMenuItem1.PerformClick()
                Assert.Equal("Page Setup", Shown.Last())
                Dim lines As String() = Enumerable.Range(1, 150).Select(Function(n) "line " & n).ToArray()
                Notepad.TextBox1.Text = String.Join(vbLf, lines)
                Dim pages As String() = PagesPrinted(Sub(f) Press(f, "OK"))
                ' The rejoined page text must equal the 150 lines in order, so no line is lost or
                ' repeated at a page break.
                Assert.Equal(lines, String.Join(vbLf, pages).Split({vbLf}, StringSplitOptions.RemoveEmptyEntries))
                Dim chosen As String() = PagesPrinted(Sub(f)
                                                          Dim range As GroupBox = f.Controls.OfType(Of GroupBox)().First(Function(g) g.Text = "Print range")
                                                          ' The radio button's text keeps the ampersand of its
                                                          ' mnemonic. Setting both page boxes to 2 asks for
                                                          ' the second page only, which must match index 1 of
                                                          ' the full print.
                                                          range.Controls.OfType(Of RadioButton)().First(Function(r) r.Text = "Pa&ges").Checked = True
                                                          For Each page As TextBox In range.Controls.OfType(Of TextBox)()
                                                              page.Text = "2"
                                                          Next
                                                          Press(f, "OK")
                                                      End Sub)
                Assert.Equal({pages(1)}, chosen)
            End Sub)
    End Sub

    <Fact>
    Public Sub ReadSelectedTextSpeaksTheSelectionOnly()
        Run(Sub()
                Dim wav As String = IO.Path.GetFullPath("speech.wav")
                Environment.SetEnvironmentVariable("SPVOICE_WAV", wav)
                Start()
                Notepad.TextBox1.Text = "Hello from the notepad"
                Notepad.MReader.PerformClick()
                ' With nothing selected, reading writes no sound file.
                Assert.False(IO.File.Exists(wav))
                Notepad.TextBox1.SelectAll()
                Notepad.ToolStripButton14.PerformClick()
                Dim sound As Byte() = IO.File.ReadAllBytes(wav)
                ' Index 22 times 2 is byte 44, so samples are read as 16-bit values from there on,
                ' past the WAV header. Any sample whose magnitude is above 1000 shows that the
                ' file holds sound, not silence.
                Assert.Contains(Enumerable.Range(22, sound.Length \ 2 - 22), Function(i) Math.Abs(BitConverter.ToInt16(sound, i * 2)) > 1000)
            End Sub)
    End Sub

    <DllImport("libc")>
    Private Shared Function dup(ByVal fd As Integer) As Integer
    End Function

    <DllImport("libc")>
    Private Shared Function dup2(ByVal fd As Integer, ByVal fd2 As Integer) As Integer
    End Function

    <Fact>
    Public Sub DvdDoorCommandsReachTheDrive()
        Run(Sub()
                Start()
                Dim said As String = IO.Path.GetFullPath("stderr.txt")
                ' dup keeps a copy of the standard error descriptor. dup2 can then point
                ' descriptor 2 at the capture file, and later put the copy back before Using
                ' closes the file.
                Dim saved As Integer = dup(2)
                Using capture As New IO.FileStream(said, IO.FileMode.Create)
                    dup2(capture.SafeFileHandle.DangerousGetHandle().ToInt32(), 2)
                    Notepad.EjectToolStripMenuItem.PerformClick()
                    Notepad.CloseToolStripMenuItem1.PerformClick()
                    dup2(saved, 2)
                End Using
                ' Each door command adds exactly one line to standard error, and these two lines
                ' are all that appear.
                Assert.Equal("mciSendString: set cdaudio door open" & vbLf & "mciSendString: set cdaudio door closed" & vbLf, IO.File.ReadAllText(said))
            End Sub)
    End Sub
End Class

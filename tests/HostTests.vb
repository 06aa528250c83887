Imports System.Runtime.InteropServices

Public Class HostTests
    <Fact>
    Public Sub PageSetupOpensAndATwoPageTextPrintsTwoPages()
        Run(Sub()
                Dim printed As String = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
                Start()
                Answer("OK")
                Notepad.PageSetupToolStripMenuItem1.PerformClick()
                Assert.Equal("Page Setup", Shown.Last())
                Notepad.TextBox1.Text = String.Join(vbLf, Enumerable.Range(1, 80).Select(Function(n) "Line " & n))
                Dim since As Date = Now.AddSeconds(-1)
                Dim pdf As String = Nothing
                Answer("OK")
                Notepad.Mprint.PerformClick()
                WaitFor(Function()
                            pdf = If(IO.Directory.Exists(printed), IO.Directory.GetFiles(printed).FirstOrDefault(Function(f) IO.File.GetLastWriteTime(f) > since AndAlso IO.File.ReadAllText(f).Contains("%%EOF")), Nothing)
                            Return pdf IsNot Nothing
                        End Function)
                Assert.Equal(2, Text.RegularExpressions.Regex.Matches(IO.File.ReadAllText(pdf), "/Type\s*/Page[^s]").Count)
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
                Assert.False(IO.File.Exists(wav))
                Notepad.TextBox1.SelectAll()
                Notepad.ToolStripButton14.PerformClick()
                Dim sound As Byte() = IO.File.ReadAllBytes(wav)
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
                Dim saved As Integer = dup(2)
                Using capture As New IO.FileStream(said, IO.FileMode.Create)
                    dup2(capture.SafeFileHandle.DangerousGetHandle().ToInt32(), 2)
                    Notepad.EjectToolStripMenuItem.PerformClick()
                    Notepad.CloseToolStripMenuItem1.PerformClick()
                    dup2(saved, 2)
                End Using
                Assert.Equal("mciSendString: set cdaudio door open" & vbLf & "mciSendString: set cdaudio door closed" & vbLf, IO.File.ReadAllText(said))
            End Sub)
    End Sub
End Class

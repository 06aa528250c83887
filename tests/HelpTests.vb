Imports System.Net

Public Class HelpTests
    ''' <summary>
    ''' Binding to port 0 makes the system pick an unused loopback port. The chosen number is read
    ''' and the listener stopped, which frees the port for the server started later.
    ''' </summary>
    Private Shared Function FreePort() As Integer
        Dim listener As New Sockets.TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        FreePort = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
    End Function

    ' Starts a server of the machine on the port and waits until it listens.
    Private Shared Function Server(ByVal command As String, ByVal arguments As String, ByVal port As Integer) As Process
        ' Standard output is redirected so that a test can read what the server prints. The
        ' function returns once a TCP connection to the port succeeds, or WaitFor's assert fails
        ' after its 20-second limit.
        Server = Process.Start(New ProcessStartInfo(command, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        WaitFor(Function()
                    Try
                        Using client As New Sockets.TcpClient("127.0.0.1", port)
                            Return True
                        End Using
                    Catch ex As Sockets.SocketException
                        Return False
                    End Try
                End Function)
    End Function

    <Fact>
    Public Sub CheckForUpdateComparesVersionsAndReportsAServerThatIsDown()
        Run(Sub()
                Dim port As Integer = FreePort()
                ' The setting is changed after Run has reset all settings to their defaults and
                ' before Start. python's http.server serves the current directory, which Run made
                ' a new temporary one, so version.txt here is the file the program downloads.
                Settings.updateurl = "http://127.0.0.1:" & port & "/version.txt"
                IO.File.WriteAllText("version.txt", "1.0.1.0")
                Start()
                Using update As Process = Server("python3", "-m http.server " & port & " --bind 127.0.0.1", port)
                    Notepad.CheckForUpdateToolStripMenuItem1.PerformClick()
                    ' No answer is queued and Dialog1 is read through its default instance after
                    ' the click returns, so the click leaves it open and its OK button closes it
                    ' here.
                    Assert.Equal("A newer version, 1.0.1.0, is out.", Forms.Dialog1.Label1.Text)
                    Forms.Dialog1.OK_Button.PerformClick()
                    IO.File.WriteAllText("version.txt", "1.0.0.0")
                    Notepad.CheckForUpdateToolStripMenuItem1.PerformClick()
                    Assert.Equal("This version, 1.0.0.0, is current.", Forms.Dialog1.Label1.Text)
                    Forms.Dialog1.OK_Button.PerformClick()
                    update.Kill()
                    update.WaitForExit()
                End Using
                ' With the server stopped, the check opens a window with the title asserted below,
                ' answered with OK.
                Answer("OK")
                Notepad.CheckForUpdateToolStripMenuItem1.PerformClick()
                Assert.Equal("Check for Update - Advance Notepad", Shown.Last())
            End Sub)
    End Sub

    <Fact>
    Public Sub ContactUsMailsTheMessageAndReportsAMalformedAddress()
        Run(Sub()
                Dim port As Integer = FreePort()
                Settings.smtpport = port
                Start()
                ' -u keeps python's output unbuffered, so what aiosmtpd prints for each message is
                ' already in the pipe when the process is killed and its output is read.
                Using smtp As Process = Server("/usr/bin/python3", "-u -m aiosmtpd -n -l 127.0.0.1:" & port, port)
                    Answer("OK")
                    Notepad.ContactUsToolStripMenuItem.PerformClick()
                    Dim contact As ContactUs = Forms.ContactUs
                    contact.TextBox1.Text = "not an address"
                    contact.TextBox2.Text = "Hello"
                    contact.TextBox3.Text = "The notepad works."
                    ' A malformed sender address opens a window with the title asserted below,
                    ' answered with OK.
                    Answer("OK")
                    contact.Send.PerformClick()
                    Assert.Equal("Contact Us - Advance Notepad", Shown.Last())
                    contact.TextBox1.Text = "reader@mail.example"
                    Answer("OK")
                    contact.Send.PerformClick()
                    smtp.Kill()
                    Dim received As String = smtp.StandardOutput.ReadToEnd()
                    Assert.Contains("From: reader@mail.example", received)
                    Assert.Contains("To: contact@mail.example", received)
                    Assert.Contains("Subject: Hello", received)
                    Assert.Contains("The notepad works.", received)
                    ' The count is one because only the second send, with a well-formed address,
                    ' delivered a message.
                    Assert.Equal(1, Text.RegularExpressions.Regex.Matches(received, "MESSAGE FOLLOWS").Count)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub ViewHelpAndAbout()
        Run(Sub()
                Start()
                Answer("OK")
                Notepad.ViewHelpToolStripMenuItem.PerformClick()
                Assert.Equal("Advanced Notepad Help", Shown.Last())
                Dim about As String() = Nothing
                ' About is modal, so the click blocks until it closes. The answer copies its
                ' labels while it is open and then closes it with OKButton.
                Answer(Sub(f)
                           With Forms.About
                               about = {.LabelProductName.Text, .LabelVersion.Text, .LabelCopyright.Text, .TextBoxDescription.Text}
                               .OKButton.PerformClick()
                           End With
                       End Sub)
                Notepad.AboutAdvancedNotepadToolStripMenuItem.PerformClick()
                Assert.Equal("Advance Notepad", about(0))
                ' The expected version label is built from the assembly version of the program.
                Assert.Equal("Version " & GetType(mynotepad).Assembly.GetName().Version.ToString(), about(1))
                Assert.StartsWith("Copyright", about(2))
                Assert.StartsWith("A text editor", about(3))
            End Sub)
    End Sub
End Class

Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Runs each test on a new STA thread, where the program's default form instances (My.Forms) are
' made anew, in a new working directory with the settings at their defaults, and answers the
' modal windows that the program opens, in the order that the test queued the answers.
Friend Module Gui
    Private ReadOnly Answers As New Queue(Of Action(Of Form))
    Private ReadOnly Handled As New List(Of Form)
    Friend ReadOnly Shown As New List(Of String)
    Private ReadOnly Unexpected As New List(Of String)

    Friend ReadOnly Property Forms As Advance_Notepad.My.MyProject.MyForms
        Get
            Return Advance_Notepad.My.MyProject.Forms
        End Get
    End Property

    Friend ReadOnly Property Settings As Advance_Notepad.My.MySettings
        Get
            Return Advance_Notepad.My.MySettings.Default
        End Get
    End Property

    Friend ReadOnly Property Notepad As mynotepad
        Get
            Return Forms.mynotepad
        End Get
    End Property

    Sub Run(ByVal test As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Thread(
            Sub()
                ' Everything that needs the display runs inside the Try, so that a run without one fails.
                Try
                    Dim poll As New System.Windows.Forms.Timer With {.Interval = 100}
                    AddHandler poll.Tick, AddressOf Poll_Tick
                    AddHandler Application.ThreadException, Sub(s, e) Unexpected.Add(e.Exception.ToString())
                    Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
                    For Each setting As Configuration.SettingsProperty In Settings.Properties
                        Settings(setting.Name) = ComponentModel.TypeDescriptor.GetConverter(setting.PropertyType).ConvertFromInvariantString(setting.DefaultValue)
                    Next
                    poll.Start()
                    Try
                        test()
                        Assert.Empty(Unexpected)
                        Assert.Empty(Answers)
                    Finally
                        poll.Stop()
                        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                            f.Dispose()
                        Next
                    End Try
                Catch ex As Exception
                    failure = ex
                    Console.WriteLine("Windows answered: " & String.Join(" | ", Shown) & "; unexpected: " & String.Join(" | ", Unexpected))
                Finally
                    Answers.Clear()
                    Handled.Clear()
                    Shown.Clear()
                    Unexpected.Clear()
                End Try
            End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Private Sub Poll_Tick(ByVal sender As Object, ByVal e As EventArgs)
        Dim window As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal And f.Visible And Not Handled.Contains(f))
        If window Is Nothing Then Exit Sub
        Handled.Add(window)
        AddHandler window.VisibleChanged, Sub() Handled.Remove(window)
        Shown.Add(window.Text)
        If Answers.Count = 0 Then
            Unexpected.Add(window.Text)
            window.Close()
        Else
            Answers.Dequeue()(window)
        End If
    End Sub

    ' Queues the answer to the next modal window: the action runs with that window.
    Sub Answer(ByVal act As Action(Of Form))
        Answers.Enqueue(act)
    End Sub

    ' Queues the answer that presses the button of the given text.
    Sub Answer(ByVal button As String)
        Answer(Sub(f) Press(f, button))
    End Sub

    ' Queues the answer to a file dialog: the path typed as the file name, then its button pressed.
    Sub AnswerFile(ByVal path As String, ByVal button As String)
        Answer(Sub(f)
                   f.ActiveControl.Text = path
                   Press(f, button)
               End Sub)
    End Sub

    Sub Press(ByVal window As Control, ByVal text As String)
        For Each c As Control In window.Controls
            If TypeOf c Is Button AndAlso c.Text.Replace("&", "") = text Then
                CType(c, Button).PerformClick()
                Exit Sub
            End If
        Next
        Throw New InvalidOperationException("No button " & text & " in " & window.Text)
    End Sub

    ' Starts the program as My.Application does: the default instance of mynotepad is shown. The
    ' test host's own command line is what Command() returns here, which the program reports as a
    ' file it cannot read. It returns once the window manager has given the window focus, so that
    ' keys sent after it reach the window.
    Sub Start()
        Answer("OK")
        Notepad.Show()
        WaitFor(Function() Form.ActiveForm Is Notepad)
    End Sub

    ' Runs a command of the machine and returns what it printed.
    Function Shell(ByVal command As String) As String
        Dim info As New ProcessStartInfo("sh", "-c '" & command & "'") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p As Process = Process.Start(info)
            Dim output As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return output.Trim()
        End Using
    End Function

    ' Lets the program's own message loop run until the condition holds.
    Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim until As Date = Now.AddSeconds(20)
        While Not condition() And Now < until
            Application.DoEvents()
            Thread.Sleep(20)
        End While
        Assert.True(condition())
    End Sub
End Module

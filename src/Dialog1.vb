''' <summary>
''' On load, downloads a version string from the update address in the settings and tells the user
''' whether it is newer than the running build. Any network or parse failure is shown in a message
''' box instead.
''' </summary>
Public Class Dialog1

    'The newest version number is read from the address in My.Settings and compared with this one.
    Private Sub Dialog1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Trim drops surrounding whitespace such as a trailing newline, which the Version
            ' parser would not accept.
            Dim newest As New Version(New System.Net.WebClient().DownloadString(My.Settings.updateurl).Trim())
            If newest > My.Application.Info.Version Then
                Label1.Text = "A newer version, " & newest.ToString & ", is out."
            Else
                Label1.Text = "This version, " & My.Application.Info.Version.ToString & ", is current."
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Check for Update - Advance Notepad")
        End Try
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub
End Class

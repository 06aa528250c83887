''' <summary>
''' Sends one e-mail per click through the SMTP host and port kept in the settings, and reports
''' success or any failure in a message box.
''' </summary>
Public Class ContactUs

    'Mails the message to contact@mail.example through the SMTP server held in My.Settings.
    Private Sub Send_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Send.Click
        Try
            ' The constructor takes sender, recipient, subject and body in that order, so TextBox1
            ' must hold a well-formed address or this line throws.
            Dim mail As New System.Net.Mail.MailMessage(TextBox1.Text, "contact@mail.example", TextBox2.Text, TextBox3.Text)
            Dim smtp As New System.Net.Mail.SmtpClient(My.Settings.smtpserver, My.Settings.smtpport)
            smtp.Send(mail)
            MsgBox("Your message has been sent.", MsgBoxStyle.Information, "Contact Us - Advance Notepad")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Contact Us - Advance Notepad")
        End Try
    End Sub
End Class

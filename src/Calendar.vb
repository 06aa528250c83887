Public Class Calendar

    'The note of the selected date lives in this file, which mynotepad's Load also looks for: the
    'month and the two-digit day, e.g. March 5 gives "305.txt", in the working directory.
    Friend Function NoteFile() As String
        Dim day As DateTime = MonthCalendar1.SelectionRange.Start
        Return day.Month.ToString + day.Day.ToString("00") + ".txt"
    End Function

    'Choosing a date shows its note, empty where there is none
    Private Sub MonthCalendar1_DateChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateChanged
        Try
            If System.IO.File.Exists(NoteFile()) Then
                TextBox1.Text = System.IO.File.ReadAllText(NoteFile())
            Else
                TextBox1.Clear()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Calendar - Advance Notepad")
        End Try
    End Sub

    Private Sub Calendar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MonthCalendar1_DateChanged(sender, Nothing)
    End Sub

    Private Sub SaveNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveNote.Click
        Try
            System.IO.File.WriteAllText(NoteFile(), TextBox1.Text)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Calendar - Advance Notepad")
        End Try
    End Sub
End Class

''' <summary>
''' Captures the primary screen into the picture box while its own window is hidden. It saves that
''' picture as PNG once the save dialog is confirmed.
''' </summary>
Public Class Snapshoter

    'The window hides itself while the screen is copied, so it is not in the picture.
    Private Sub TakeSnapshot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TakeSnapshot.Click
        Dim screen As Rectangle = System.Windows.Forms.Screen.PrimaryScreen.Bounds
        Dim picture As New Bitmap(screen.Width, screen.Height)
        Hide()
        ' DoEvents lets the hide take effect, and the short sleep gives the screen time to repaint
        ' before it is copied.
        Application.DoEvents()
        System.Threading.Thread.Sleep(200)
        Using g As Graphics = Graphics.FromImage(picture)
            g.CopyFromScreen(screen.Location, Point.Empty, screen.Size)
        End Using
        Show()
        PictureBox1.Image = picture
    End Sub

    Private Sub SaveSnapshot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveSnapshot.Click
        SaveFileDialog1.ShowDialog()
    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        Try
            ' The image is written as PNG whatever extension the chosen name has. Any failure to
            ' save is shown in a message box.
            PictureBox1.Image.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Png)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Advance Snappy")
        End Try
    End Sub
End Class

Public Class Find
    ''' <summary>
    ''' Start index for the next search in fnd_Click; set to the caret on load, to one past the
    ''' selection by fndnxt, and to 0 when wrapping around or replacing all.
    ''' </summary>
    Private PlaceHolder As Integer
    Private Sub fnd_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles fnd.Click

        ' ck1 adds MatchCase and ck2 adds WholeWord; with both checked the flags combine, and with
        ' neither the search ignores case and matches inside words.
        Dim Options As System.Windows.Forms.RichTextBoxFinds = _
            RichTextBoxFinds.None
        If ck1.Checked Then
            Options = Options Or _
                RichTextBoxFinds.MatchCase
        End If

        If ck2.Checked Then
            Options = Options Or RichTextBoxFinds.WholeWord
        End If

        ' Find returns -1 when nothing matches at or after PlaceHolder. A match is selected, which
        ' Replace relies on (Mono's Find does not select it itself).
        Dim Found As Integer = mynotepad.TextBox1.Find(tb1.Text, PlaceHolder, Options)
        ' Focus goes back to the editor so the selected match is visible.
        mynotepad.Focus()
        If Found >= 0 Then mynotepad.TextBox1.Select(Found, tb1.Text.Length)
        If Found < 0 Then
            If MessageBox.Show("There is no more occurances of " & _
                               tb1.Text & vbCrLf & "Start at begining?", _
                               "Can't Find", MessageBoxButtons.YesNo, _
                               MessageBoxIcon.Question, _
                               MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                ' Wrapping reruns this handler from index 0, so if the text still has no match the
                ' question appears again.
                PlaceHolder = 0
                fnd.PerformClick()
            End If
        End If
    End Sub

    Private Sub rep_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles rep.Click
        ' Writes over whatever is currently selected, whether or not fnd selected it; with an
        ' empty selection the text goes in at the caret.
        mynotepad.TextBox1.SelectedText = tb2.Text
        mynotepad.Focus()
    End Sub

    Private Sub ext_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles ext.Click
        ' Closes only this dialog; the editor text keeps any replacements already made.
        Close()
    End Sub

    Private Sub fndnxt_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
                                Handles fndnxt.Click
        ' Starting one past the current selection keeps Find from returning the same match again;
        ' with the caret at the end of the text the search starts there.
        PlaceHolder = Math.Min(mynotepad.TextBox1.SelectionStart + 1, mynotepad.TextBox1.TextLength)
        fnd.PerformClick()
    End Sub

    Private Sub Find_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The first search starts at the editor's caret, not at the top of the text.
        Me.PlaceHolder = mynotepad.TextBox1.SelectionStart
    End Sub

    Private Sub repall_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles repall.Click
        ' Same flag building as fnd_Click, so both searches treat case and whole words alike.
        Dim Options As System.Windows.Forms.RichTextBoxFinds = RichTextBoxFinds.None
        If ck1.Checked Then
            Options = Options Or RichTextBoxFinds.MatchCase
        End If
        If ck2.Checked Then
            Options = Options Or RichTextBoxFinds.WholeWord
        End If
        ' Replace all always covers the whole text from the top, ignoring where earlier searches
        ' stopped.
        PlaceHolder = 0
        While True
            Dim Found As Integer = mynotepad.TextBox1.Find(tb1.Text, PlaceHolder, Options)
            If Found < 0 Then
                Exit Sub
            End If
            ' The match is selected, so this overwrites exactly that text.
            mynotepad.TextBox1.Select(Found, tb1.Text.Length)
            mynotepad.TextBox1.SelectedText = tb2.Text
            mynotepad.Focus()
            ' After the replacement the caret sits after the inserted text, so replacing "a" with
            ' "aa" resumes past the new "aa" instead of matching it again.
            PlaceHolder = mynotepad.TextBox1.SelectionStart
            mynotepad.Focus()
        End While
    End Sub

End Class

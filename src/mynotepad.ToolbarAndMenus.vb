' Event handlers for the notepad form's toolbar, menus, status bar and tray icon, all acting on
' the rich text box TextBox1 or opening other forms. Most toolbar buttons do no work of their own
' and call the matching menu handler, so each action has one implementation. The status bar labels
' are refreshed from TextBox1 on every text change, and a "Ln"/"Col"/"Chr" reading is only as
' fresh as the last edit. Zoom moves in steps of 0.05 inside the range RichTextBox allows.
' Minimizing to the tray hides the form and shows a tray icon, and restoring reverses both.
Imports System.IO.File
Imports System.IO
Imports System.Diagnostics.Process
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic
Imports System.Globalization
Partial Public Class mynotepad
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ANSI entry point of the winmm MCI string interface, which takes a text command plus an
    ''' optional reply buffer, its length and a window handle for notifications; the callers below
    ''' pass zero for the length and handle, so no reply is read back.
    ''' </summary>
    Private Declare Function mciSendString Lib "winmm.dll" Alias "mciSendStringA" _
    (ByVal Command As String, _
     ByVal ReturnString As String, _
     ByVal ReturnLength As Integer, _
     ByVal hWnd As IntPtr) As Integer

    ''' <summary>
    ''' Toolbar Open forwards to the menu handler so both paths share one open routine.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Mopen_Click(sender, e)
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Msave_Click(sender, e)
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        TextBox1.Undo()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        TextBox1.Cut()
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        TextBox1.Copy()
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        ' Pasting with the Text format inserts the clipboard as plain text, so formatting copied
        ' from elsewhere is not brought into the document.
        TextBox1.Paste(DataFormats.GetFormat(DataFormats.Text))
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        TextBox1.SelectAll()
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        TextBox1.Clear()
    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        FontToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        ' ShowDialog is modal: the editor is blocked until the calculator closes. The snapshot
        ' tool, by contrast, is opened with Show and runs alongside.
        calculator.ShowDialog()
    End Sub

    Private Sub ToolStripButton12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton12.Click
        CalendarToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub ToolStripButton11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        CalculatorToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub SnapshotToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SnapshotToolStripMenuItem.Click
        Snapshoter.Show()
    End Sub

    Private Sub MReader_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MReader.Click
        ' The voice object is late-bound through COM and created anew on each click. Only the
        ' selection is spoken, so with nothing selected nothing is heard.
        Dim speak
        speak = CreateObject("sapi.spvoice")
        speak.Speak(TextBox1.SelectedText)
    End Sub

    Private Sub ToolStripButton14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click
        MReader_Click(sender, e)
    End Sub

    Private Sub ToolStripButton13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton13.Click
        SnapshotToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub CheckForUpdateToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckForUpdateToolStripMenuItem1.Click
        Dialog1.Show()
    End Sub

    Private Sub ContactUsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContactUsToolStripMenuItem.Click
        ContactUs.Show()
        ' The contact form is shown first, without blocking, and the information box then appears
        ' over it.
        MsgBox("All the information will be kept private," & vbNewLine & "we create this Mail Sender so that you can mail us without opening those sites" & vbNewLine & " If you want to send manually then mail me: contact@mail.example", MsgBoxStyle.Information, "Contact Us - Advance Notepad")
    End Sub
    Private Sub AboutAdvancedNotepadToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AboutAdvancedNotepadToolStripMenuItem.Click
        About.ShowDialog()
    End Sub

    Private Sub ViewHelpToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ViewHelpToolStripMenuItem.Click
        MsgBox("This Time page is under construction in this version" & vbNewLine & " you can get help by contacting me", MsgBoxStyle.Information, "Advanced Notepad Help")
    End Sub
    ''' <summary>
    ''' The check mark and the form's TopMost flag are flipped together, so the menu always mirrors
    ''' whether the window stays on top.
    ''' </summary>
    Private Sub TopMostToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TopMostToolStripMenuItem.Click
        If TopMostToolStripMenuItem.Checked = False Then
            TopMostToolStripMenuItem.Checked = True
            Me.TopMost = True
        Else
            TopMostToolStripMenuItem.Checked = False
            Me.TopMost = False
        End If
    End Sub

    ''' <summary>
    ''' Divider fills the free space of the status strip while the path label is hidden; when the
    ''' path is shown, Divider stops springing so the path label can take that room.
    ''' </summary>
    Private Sub ShowFilePathInStatusBarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShowFilePathInStatusBarToolStripMenuItem.Click
        If ShowFilePathInStatusBarToolStripMenuItem.Checked = False Then
            ShowFilePathInStatusBarToolStripMenuItem.Checked = True
            path.Visible = True
            Divider.Spring = False
        Else
            ShowFilePathInStatusBarToolStripMenuItem.Checked = False
            path.Visible = False
            Divider.Spring = True
        End If
    End Sub

    Private Sub TimeDateToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimeDateToolStripMenuItem.Click
        ' Replaces the selection, or inserts at the caret if nothing is selected, with the time of
        ' day, a slash, then DateString, which is month, day and four-digit year joined by
        ' hyphens.
        TextBox1.SelectedText = TimeOfDay & "/" & DateString
    End Sub

    ''' <summary>
    ''' Word wrap stays available only under left alignment; the center and right handlers disable
    ''' it.
    ''' </summary>
    Private Sub LeftToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LeftToolStripMenuItem.Click
        TextBox1.SelectionAlignment = HorizontalAlignment.Left
        Wordwrap.Enabled = True

    End Sub

    Private Sub CenterToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CenterToolStripMenuItem.Click
        TextBox1.SelectionAlignment = HorizontalAlignment.Center
        Wordwrap.Enabled = False
    End Sub

    Private Sub RightToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RightToolStripMenuItem.Click
        TextBox1.SelectionAlignment = HorizontalAlignment.Right
        Wordwrap.Enabled = False
    End Sub

    Private Sub LowerCase_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LowerCase.Click
        ' Assigning back to SelectedText replaces just the selection; with an empty selection
        ' nothing changes. ToLower follows the current culture.
        TextBox1.SelectedText = TextBox1.SelectedText.ToLower()
    End Sub

    Private Sub UpperCase_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UpperCase.Click
        TextBox1.SelectedText = TextBox1.SelectedText.ToUpper()
    End Sub

    Private Sub TitleCase_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TitleCase.Click
        ' ProperCase upper-cases each word's first letter and lowers the rest, so "hELLO wORLD"
        ' becomes "Hello World".
        TextBox1.SelectedText = StrConv(TextBox1.SelectedText, VbStrConv.ProperCase)
    End Sub

    Private Sub ToolStripButton15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton15.Click
        LowerCase_Click(sender, e)
    End Sub

    Private Sub ToolStripButton17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton17.Click
        UpperCase_Click(sender, e)
    End Sub

    Private Sub ToolStripButton16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton16.Click
        TitleCase_Click(sender, e)
    End Sub

    Private Sub FindReplaceToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FindReplaceToolStripMenuItem.Click
        ' Find and Replace open the same form and differ only in the caption set after showing it.
        Find.Show()
        Find.Text = "Find"
    End Sub

    Private Sub ReplaceToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReplaceToolStripMenuItem.Click
        Find.Show()
        Find.Text = "Replace"
    End Sub

    Private Sub ViewToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ViewToolStripMenuItem.Click
    End Sub

    ''' <summary>
    ''' The link text is handed to xdg-open, which opens it with whatever program is registered for
    ''' it (Mono's shell execute of the link itself does not reach it).
    ''' </summary>
    Private Sub TextBox1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles TextBox1.LinkClicked
        Process.Start("xdg-open", e.LinkText)
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Dim CaretColumn As Integer
        ' This is the number of characters from the start of the caret's line to the caret. For
        ' "ab", a line break and "cd", with the caret after the "c", it is 4 minus 3, which is 1.
        CaretColumn = TextBox1.SelectionStart - TextBox1.GetFirstCharIndexOfCurrentLine
        ' Lines.Length is the total number of lines in the text, not the caret's line; empty text
        ' gives 0.
        line.Text = ("Ln: " & TextBox1.Lines.Length)
        column.Text = ("Col: " & CaretColumn)
        ' TextLength counts every character, line breaks included.
        Tchr.Text = ("Chr: " & TextBox1.TextLength)
    End Sub

    Private Sub path_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles path.Click

    End Sub

    Private Sub RedoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem.Click
        TextBox1.Redo()
    End Sub
    Private Sub UndoToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem1.Click
        TextBox1.Undo()
    End Sub

    Private Sub RedoToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem1.Click
        TextBox1.Redo()
    End Sub

    Private Sub CutToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem1.Click
        TextBox1.Cut()
    End Sub

    Private Sub CopyToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem1.Click
        TextBox1.Copy()
    End Sub

    Private Sub PasteToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem1.Click
        TextBox1.Paste(DataFormats.GetFormat(DataFormats.Text))
    End Sub

    Private Sub DeleteToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem1.Click
        ' Deletes by replacing the selection with nothing, which leaves the clipboard untouched,
        ' unlike Cut.
        TextBox1.SelectedText = ""
    End Sub

    Private Sub SelectAllToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem1.Click
        TextBox1.SelectAll()
    End Sub

    Private Sub ClearAllToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearAllToolStripMenuItem1.Click
        TextBox1.Clear()
    End Sub

    Private Sub TextAlignToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAlignToolStripMenuItem1.Click

    End Sub

    Private Sub RightToLeftToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RightToLeftToolStripMenuItem.Click
        ' Each click sets right-to-left to Yes; this handler never sets it back to No.
        TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    End Sub

    Private Sub LeftToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LeftToolStripMenuItem1.Click
        ' Same left-alignment behavior as the Format menu version, including enabling word wrap.
        TextBox1.SelectionAlignment = HorizontalAlignment.Left
        Wordwrap.Enabled = True
    End Sub

    Private Sub CenterToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CenterToolStripMenuItem1.Click
        TextBox1.SelectionAlignment = HorizontalAlignment.Center
        Wordwrap.Enabled = False
    End Sub

    Private Sub RightToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RightToolStripMenuItem1.Click
        TextBox1.SelectionAlignment = HorizontalAlignment.Right
        Wordwrap.Enabled = False
    End Sub

    Private Sub ZoomOutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZoomOutToolStripMenuItem.Click
        ' RichTextBox accepts a zoom factor only between 1/64 (about 0.0156) and 64, so a step that
        ' would land at or below 0.0157 snaps to 0.0158 instead. For example, 0.06 minus 0.05 gives
        ' 0.01, so the zoom becomes 0.0158 rather than an out-of-range value.
        If TextBox1.ZoomFactor <= 0.0157 Or TextBox1.ZoomFactor - 0.05 <= 0.0157 Then
            MsgBox("Sorry, But the Minimum amount of Zoom out reached. (0.0157 approx)", MsgBoxStyle.Exclamation, "Zoom Out Text - Advance Notepad")
            TextBox1.ZoomFactor = 0.0158
        Else
            TextBox1.ZoomFactor = TextBox1.ZoomFactor - 0.05
        End If

    End Sub

    Private Sub ZoomInToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZoomInToolStripMenuItem.Click
        ' Unlike zoom out, a step that would reach 64 is refused and the factor stays where it is:
        ' from 63.97, adding 0.05 gives 64.02, so the message appears and the zoom remains 63.97.
        If TextBox1.ZoomFactor >= 64 Or TextBox1.ZoomFactor + 0.05 >= 64 Then
            MsgBox("Sorry, But the Maximum amount of Zoom In reached. (64.00 approx)", MsgBoxStyle.Exclamation, "Zoom In Text - Advance Notepad")
        Else
            TextBox1.ZoomFactor = TextBox1.ZoomFactor + 0.05
        End If
    End Sub

    Private Sub DefaultZoomToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DefaultZoomToolStripMenuItem.Click
        ' A factor of 1 is normal size, undoing any amount of stepping in either direction.
        TextBox1.ZoomFactor = 1
    End Sub

    Private Sub FormatToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FormatToolStripMenuItem.Click

    End Sub

    Private Sub RestoreToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RestoreToolStripMenuItem.Click
        ' Brings the hidden form back and removes the tray icon, undoing the minimize-to-tray
        ' handler.
        Show()
        Systemtrayicons.Visible = False
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        ' Each New opens a separate editor window with its own text; the existing window is left
        ' as it is.
        Dim mn As New mynotepad
        mn.Show()
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        ' Application.Exit closes every open form, including extra editor windows opened through
        ' New.
        Application.Exit()
    End Sub

    Private Sub OpenCalculatorToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenCalculatorToolStripMenuItem.Click
        calculator.ShowDialog()
    End Sub

    Private Sub OpenEventCalenderToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenEventCalenderToolStripMenuItem.Click
        Calendar.ShowDialog()
    End Sub

    Private Sub RunAdvanceSnappyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RunAdvanceSnappyToolStripMenuItem.Click
        Snapshoter.Show()
    End Sub

    Private Sub MinimizeToSystemTrayToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinimizeToSystemTrayToolStripMenuItem.Click
        ' The form's own icon is given to the tray icon before hiding, so the tray entry has an
        ' image to show.
        Systemtrayicons.Visible = True
        Systemtrayicons.Icon = Me.Icon
        Hide()
    End Sub

    Private Sub Systemtrayicons_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Systemtrayicons.MouseDoubleClick
        ' Double-clicking shows the form but leaves the tray icon visible, unlike the Restore menu
        ' item.
        Show()
    End Sub

    Private Sub EjectToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EjectToolStripMenuItem.Click
        ' MCI command sent to the default CD audio device; the result code is ignored, so a
        ' machine without a drive gives no feedback.
        mciSendString("set cdaudio door open", 0, 0, 0)
    End Sub

    Private Sub CloseToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem1.Click
        mciSendString("set cdaudio door closed", 0, 0, 0)
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click

    End Sub

    Private Sub EditToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditToolStripMenuItem.Click

    End Sub

    Private Sub ToolStripButton18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton18.Click
        RedoToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub DeselectAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeselectAllToolStripMenuItem.Click
        ' Clears the selection without changing the text.
        TextBox1.DeselectAll()
    End Sub
End Class

''' <summary>
''' frmfind declares no members; the Find and Replace handlers above open Find, not this class.
''' </summary>
Public Class frmfind


End Class
